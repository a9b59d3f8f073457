''' <summary>
''' Each test opens MediaBrowserForm as the program does, on a mod folder made under its own
''' temporary root.
''' </summary>
Public Class MediaBrowserFormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own random folder under the temporary directory, and Dispose
    ''' deletes it with everything beneath.
    ''' </summary>
    ReadOnly root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Every form a test opens is kept here, so Dispose releases them even when an assertion fails
    ''' midway.
    ''' </summary>
    ReadOnly forms As New List(Of MediaBrowserForm)

    ''' <summary>
    ''' Creates a mod folder under root and, with withPoster, a 10 by 20 poster, the size the first
    ''' test expects to read back.
    ''' </summary>
    Private Function MakeFolder(ByVal name As String, ByVal withPoster As Boolean) As String
        Dim folder As String = Path.Combine(root, name)
        Directory.CreateDirectory(folder)
        If withPoster Then WritePicture(PosterPath(folder), 10, 20)
        Return folder
    End Function

    ''' <summary>
    ''' The poster sits in a subfolder of the mod folder, and both path parts come from
    ''' StringDecryptor.
    ''' </summary>
    Private Shared Function PosterPath(ByVal folder As String) As String
        Return Path.Combine(folder, StringDecryptor.GetString(1365916054), StringDecryptor.GetString(1365916033))
    End Function

    ''' <summary>
    ''' The directory is created first, so a poster whose subfolder does not exist yet can still be
    ''' written.
    ''' </summary>
    Private Shared Sub WritePicture(ByVal file As String, ByVal width As Integer, ByVal height As Integer)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Using picture As New Bitmap(width, height)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>
    ''' Show raises Load, which is where the form reads the folder, so a returned form has already
    ''' loaded it.
    ''' </summary>
    Private Function Open(ByVal folder As String) As MediaBrowserForm
        Dim form As New MediaBrowserForm(folder)
        forms.Add(form)
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Finds the one row whose first column equals the decrypted name and returns its third column;
    ''' Single throws if no row or several rows match.
    ''' </summary>
    Private Shared Function Column2(ByVal list As Windows.Forms.ListView, ByVal column0 As Integer) As String
        Return list.Items.Cast(Of Windows.Forms.ListViewItem)().Single(Function(item) item.SubItems(0).Text = StringDecryptor.GetString(column0)).SubItems(2).Text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As MediaBrowserForm In forms
            ' A pending save would stop the close with a prompt.
            form.SaveButton.Enabled = False
            form.Dispose()
        Next
        ' Recursive, so every mod folder, poster and picked picture goes with root, after the
        ' forms are disposed.
        Directory.Delete(root, True)
    End Sub

    <Fact>
    Public Sub OpeningAFolderShowsItsPosterNameAndLists()
        Dim form As MediaBrowserForm = Open(MakeFolder("Mod A", True))

        Assert.Equal(New Size(10, 20), form.PosterPictureBox.Image.Size)
        Assert.Equal("Mod A", form.FolderNameBox.Text)
        Assert.EndsWith("Mod A", form.Text)
        ' The item counts of the five lists, first to fifth, for a folder that holds nothing but
        ' its poster.
        Assert.Equal({220, 108, 89, 61, 16}, {form.FirstCategoryList.Items.Count, form.SecondCategoryList.Items.Count, form.ThirdCategoryList.Items.Count, form.FourthCategoryList.Items.Count, form.FifthCategoryList.Items.Count})
    End Sub

    <Fact>
    Public Sub LinkedRowsTakeTheFirstPrefixedLineOrTheFallback()
        Dim folder As String = MakeFolder("Mod B", True)
        Dim prefix As String = StringDecryptor.GetString(1365931268)
        Dim line As String = prefix & "first.ext"
        ' An unprefixed line comes before two prefixed ones, so the expected text follows the
        ' first prefixed line rather than the first line.
        File.WriteAllLines(Path.Combine(folder, StringDecryptor.GetString(1365918061)), {"other.ext", line, prefix & "second.ext"})
        ' This second linked file has no prefixed line at all.
        File.WriteAllLines(Path.Combine(folder, StringDecryptor.GetString(1365918363)), {"other.ext"})

        Dim form As MediaBrowserForm = Open(folder)

        ' The linked file has no directory, so the line less its first two characters is all.
        Assert.Equal(line.Substring(2), Column2(form.FirstCategoryList, 1365917962))
        ' A linked file without the prefix, and a missing one, both give the fallback.
        Assert.Equal(StringDecryptor.GetString(1365916007), Column2(form.FirstCategoryList, 1365918384))
        Assert.Equal(StringDecryptor.GetString(1365916007), Column2(form.FirstCategoryList, 1365918462))
    End Sub

    <Fact>
    Public Sub AFolderWithoutItsPosterFailsToLoad()
        ' Built by hand rather than through Open, so the handler is attached before Show raises
        ' Load; it is still added to forms for Dispose.
        Dim form As New MediaBrowserForm(MakeFolder("Mod C", False))
        forms.Add(form)

        Dim failure As Exception = Nothing
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = e.Exception
        ' Windows Forms hands an exception thrown in Load to Application.ThreadException.
        AddHandler Windows.Forms.Application.ThreadException, handler
        Try
            form.Show()
        Finally
            RemoveHandler Windows.Forms.Application.ThreadException, handler
        End Try

        Assert.IsAssignableFrom(Of IOException)(failure)
        ' The failed load leaves the picture box without an image.
        Assert.Null(form.PosterPictureBox.Image)
    End Sub

    <Fact>
    Public Sub SaveRenamesTheFolderCopiesThePickedPosterAndClearsPendingFiles()
        Dim folder As String = MakeFolder("Mod D", True)
        Dim picked As String = Path.Combine(root, "picked.png")
        WritePicture(picked, 30, 40)
        Dim form As MediaBrowserForm = Open(folder)
        ' PerformClick raises Click only on an enabled button, so the button is enabled as an edit
        ' would leave it.
        form.SaveButton.Enabled = True
        form.FolderNameBox.Text = "Mod E"
        form.PictureFileDialog.FileName = picked
        ' A path in the fourth column marks a pending file for that row, which the save is
        ' expected to clear.
        form.FirstCategoryList.Items(0).SubItems(3).Text = picked

        form.SaveButton.PerformClick()

        ' The rename moves the folder, so the old path is gone and the poster is read from under
        ' the new name.
        Assert.False(Directory.Exists(folder))
        Assert.Equal(File.ReadAllBytes(picked), File.ReadAllBytes(PosterPath(Path.Combine(root, "Mod E"))))
        Assert.Equal(String.Empty, form.FirstCategoryList.Items(0).SubItems(3).Text)
        Assert.False(form.SaveButton.Enabled)
    End Sub

    <Fact>
    Public Sub SaveWithTheNameAndPosterUnchangedLeavesTheFolderInPlace()
        Dim folder As String = MakeFolder("Mod F", True)
        ' A trailing separator, as a shell's completion of the folder name gives it.
        Dim form As MediaBrowserForm = Open(folder & Path.DirectorySeparatorChar)
        form.SaveButton.Enabled = True
        ' With the name unchanged and the folder's own poster picked, the folder must stay in
        ' place, its poster must remain, and save still disables the button.
        form.PictureFileDialog.FileName = PosterPath(folder)

        form.SaveButton.PerformClick()

        Assert.True(File.Exists(PosterPath(folder)))
        Assert.False(form.SaveButton.Enabled)
    End Sub

    <Fact>
    Public Sub SaveOntoAnExistingFolderStopsBeforeThePosterIsCopied()
        Dim folder As String = MakeFolder("Mod G", True)
        ' A folder already named Mod H blocks the rename.
        MakeFolder("Mod H", False)
        Dim picked As String = Path.Combine(root, "picked.png")
        WritePicture(picked, 30, 40)
        Dim poster As Byte() = File.ReadAllBytes(PosterPath(folder))
        Dim form As MediaBrowserForm = Open(folder)
        form.SaveButton.Enabled = True
        form.FolderNameBox.Text = "Mod H"
        form.PictureFileDialog.FileName = picked

        ' The rename fails before any copy, so the old poster bytes stay the same and the button
        ' stays enabled.
        Assert.ThrowsAny(Of IOException)(Sub() form.SaveButton.PerformClick())
        Assert.Equal(poster, File.ReadAllBytes(PosterPath(folder)))
        Assert.True(form.SaveButton.Enabled)
    End Sub
End Class
