<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MediaBrowserForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MediaBrowserForm))
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.SaveButton = New System.Windows.Forms.ToolStripButton()
        Me.Separator = New System.Windows.Forms.ToolStripSeparator()
        Me.PlayButton = New System.Windows.Forms.ToolStripButton()
        Me.AssignFileButton = New System.Windows.Forms.ToolStripButton()
        Me.FifthCategoryTab = New System.Windows.Forms.TabPage()
        Me.FifthCategoryList = New System.Windows.Forms.ListView()
        Me.FifthTitleHeader = New System.Windows.Forms.ColumnHeader()
        Me.FifthPathHeader = New System.Windows.Forms.ColumnHeader()
        Me.FourthCategoryTab = New System.Windows.Forms.TabPage()
        Me.FourthCategoryList = New System.Windows.Forms.ListView()
        Me.FourthTitleHeader = New System.Windows.Forms.ColumnHeader()
        Me.FourthPathHeader = New System.Windows.Forms.ColumnHeader()
        Me.ThirdCategoryTab = New System.Windows.Forms.TabPage()
        Me.ThirdCategoryList = New System.Windows.Forms.ListView()
        Me.ThirdTitleHeader = New System.Windows.Forms.ColumnHeader()
        Me.ThirdPathHeader = New System.Windows.Forms.ColumnHeader()
        Me.SecondCategoryTab = New System.Windows.Forms.TabPage()
        Me.SecondCategoryList = New System.Windows.Forms.ListView()
        Me.SecondTitleHeader = New System.Windows.Forms.ColumnHeader()
        Me.SecondPathHeader = New System.Windows.Forms.ColumnHeader()
        Me.FirstCategoryTab = New System.Windows.Forms.TabPage()
        Me.FirstCategoryList = New System.Windows.Forms.ListView()
        Me.FirstTitleHeader = New System.Windows.Forms.ColumnHeader()
        Me.FirstPathHeader = New System.Windows.Forms.ColumnHeader()
        Me.CategoryTabs = New System.Windows.Forms.TabControl()
        Me.PosterPictureBox = New System.Windows.Forms.PictureBox()
        Me.FolderNameBox = New System.Windows.Forms.TextBox()
        Me.MediaPlayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.PictureBrowseButton = New System.Windows.Forms.Button()
        Me.PictureFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.AssignFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip.SuspendLayout()
        Me.FifthCategoryTab.SuspendLayout()
        Me.FourthCategoryTab.SuspendLayout()
        Me.ThirdCategoryTab.SuspendLayout()
        Me.SecondCategoryTab.SuspendLayout()
        Me.FirstCategoryTab.SuspendLayout()
        Me.CategoryTabs.SuspendLayout()
        CType(Me.PosterPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveButton, Me.Separator, Me.PlayButton, Me.AssignFileButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = StringDecryptor.GetString(1365912780)
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip.Size = New System.Drawing.Size(548, 25)
        Me.ToolStrip.TabIndex = 2
        Me.ToolStrip.Text = StringDecryptor.GetString(1365912780)
        '
        'SaveButton
        '
        Me.SaveButton.Enabled = False
        Me.SaveButton.Image = CType(resources.GetObject(StringDecryptor.GetString(1365915284)), System.Drawing.Image)
        Me.SaveButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveButton.Name = StringDecryptor.GetString(1365915363)
        Me.SaveButton.Size = New System.Drawing.Size(51, 22)
        Me.SaveButton.Text = StringDecryptor.GetString(1365915332)
        '
        'Separator
        '
        Me.Separator.Name = StringDecryptor.GetString(1365913078)
        Me.Separator.Size = New System.Drawing.Size(6, 25)
        '
        'PlayButton
        '
        Me.PlayButton.Enabled = False
        Me.PlayButton.Image = CType(resources.GetObject(StringDecryptor.GetString(1365915187)), System.Drawing.Image)
        Me.PlayButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PlayButton.Name = StringDecryptor.GetString(1365915164)
        Me.PlayButton.Size = New System.Drawing.Size(65, 22)
        Me.PlayButton.Text = StringDecryptor.GetString(1365907333)
        '
        'AssignFileButton
        '
        Me.AssignFileButton.Enabled = False
        Me.AssignFileButton.Image = CType(resources.GetObject(StringDecryptor.GetString(1365915239)), System.Drawing.Image)
        Me.AssignFileButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AssignFileButton.Name = StringDecryptor.GetString(1365915572)
        Me.AssignFileButton.Size = New System.Drawing.Size(83, 22)
        Me.AssignFileButton.Text = StringDecryptor.GetString(1365915523)
        '
        'FifthCategoryTab
        '
        Me.FifthCategoryTab.Controls.Add(Me.FifthCategoryList)
        Me.FifthCategoryTab.Location = New System.Drawing.Point(4, 22)
        Me.FifthCategoryTab.Name = StringDecryptor.GetString(1365915633)
        Me.FifthCategoryTab.Size = New System.Drawing.Size(392, 224)
        Me.FifthCategoryTab.TabIndex = 5
        Me.FifthCategoryTab.Text = StringDecryptor.GetString(1365915627)
        Me.FifthCategoryTab.UseVisualStyleBackColor = True
        '
        'FifthCategoryList
        '
        Me.FifthCategoryList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FifthTitleHeader, Me.FifthPathHeader})
        Me.FifthCategoryList.FullRowSelect = True
        Me.FifthCategoryList.GridLines = True
        Me.FifthCategoryList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.FifthCategoryList.Location = New System.Drawing.Point(3, 6)
        Me.FifthCategoryList.MultiSelect = False
        Me.FifthCategoryList.Name = StringDecryptor.GetString(1365915605)
        Me.FifthCategoryList.Size = New System.Drawing.Size(383, 215)
        Me.FifthCategoryList.TabIndex = 4
        Me.FifthCategoryList.UseCompatibleStateImageBehavior = False
        Me.FifthCategoryList.View = System.Windows.Forms.View.Details
        '
        'FifthTitleHeader
        '
        Me.FifthTitleHeader.Text = StringDecryptor.GetString(1365915446)
        Me.FifthTitleHeader.Width = 100
        '
        'FifthPathHeader
        '
        Me.FifthPathHeader.Text = StringDecryptor.GetString(1365915455)
        Me.FifthPathHeader.Width = 260
        '
        'FourthCategoryTab
        '
        Me.FourthCategoryTab.Controls.Add(Me.FourthCategoryList)
        Me.FourthCategoryTab.Location = New System.Drawing.Point(4, 22)
        Me.FourthCategoryTab.Name = StringDecryptor.GetString(1365915432)
        Me.FourthCategoryTab.Size = New System.Drawing.Size(392, 224)
        Me.FourthCategoryTab.TabIndex = 4
        Me.FourthCategoryTab.Text = StringDecryptor.GetString(1365915395)
        Me.FourthCategoryTab.UseVisualStyleBackColor = True
        '
        'FourthCategoryList
        '
        Me.FourthCategoryList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FourthTitleHeader, Me.FourthPathHeader})
        Me.FourthCategoryList.FullRowSelect = True
        Me.FourthCategoryList.GridLines = True
        Me.FourthCategoryList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.FourthCategoryList.Location = New System.Drawing.Point(3, 6)
        Me.FourthCategoryList.MultiSelect = False
        Me.FourthCategoryList.Name = StringDecryptor.GetString(1365915504)
        Me.FourthCategoryList.Size = New System.Drawing.Size(383, 215)
        Me.FourthCategoryList.TabIndex = 4
        Me.FourthCategoryList.UseCompatibleStateImageBehavior = False
        Me.FourthCategoryList.View = System.Windows.Forms.View.Details
        '
        'FourthTitleHeader
        '
        Me.FourthTitleHeader.Text = StringDecryptor.GetString(1365915446)
        Me.FourthTitleHeader.Width = 100
        '
        'FourthPathHeader
        '
        Me.FourthPathHeader.Text = StringDecryptor.GetString(1365915455)
        Me.FourthPathHeader.Width = 260
        '
        'ThirdCategoryTab
        '
        Me.ThirdCategoryTab.Controls.Add(Me.ThirdCategoryList)
        Me.ThirdCategoryTab.Location = New System.Drawing.Point(4, 22)
        Me.ThirdCategoryTab.Name = StringDecryptor.GetString(1365915475)
        Me.ThirdCategoryTab.Size = New System.Drawing.Size(392, 224)
        Me.ThirdCategoryTab.TabIndex = 3
        Me.ThirdCategoryTab.Text = StringDecryptor.GetString(1365915460)
        Me.ThirdCategoryTab.UseVisualStyleBackColor = True
        '
        'ThirdCategoryList
        '
        Me.ThirdCategoryList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ThirdTitleHeader, Me.ThirdPathHeader})
        Me.ThirdCategoryList.FullRowSelect = True
        Me.ThirdCategoryList.GridLines = True
        Me.ThirdCategoryList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ThirdCategoryList.Location = New System.Drawing.Point(3, 6)
        Me.ThirdCategoryList.MultiSelect = False
        Me.ThirdCategoryList.Name = StringDecryptor.GetString(1365913783)
        Me.ThirdCategoryList.Size = New System.Drawing.Size(383, 215)
        Me.ThirdCategoryList.TabIndex = 4
        Me.ThirdCategoryList.UseCompatibleStateImageBehavior = False
        Me.ThirdCategoryList.View = System.Windows.Forms.View.Details
        '
        'ThirdTitleHeader
        '
        Me.ThirdTitleHeader.Text = StringDecryptor.GetString(1365915446)
        Me.ThirdTitleHeader.Width = 100
        '
        'ThirdPathHeader
        '
        Me.ThirdPathHeader.Text = StringDecryptor.GetString(1365915455)
        Me.ThirdPathHeader.Width = 260
        '
        'SecondCategoryTab
        '
        Me.SecondCategoryTab.Controls.Add(Me.SecondCategoryList)
        Me.SecondCategoryTab.Location = New System.Drawing.Point(4, 22)
        Me.SecondCategoryTab.Name = StringDecryptor.GetString(1365913744)
        Me.SecondCategoryTab.Size = New System.Drawing.Size(392, 224)
        Me.SecondCategoryTab.TabIndex = 2
        Me.SecondCategoryTab.Text = StringDecryptor.GetString(1365913737)
        Me.SecondCategoryTab.UseVisualStyleBackColor = True
        '
        'SecondCategoryList
        '
        Me.SecondCategoryList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SecondTitleHeader, Me.SecondPathHeader})
        Me.SecondCategoryList.FullRowSelect = True
        Me.SecondCategoryList.GridLines = True
        Me.SecondCategoryList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.SecondCategoryList.Location = New System.Drawing.Point(3, 6)
        Me.SecondCategoryList.MultiSelect = False
        Me.SecondCategoryList.Name = StringDecryptor.GetString(1365913852)
        Me.SecondCategoryList.Size = New System.Drawing.Size(383, 215)
        Me.SecondCategoryList.TabIndex = 4
        Me.SecondCategoryList.UseCompatibleStateImageBehavior = False
        Me.SecondCategoryList.View = System.Windows.Forms.View.Details
        '
        'SecondTitleHeader
        '
        Me.SecondTitleHeader.Text = StringDecryptor.GetString(1365915446)
        Me.SecondTitleHeader.Width = 100
        '
        'SecondPathHeader
        '
        Me.SecondPathHeader.Text = StringDecryptor.GetString(1365915455)
        Me.SecondPathHeader.Width = 260
        '
        'FirstCategoryTab
        '
        Me.FirstCategoryTab.Controls.Add(Me.FirstCategoryList)
        Me.FirstCategoryTab.Location = New System.Drawing.Point(4, 22)
        Me.FirstCategoryTab.Name = StringDecryptor.GetString(1365913821)
        Me.FirstCategoryTab.Padding = New System.Windows.Forms.Padding(3)
        Me.FirstCategoryTab.Size = New System.Drawing.Size(392, 224)
        Me.FirstCategoryTab.TabIndex = 0
        Me.FirstCategoryTab.Text = StringDecryptor.GetString(1365913650)
        Me.FirstCategoryTab.UseVisualStyleBackColor = True
        '
        'FirstCategoryList
        '
        Me.FirstCategoryList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FirstTitleHeader, Me.FirstPathHeader})
        Me.FirstCategoryList.FullRowSelect = True
        Me.FirstCategoryList.GridLines = True
        Me.FirstCategoryList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.FirstCategoryList.Location = New System.Drawing.Point(3, 6)
        Me.FirstCategoryList.MultiSelect = False
        Me.FirstCategoryList.Name = StringDecryptor.GetString(1365913656)
        Me.FirstCategoryList.Size = New System.Drawing.Size(383, 215)
        Me.FirstCategoryList.TabIndex = 3
        Me.FirstCategoryList.UseCompatibleStateImageBehavior = False
        Me.FirstCategoryList.View = System.Windows.Forms.View.Details
        '
        'FirstTitleHeader
        '
        Me.FirstTitleHeader.Text = StringDecryptor.GetString(1365915446)
        Me.FirstTitleHeader.Width = 100
        '
        'FirstPathHeader
        '
        Me.FirstPathHeader.Text = StringDecryptor.GetString(1365915455)
        Me.FirstPathHeader.Width = 260
        '
        'CategoryTabs
        '
        Me.CategoryTabs.Controls.Add(Me.FirstCategoryTab)
        Me.CategoryTabs.Controls.Add(Me.SecondCategoryTab)
        Me.CategoryTabs.Controls.Add(Me.ThirdCategoryTab)
        Me.CategoryTabs.Controls.Add(Me.FourthCategoryTab)
        Me.CategoryTabs.Controls.Add(Me.FifthCategoryTab)
        Me.CategoryTabs.Location = New System.Drawing.Point(144, 31)
        Me.CategoryTabs.Name = StringDecryptor.GetString(1365913617)
        Me.CategoryTabs.SelectedIndex = 0
        Me.CategoryTabs.Size = New System.Drawing.Size(400, 250)
        Me.CategoryTabs.TabIndex = 1
        '
        'PosterPictureBox
        '
        Me.PosterPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PosterPictureBox.Location = New System.Drawing.Point(6, 31)
        Me.PosterPictureBox.Name = StringDecryptor.GetString(1365913606)
        Me.PosterPictureBox.Size = New System.Drawing.Size(132, 176)
        Me.PosterPictureBox.TabIndex = 13
        Me.PosterPictureBox.TabStop = False
        '
        'FolderNameBox
        '
        Me.FolderNameBox.Location = New System.Drawing.Point(6, 242)
        Me.FolderNameBox.Name = StringDecryptor.GetString(1365913698)
        Me.FolderNameBox.Size = New System.Drawing.Size(132, 20)
        Me.FolderNameBox.TabIndex = 14
        '
        'MediaPlayer
        '
        Me.MediaPlayer.Enabled = True
        Me.MediaPlayer.Location = New System.Drawing.Point(350, 30)
        Me.MediaPlayer.Name = StringDecryptor.GetString(1365913695)
        Me.MediaPlayer.OcxState = CType(resources.GetObject(StringDecryptor.GetString(1365914041)), System.Windows.Forms.AxHost.State)
        Me.MediaPlayer.Size = New System.Drawing.Size(0, 0)
        Me.MediaPlayer.TabIndex = 3
        '
        'PictureBrowseButton
        '
        Me.PictureBrowseButton.Location = New System.Drawing.Point(6, 213)
        Me.PictureBrowseButton.Name = StringDecryptor.GetString(1365913984)
        Me.PictureBrowseButton.Size = New System.Drawing.Size(132, 23)
        Me.PictureBrowseButton.TabIndex = 15
        Me.PictureBrowseButton.Text = StringDecryptor.GetString(1365914085)
        Me.PictureBrowseButton.UseVisualStyleBackColor = True
        '
        'PictureFileDialog
        '
        Me.PictureFileDialog.Filter = StringDecryptor.GetString(1365914078)
        '
        'AssignFileDialog
        '
        Me.AssignFileDialog.Filter = StringDecryptor.GetString(1365913918)
        '
        'MediaBrowserForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 286)
        Me.Controls.Add(Me.PictureBrowseButton)
        Me.Controls.Add(Me.FolderNameBox)
        Me.Controls.Add(Me.PosterPictureBox)
        Me.Controls.Add(Me.MediaPlayer)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.CategoryTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(StringDecryptor.GetString(1365904607)), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = StringDecryptor.GetString(1365913857)
        Me.Text = StringDecryptor.GetString(1365913977)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.FifthCategoryTab.ResumeLayout(False)
        Me.FourthCategoryTab.ResumeLayout(False)
        Me.ThirdCategoryTab.ResumeLayout(False)
        Me.SecondCategoryTab.ResumeLayout(False)
        Me.FirstCategoryTab.ResumeLayout(False)
        Me.CategoryTabs.ResumeLayout(False)
        CType(Me.PosterPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MediaPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FifthCategoryTab As System.Windows.Forms.TabPage
    Friend WithEvents FourthCategoryTab As System.Windows.Forms.TabPage
    Friend WithEvents ThirdCategoryTab As System.Windows.Forms.TabPage
    Friend WithEvents SecondCategoryTab As System.Windows.Forms.TabPage
    Friend WithEvents FirstCategoryTab As System.Windows.Forms.TabPage
    Friend WithEvents FirstCategoryList As System.Windows.Forms.ListView
    Friend WithEvents CategoryTabs As System.Windows.Forms.TabControl
    Friend WithEvents Separator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PlayButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AssignFileButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstPathHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents FirstTitleHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents MediaPlayer As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents PosterPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FolderNameBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBrowseButton As System.Windows.Forms.Button
    Friend WithEvents PictureFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FifthCategoryList As System.Windows.Forms.ListView
    Friend WithEvents FifthTitleHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents FifthPathHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents FourthCategoryList As System.Windows.Forms.ListView
    Friend WithEvents FourthTitleHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents FourthPathHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ThirdCategoryList As System.Windows.Forms.ListView
    Friend WithEvents ThirdTitleHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ThirdPathHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents SecondCategoryList As System.Windows.Forms.ListView
    Friend WithEvents SecondTitleHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents SecondPathHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents AssignFileDialog As System.Windows.Forms.OpenFileDialog
End Class
