' Declares the controls and components of a Windows Forms window as Friend WithEvents fields: two
' TabControl instances with their TabPage fields, progress bars, labels, buttons, five group
' boxes, numeric up-down inputs, eleven TrackBar sliders, a SerialPort and a BackgroundWorker.
' Because the class is Partial, these fields are shared with every other part of MainForm, while
' NotInheritable forbids subclassing it. WithEvents lets methods bind to the fields' events
' through Handles clauses. Assigning a new object to a field moves those handlers from the old
' instance to the new one. Each field stays Nothing until it is assigned, and using it before then
' throws NullReferenceException.
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl01 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage02 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage03 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage04 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage05 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage06 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl07 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage08 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage09 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents ProgressBar11 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SerialPort14 As System.IO.Ports.SerialPort
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar35 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage50 As System.Windows.Forms.TabPage
    Friend WithEvents TrackBar51 As System.Windows.Forms.TrackBar
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TrackBar53 As System.Windows.Forms.TrackBar
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TrackBar55 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar56 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar57 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar58 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar59 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar60 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar61 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar62 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar63 As System.Windows.Forms.TrackBar
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker67 As System.ComponentModel.BackgroundWorker
End Class
