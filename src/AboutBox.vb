Partial Public NotInheritable Class AboutBox
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub AboutBox_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The label's designer text is the format pattern, so its {0} to {3} receive major, minor,
        ' build and revision.
        Me.VersionLabel.Text = String.Format(Me.VersionLabel.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
    End Sub
End Class
