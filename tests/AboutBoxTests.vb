''' <summary>
''' Checks that loading AboutBox fills the version label's pattern with the entry assembly's version
''' parts, leaving no placeholder, and that its background image measures 500 by 300.
''' </summary>
Public Class AboutBoxTests

    <Fact>
    Public Sub SplashShowsJavaBlueAndFormatsItsVersion()
        Using box As New AboutBox
            ' Read before Show, because Load replaces the pattern with the formatted version.
            Dim pattern As String = box.VersionLabel.Text

            box.Show()

            ' My.Application.Info reads the version of the process's entry assembly.
            Dim version As Version = Reflection.Assembly.GetEntryAssembly().GetName().Version
            Assert.Equal(String.Format(pattern, version.Major, version.Minor, version.Build, version.Revision), box.VersionLabel.Text)
            Assert.DoesNotContain("{0}", box.VersionLabel.Text)
            Assert.Equal(New Size(500, 300), box.BackgroundImage.Size)
        End Using
    End Sub
End Class
