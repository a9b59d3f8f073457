Imports System.ComponentModel
Imports System.IO

''' <summary>
''' Editor window for the one mod folder passed to the constructor. Every row in the five category
''' lists carries four texts. Columns 0 and 1 appear under the TitleHeader and PathHeader columns.
''' Column 2 is the entry's file relative to the folder. Column 3 holds a replacement file picked by
''' the user and stays empty until one is assigned. Each list has only two ColumnHeaders, so columns
''' 2 and 3 are stored but not drawn in Details view.
''' </summary>
Public NotInheritable Class MediaBrowserForm
#Region "Declarations"
    ''' <summary>
    ''' The folder being edited. After SaveButton_Click renames it through MoveTo, this object
    ''' reports the new path, so every later path built from folder.FullName points into the renamed
    ''' folder.
    ''' </summary>
    Dim folder As DirectoryInfo
    ''' <summary>
    ''' Holds the answer to the close prompt; it is read only inside MediaBrowserForm_FormClosing.
    ''' </summary>
    Dim saveResult As DialogResult
    ''' <summary>
    ''' The list on the selected tab. It starts as FirstCategoryList because tab 0 is selected at
    ''' design time and SelectedIndexChanged is not raised for that initial tab.
    ''' CategoryTabs_SelectedIndexChanged keeps it in step afterwards. PlaySelected and
    ''' AssignFileDialog_FileOk take the selected row from here rather than from the sender.
    ''' </summary>
    Dim currentList As ListView
    ''' <summary>
    ''' Each Load handler builds its own ListViewItem objects, so a row shown on several tabs is a
    ''' separate object in each list. A ListViewItem can belong to only one ListView at a time.
    ''' </summary>
    Dim firstCategoryItems As ListViewItem()
    ''' <summary>
    ''' Filled by LoadSecondCategory and handed to SecondCategoryList through AddRange, so its
    ''' elements are the very rows that list shows and edits reach both.
    ''' </summary>
    Dim secondCategoryItems As ListViewItem()
    ''' <summary>
    ''' Filled by LoadThirdCategory and passed to ThirdCategoryList in the same way; its rows are
    ''' distinct objects from those of the other tabs even where the texts agree.
    ''' </summary>
    Dim thirdCategoryItems As ListViewItem()
    ''' <summary>
    ''' Filled by LoadFourthCategory; this is the set containing the one row whose column 1 is
    ''' empty.
    ''' </summary>
    Dim fourthCategoryItems As ListViewItem()
    ''' <summary>
    ''' Filled by LoadFifthCategory; several of its rows take column 2 from GetLinkedFileName with
    ''' files other than the ones the first tab uses.
    ''' </summary>
    Dim fifthCategoryItems As ListViewItem()
#End Region
#Region "Methods"
    ''' <summary>
    ''' DirectoryInfo does not check that folderPath exists. A missing folder first shows up when
    ''' MediaBrowserForm_Load opens the poster file.
    ''' </summary>
    Public Sub New(ByVal folderPath As String)

        InitializeComponent()
        ' Set before any Load handler runs. GetLinkedFileName reads it while the item arrays are
        ' built, so every list depends on it.
        Me.folder = New DirectoryInfo(folderPath)
        ' The caption is a fixed prefix followed by the folder's last path segment, so a path of
        ' "C:\Mods\A" shows "A" after the prefix. It is set only here, so after SaveButton_Click
        ' renames the folder the caption keeps the old name, while the close prompt reads
        ' folder.Name afresh and shows the new one.
        Me.Text = StringDecryptor.GetString(1365915320) & Me.folder.Name
    End Sub

    ''' <summary>
    ''' One of six handlers on MyBase.Load; the other five fill the category lists. None of them
    ''' reads state set by another, since the only shared input, folder, comes from the constructor.
    ''' </summary>
    Private Sub MediaBrowserForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Glass is applied only while desktop composition is on. WndProc repeats this whenever
        ' composition is switched at run time.
        If NativeMethods.IsCompositionEnabled() Then
            ' Extends the frame into the client area by the ToolStrip's height, so the strip is
            ' drawn over glass.
            NativeMethods.ExtendFrameIntoClientArea(Me.Handle, New NativeMethods.WindowMargins(0, Me.ToolStrip.Height, 0, 0))
            ' Assigning a renderer of this type makes ToolStrip.RenderMode read as Custom.
            ' ToolStrip_MouseDown relies on that to tell whether glass is active. RenderMode
            ' itself cannot be assigned Custom directly.
            Me.ToolStrip.Renderer = New GlassToolStripRenderer
        End If
        ' The poster must exist at this fixed path under the folder. FileMode.Open throws
        ' otherwise, and the rest of this handler does not run. The poster is copied into a
        ' Bitmap of its own, which needs no stream, and the stream is closed on leaving the Using
        ' block even when the file is no image, rather than held open by Image.FromFile, so
        ' SaveButton_Click can overwrite the file.
        Using stream As New FileStream(Path.Combine(Me.folder.FullName, StringDecryptor.GetString(1365916054), StringDecryptor.GetString(1365916033)), FileMode.Open, FileAccess.Read)
            ' A file that exists but cannot be decoded makes Image.FromStream throw, which ends
            ' this handler like a missing file does: FolderNameBox keeps its designer text and
            ' currentList is never assigned, though the five list handlers still fill their lists
            ' because they do not depend on this one.
            Me.PosterPictureBox.Image = New Bitmap(Image.FromStream(stream))
        End Using
        ' The box starts with the current name, so SaveButton_Click moves the folder only when the
        ' user has edited it.
        Me.FolderNameBox.Text = Me.folder.Name
        ' The selection, play and assign handlers all read currentList without a null check, so it
        ' must be set before the user can touch a list; it is assigned last, so it stays Nothing
        ' when the poster step above throws.
        Me.currentList = Me.FirstCategoryList
    End Sub

    ''' <summary>
    ''' Fills FirstCategoryList. Rows whose column 2 comes from GetLinkedFileName take their file
    ''' name from a line inside another file of the folder, read once at load time; all other rows
    ''' are fixed. Column 3 starts empty in every row, meaning no replacement is pending.
    ''' </summary>
    Private Sub LoadFirstCategory(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Many rows here reappear in the other category methods. AssignFileDialog_FileOk pairs
        ' rows across lists by column 0, so the same entry must keep identical column 0 text on
        ' every tab for an assignment to reach all of them.
        Me.firstCategoryItems = New ListViewItem() {
            New ListViewItem(New String() {StringDecryptor.GetString(1365913942), StringDecryptor.GetString(1365913923), StringDecryptor.GetString(1365914300), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914260), StringDecryptor.GetString(1365914241), StringDecryptor.GetString(1365914338), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914330), StringDecryptor.GetString(1365914309), StringDecryptor.GetString(1365914159), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914117), StringDecryptor.GetString(1365914228), StringDecryptor.GetString(1365914206), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914548), StringDecryptor.GetString(1365914535), StringDecryptor.GetString(1365914505), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914599), StringDecryptor.GetString(1365914582), StringDecryptor.GetString(1365914421), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914387), StringDecryptor.GetString(1365914370), StringDecryptor.GetString(1365914465), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914463), StringDecryptor.GetString(1365914446), StringDecryptor.GetString(1365920927), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921013), StringDecryptor.GetString(1365920996), StringDecryptor.GetString(1365920821), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920787), StringDecryptor.GetString(1365920799), StringDecryptor.GetString(1365920876), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920839), StringDecryptor.GetString(1365921203), StringDecryptor.GetString(1365921152), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921275), StringDecryptor.GetString(1365921259), StringDecryptor.GetString(1365921224), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921063), StringDecryptor.GetString(1365921047), StringDecryptor.GetString(1365921140), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921107), StringDecryptor.GetString(1365921091), StringDecryptor.GetString(1365921440), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921439), StringDecryptor.GetString(1365921422), StringDecryptor.GetString(1365921513), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921479), StringDecryptor.GetString(1365921334), StringDecryptor.GetString(1365921297), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921295), StringDecryptor.GetString(1365921406), StringDecryptor.GetString(1365921369), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921719), StringDecryptor.GetString(1365921697), StringDecryptor.GetString(1365921681), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921678), StringDecryptor.GetString(1365921785), StringDecryptor.GetString(1365921753), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921591), StringDecryptor.GetString(1365921571), StringDecryptor.GetString(1365921567), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921654), StringDecryptor.GetString(1365921634), StringDecryptor.GetString(1365921615), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919910), StringDecryptor.GetString(1365919888), StringDecryptor.GetString(1365919887), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919972), StringDecryptor.GetString(1365919958), StringDecryptor.GetString(1365919949), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919786), StringDecryptor.GetString(1365919767), StringDecryptor.GetString(1365919758), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919846), StringDecryptor.GetString(1365919827), StringDecryptor.GetString(1365919818), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920162), StringDecryptor.GetString(1365920175), StringDecryptor.GetString(1365920140), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920228), StringDecryptor.GetString(1365920209), StringDecryptor.GetString(1365920049), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920041), StringDecryptor.GetString(1365920026), StringDecryptor.GetString(1365920121), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920081), StringDecryptor.GetString(1365920066), StringDecryptor.GetString(1365920417), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920409), StringDecryptor.GetString(1365920395), StringDecryptor.GetString(1365920489), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920454), StringDecryptor.GetString(1365920304), StringDecryptor.GetString(1365920278), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920271), StringDecryptor.GetString(1365920382), StringDecryptor.GetString(1365920342), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920332), StringDecryptor.GetString(1365920696), StringDecryptor.GetString(1365920658), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920645), StringDecryptor.GetString(1365920753), StringDecryptor.GetString(1365920744), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920707), StringDecryptor.GetString(1365920716), StringDecryptor.GetString(1365920545), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920537), StringDecryptor.GetString(1365920522), StringDecryptor.GetString(1365920636), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920596), StringDecryptor.GetString(1365920576), StringDecryptor.GetString(1365918900), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918895), StringDecryptor.GetString(1365918875), StringDecryptor.GetString(1365918860), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918951), StringDecryptor.GetString(1365918931), StringDecryptor.GetString(1365918919), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918782), StringDecryptor.GetString(1365918762), StringDecryptor.GetString(1365918751), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918838), StringDecryptor.GetString(1365918818), StringDecryptor.GetString(1365918806), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918793), StringDecryptor.GetString(1365919157), StringDecryptor.GetString(1365919150), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919105), StringDecryptor.GetString(1365919218), StringDecryptor.GetString(1365919206), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919198), StringDecryptor.GetString(1365919179), StringDecryptor.GetString(1365919036), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918996), StringDecryptor.GetString(1365918982), StringDecryptor.GetString(1365919092), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919085), StringDecryptor.GetString(1365919071), StringDecryptor.GetString(1365919418), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919379), StringDecryptor.GetString(1365919389), StringDecryptor.GetString(1365919460), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919453), StringDecryptor.GetString(1365919439), StringDecryptor.GetString(1365919254), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919247), StringDecryptor.GetString(1365919359), StringDecryptor.GetString(1365919326), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919669), StringDecryptor.GetString(1365919652), StringDecryptor.GetString(1365919641), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919735), StringDecryptor.GetString(1365919719), StringDecryptor.GetString(1365919705), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919540), StringDecryptor.GetString(1365919520), StringDecryptor.GetString(1365919508), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919503), StringDecryptor.GetString(1365919611), StringDecryptor.GetString(1365919596), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919559), StringDecryptor.GetString(1365917875), StringDecryptor.GetString(1365917871), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917830), StringDecryptor.GetString(1365917837), StringDecryptor.GetString(1365917929), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917891), StringDecryptor.GetString(1365917746), StringDecryptor.GetString(1365917717), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917811), StringDecryptor.GetString(1365917794), StringDecryptor.GetString(1365917765), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918115), StringDecryptor.GetString(1365918125), StringDecryptor.GetString(1365918082), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918203), StringDecryptor.GetString(1365918183), StringDecryptor.GetString(1365918171), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918002), StringDecryptor.GetString(1365918014), StringDecryptor.GetString(1365917971), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917962), StringDecryptor.GetString(1365918069), GetLinkedFileName(StringDecryptor.GetString(1365918061)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918384), StringDecryptor.GetString(1365918371), GetLinkedFileName(StringDecryptor.GetString(1365918363)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918462), StringDecryptor.GetString(1365918441), GetLinkedFileName(StringDecryptor.GetString(1365918401)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918244), StringDecryptor.GetString(1365918231), GetLinkedFileName(StringDecryptor.GetString(1365918223)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918290), StringDecryptor.GetString(1365918301), GetLinkedFileName(StringDecryptor.GetString(1365918645)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918616), StringDecryptor.GetString(1365918603), GetLinkedFileName(StringDecryptor.GetString(1365918691)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918662), StringDecryptor.GetString(1365918513), GetLinkedFileName(StringDecryptor.GetString(1365918505)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918476), StringDecryptor.GetString(1365918591), GetLinkedFileName(StringDecryptor.GetString(1365918551)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925050), StringDecryptor.GetString(1365925029), GetLinkedFileName(StringDecryptor.GetString(1365925021)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925088), StringDecryptor.GetString(1365925075), GetLinkedFileName(StringDecryptor.GetString(1365925064)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924908), StringDecryptor.GetString(1365924888), GetLinkedFileName(StringDecryptor.GetString(1365924876)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924944), StringDecryptor.GetString(1365924928), GetLinkedFileName(StringDecryptor.GetString(1365925297)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925269), StringDecryptor.GetString(1365925252), StringDecryptor.GetString(1365925354), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925312), StringDecryptor.GetString(1365925171), StringDecryptor.GetString(1365925137), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925135), StringDecryptor.GetString(1365925246), StringDecryptor.GetString(1365925212), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925562), StringDecryptor.GetString(1365925541), StringDecryptor.GetString(1365925515), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925601), StringDecryptor.GetString(1365925584), StringDecryptor.GetString(1365925430), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925420), StringDecryptor.GetString(1365925407), StringDecryptor.GetString(1365925501), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925467), StringDecryptor.GetString(1365925450), StringDecryptor.GetString(1365925800), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925766), StringDecryptor.GetString(1365925873), StringDecryptor.GetString(1365925847), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925837), StringDecryptor.GetString(1365925695), StringDecryptor.GetString(1365925662), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925751), StringDecryptor.GetString(1365925729), StringDecryptor.GetString(1365925724), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924021), StringDecryptor.GetString(1365924007), StringDecryptor.GetString(1365923968), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924089), StringDecryptor.GetString(1365924069), StringDecryptor.GetString(1365924035), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923898), StringDecryptor.GetString(1365923878), StringDecryptor.GetString(1365923857), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923848), StringDecryptor.GetString(1365923956), StringDecryptor.GetString(1365923943), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923934), StringDecryptor.GetString(1365923914), StringDecryptor.GetString(1365924277), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924268), StringDecryptor.GetString(1365924248), StringDecryptor.GetString(1365924235), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924322), StringDecryptor.GetString(1365924334), StringDecryptor.GetString(1365924313), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924144), StringDecryptor.GetString(1365924156), StringDecryptor.GetString(1365924143), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924102), StringDecryptor.GetString(1365924210), StringDecryptor.GetString(1365924221), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924180), StringDecryptor.GetString(1365924160), StringDecryptor.GetString(1365924531), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924522), StringDecryptor.GetString(1365924502), StringDecryptor.GetString(1365924481), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924600), StringDecryptor.GetString(1365924502), StringDecryptor.GetString(1365924580), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924575), StringDecryptor.GetString(1365924553), StringDecryptor.GetString(1365924415), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924372), StringDecryptor.GetString(1365924352), StringDecryptor.GetString(1365924450), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924437), StringDecryptor.GetString(1365924419), StringDecryptor.GetString(1365924797), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924758), StringDecryptor.GetString(1365924739), StringDecryptor.GetString(1365924861), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924821), StringDecryptor.GetString(1365924807), StringDecryptor.GetString(1365924641), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924638), StringDecryptor.GetString(1365924613), StringDecryptor.GetString(1365924731), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924717), StringDecryptor.GetString(1365924702), StringDecryptor.GetString(1365922994), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922986), StringDecryptor.GetString(1365922967), StringDecryptor.GetString(1365922954), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923042), StringDecryptor.GetString(1365923052), StringDecryptor.GetString(1365923012), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922877), StringDecryptor.GetString(1365922862), StringDecryptor.GetString(1365922823), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922943), StringDecryptor.GetString(1365922926), StringDecryptor.GetString(1365922889), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923239), StringDecryptor.GetString(1365923222), StringDecryptor.GetString(1365923319), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923309), StringDecryptor.GetString(1365923292), StringDecryptor.GetString(1365923132), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923098), StringDecryptor.GetString(1365923077), StringDecryptor.GetString(1365923178), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923136), StringDecryptor.GetString(1365923506), StringDecryptor.GetString(1365923499), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923456), StringDecryptor.GetString(1365923570), StringDecryptor.GetString(1365923561), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923526), StringDecryptor.GetString(1365923376), StringDecryptor.GetString(1365923374), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923335), StringDecryptor.GetString(1365923441), StringDecryptor.GetString(1365923436), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923397), StringDecryptor.GetString(1365923764), StringDecryptor.GetString(1365923739), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923825), StringDecryptor.GetString(1365923808), StringDecryptor.GetString(1365923783), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923645), StringDecryptor.GetString(1365923628), StringDecryptor.GetString(1365923698), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923688), StringDecryptor.GetString(1365923675), StringDecryptor.GetString(1365921977), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921943), StringDecryptor.GetString(1365921921), StringDecryptor.GetString(1365922023), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922012), StringDecryptor.GetString(1365921993), StringDecryptor.GetString(1365921838), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921798), StringDecryptor.GetString(1365921907), StringDecryptor.GetString(1365921873), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921865), StringDecryptor.GetString(1365922234), StringDecryptor.GetString(1365922200), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922288), StringDecryptor.GetString(1365922275), StringDecryptor.GetString(1365922264), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922102), StringDecryptor.GetString(1365922081), StringDecryptor.GetString(1365922078), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922164), StringDecryptor.GetString(1365922150), StringDecryptor.GetString(1365922126), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922471), StringDecryptor.GetString(1365922449), StringDecryptor.GetString(1365922553), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922518), StringDecryptor.GetString(1365922497), StringDecryptor.GetString(1365922336), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922334), StringDecryptor.GetString(1365922315), StringDecryptor.GetString(1365922391), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922383), StringDecryptor.GetString(1365922744), StringDecryptor.GetString(1365922692), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922812), StringDecryptor.GetString(1365922793), StringDecryptor.GetString(1365922597), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922589), StringDecryptor.GetString(1365922572), StringDecryptor.GetString(1365922668), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922634), StringDecryptor.GetString(1365922572), StringDecryptor.GetString(1365929141), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929107), StringDecryptor.GetString(1365929119), StringDecryptor.GetString(1365929205), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929196), StringDecryptor.GetString(1365929183), StringDecryptor.GetString(1365929018), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928976), StringDecryptor.GetString(1365928963), StringDecryptor.GetString(1365929086), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929044), StringDecryptor.GetString(1365929030), StringDecryptor.GetString(1365929388), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929349), StringDecryptor.GetString(1365929463), StringDecryptor.GetString(1365929437), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929274), StringDecryptor.GetString(1365929253), StringDecryptor.GetString(1365929245), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929339), StringDecryptor.GetString(1365929322), StringDecryptor.GetString(1365929282), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929656), StringDecryptor.GetString(1365929642), StringDecryptor.GetString(1365929605), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929698), StringDecryptor.GetString(1365929708), StringDecryptor.GetString(1365929679), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929508), StringDecryptor.GetString(1365929489), StringDecryptor.GetString(1365929484), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929572), StringDecryptor.GetString(1365929552), StringDecryptor.GetString(1365929548), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929895), StringDecryptor.GetString(1365929874), StringDecryptor.GetString(1365929970), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929956), StringDecryptor.GetString(1365929936), StringDecryptor.GetString(1365929777), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929768), StringDecryptor.GetString(1365929749), StringDecryptor.GetString(1365929851), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929811), StringDecryptor.GetString(1365929794), StringDecryptor.GetString(1365928121), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928087), StringDecryptor.GetString(1365928065), StringDecryptor.GetString(1365928190), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928151), StringDecryptor.GetString(1365928128), StringDecryptor.GetString(1365927969), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927961), StringDecryptor.GetString(1365927941), StringDecryptor.GetString(1365928035), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928026), StringDecryptor.GetString(1365928007), StringDecryptor.GetString(1365928377), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928337), StringDecryptor.GetString(1365928322), StringDecryptor.GetString(1365928439), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928431), StringDecryptor.GetString(1365928414), StringDecryptor.GetString(1365928237), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928203), StringDecryptor.GetString(1365928308), StringDecryptor.GetString(1365928275), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928267), StringDecryptor.GetString(1365928631), StringDecryptor.GetString(1365928594), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928581), StringDecryptor.GetString(1365928692), StringDecryptor.GetString(1365928656), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928654), StringDecryptor.GetString(1365928504), StringDecryptor.GetString(1365928494), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928455), StringDecryptor.GetString(1365928563), StringDecryptor.GetString(1365928547), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928538), StringDecryptor.GetString(1365928519), StringDecryptor.GetString(1365928868), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928860), StringDecryptor.GetString(1365908588), StringDecryptor.GetString(1365928847), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928933), StringDecryptor.GetString(1365928919), StringDecryptor.GetString(1365928738), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928731), StringDecryptor.GetString(1365928709), StringDecryptor.GetString(1365928814), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928775), StringDecryptor.GetString(1365927089), StringDecryptor.GetString(1365927067), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927152), StringDecryptor.GetString(1365927165), StringDecryptor.GetString(1365927104), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926968), StringDecryptor.GetString(1365926949), StringDecryptor.GetString(1365926921), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927009), StringDecryptor.GetString(1365926994), StringDecryptor.GetString(1365926980), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927356), StringDecryptor.GetString(1365927339), StringDecryptor.GetString(1365927318), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927304), StringDecryptor.GetString(1365927412), StringDecryptor.GetString(1365927392), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927387), StringDecryptor.GetString(1365927364), StringDecryptor.GetString(1365927208), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927168), StringDecryptor.GetString(1365927283), StringDecryptor.GetString(1365927256), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927606), StringDecryptor.GetString(1365927585), StringDecryptor.GetString(1365927561), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927655), StringDecryptor.GetString(1365927633), StringDecryptor.GetString(1365927626), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927459), StringDecryptor.GetString(1365927442), StringDecryptor.GetString(1365927429), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927523), StringDecryptor.GetString(1365927533), StringDecryptor.GetString(1365927495), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927868), StringDecryptor.GetString(1365927854), StringDecryptor.GetString(1365927809), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927934), StringDecryptor.GetString(1365927915), StringDecryptor.GetString(1365927884), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927716), StringDecryptor.GetString(1365927697), StringDecryptor.GetString(1365927797), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927789), StringDecryptor.GetString(1365927775), StringDecryptor.GetString(1365926077), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926042), StringDecryptor.GetString(1365926023), StringDecryptor.GetString(1365926140), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926100), StringDecryptor.GetString(1365926081), StringDecryptor.GetString(1365925945), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925905), StringDecryptor.GetString(1365925888), StringDecryptor.GetString(1365925996), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925962), StringDecryptor.GetString(1365926324), StringDecryptor.GetString(1365926300), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926389), StringDecryptor.GetString(1365926373), StringDecryptor.GetString(1365926195), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926190), StringDecryptor.GetString(1365926169), StringDecryptor.GetString(1365926246), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926236), StringDecryptor.GetString(1365926217), StringDecryptor.GetString(1365926588), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926548), StringDecryptor.GetString(1365926529), StringDecryptor.GetString(1365926650), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926610), StringDecryptor.GetString(1365926623), StringDecryptor.GetString(1365926451), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926443), StringDecryptor.GetString(1365926420), StringDecryptor.GetString(1365926409), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926497), StringDecryptor.GetString(1365926480), StringDecryptor.GetString(1365926846), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926804), StringDecryptor.GetString(1365926785), StringDecryptor.GetString(1365926865), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926857), StringDecryptor.GetString(1365926714), StringDecryptor.GetString(1365926668), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926756), StringDecryptor.GetString(1365926737), StringDecryptor.GetString(1365933221), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933213), StringDecryptor.GetString(1365933199), StringDecryptor.GetString(1365933266), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933259), StringDecryptor.GetString(1365933114), StringDecryptor.GetString(1365933083), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933169), StringDecryptor.GetString(1365933114), StringDecryptor.GetString(1365933152), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933150), StringDecryptor.GetString(1365933114), StringDecryptor.GetString(1365933129), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933479), StringDecryptor.GetString(1365933457), StringDecryptor.GetString(1365933559), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933548), StringDecryptor.GetString(1365933529), StringDecryptor.GetString(1365933375), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933335), StringDecryptor.GetString(1365933315), StringDecryptor.GetString(1365933415), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933406), StringDecryptor.GetString(1365933386), StringDecryptor.GetString(1365933737), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933696), StringDecryptor.GetString(1365933810), StringDecryptor.GetString(1365933782), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933775), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933599), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933681), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933667), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933656), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933636), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365934015), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933995), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933954), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933966), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365934049), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365934035), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365934024), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933877), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933869), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933848), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933938), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933945), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933907), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933919), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932214), StringDecryptor.GetString(1365932192), StringDecryptor.GetString(1365932167), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932284), StringDecryptor.GetString(1365932270), StringDecryptor.GetString(1365932233), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932070), StringDecryptor.GetString(1365932054), StringDecryptor.GetString(1365932152), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932119), StringDecryptor.GetString(1365932103), StringDecryptor.GetString(1365932463), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932426), StringDecryptor.GetString(1365932538), StringDecryptor.GetString(1365932480), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932351), StringDecryptor.GetString(1365932335), StringDecryptor.GetString(1365932403), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932398), StringDecryptor.GetString(1365932382), StringDecryptor.GetString(1365932707), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932702), StringDecryptor.GetString(1365932686), StringDecryptor.GetString(1365932759), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932594), StringDecryptor.GetString(1365932578), StringDecryptor.GetString(1365932553), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932644), StringDecryptor.GetString(1365932628), StringDecryptor.GetString(1365932964), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932931), StringDecryptor.GetString(1365933043), StringDecryptor.GetString(1365933014), String.Empty})
        }
        ' AddRange adds these same objects, so firstCategoryItems and FirstCategoryList.Items hold
        ' the same rows.
        Me.FirstCategoryList.Items.AddRange(Me.firstCategoryItems)
    End Sub

    ''' <summary>
    ''' Builds new ListViewItem objects for SecondCategoryList. Texts shared with FirstCategoryList
    ''' are repeated rather than the items reused, because one item cannot sit in two lists.
    ''' </summary>
    Private Sub LoadSecondCategory(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Each row again passes four strings, and the ListViewItem(String()) constructor puts the
        ' first in Text and all four in SubItems, so SubItems(0) equals Text. The trailing
        ' String.Empty is what makes SubItems(3) exist; PlaySelected, SaveButton_Click and
        ' AssignFileDialog_FileOk index it directly, and a row built with three strings would make
        ' them throw ArgumentOutOfRangeException.
        Me.secondCategoryItems = New ListViewItem() {
            New ListViewItem(New String() {StringDecryptor.GetString(1365913942), StringDecryptor.GetString(1365913923), StringDecryptor.GetString(1365914300), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914260), StringDecryptor.GetString(1365914241), StringDecryptor.GetString(1365914338), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914330), StringDecryptor.GetString(1365914309), StringDecryptor.GetString(1365914159), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914117), StringDecryptor.GetString(1365914228), StringDecryptor.GetString(1365914206), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914548), StringDecryptor.GetString(1365914535), StringDecryptor.GetString(1365914505), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914599), StringDecryptor.GetString(1365914582), StringDecryptor.GetString(1365914421), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914387), StringDecryptor.GetString(1365914370), StringDecryptor.GetString(1365914465), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921275), StringDecryptor.GetString(1365921259), StringDecryptor.GetString(1365921224), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921063), StringDecryptor.GetString(1365921047), StringDecryptor.GetString(1365921140), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921107), StringDecryptor.GetString(1365921091), StringDecryptor.GetString(1365921440), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921439), StringDecryptor.GetString(1365921422), StringDecryptor.GetString(1365921513), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921479), StringDecryptor.GetString(1365921334), StringDecryptor.GetString(1365921297), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921295), StringDecryptor.GetString(1365921406), StringDecryptor.GetString(1365921369), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921719), StringDecryptor.GetString(1365921697), StringDecryptor.GetString(1365921681), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921678), StringDecryptor.GetString(1365921785), StringDecryptor.GetString(1365921753), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921591), StringDecryptor.GetString(1365921571), StringDecryptor.GetString(1365921567), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921654), StringDecryptor.GetString(1365921634), StringDecryptor.GetString(1365921615), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920162), StringDecryptor.GetString(1365920175), StringDecryptor.GetString(1365920140), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920228), StringDecryptor.GetString(1365920209), StringDecryptor.GetString(1365920049), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920041), StringDecryptor.GetString(1365920026), StringDecryptor.GetString(1365920121), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920081), StringDecryptor.GetString(1365920066), StringDecryptor.GetString(1365920417), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920409), StringDecryptor.GetString(1365920395), StringDecryptor.GetString(1365920489), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920454), StringDecryptor.GetString(1365920304), StringDecryptor.GetString(1365920278), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920271), StringDecryptor.GetString(1365920382), StringDecryptor.GetString(1365920342), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918996), StringDecryptor.GetString(1365918982), StringDecryptor.GetString(1365919092), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919085), StringDecryptor.GetString(1365919071), StringDecryptor.GetString(1365919418), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919379), StringDecryptor.GetString(1365919389), StringDecryptor.GetString(1365919460), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919453), StringDecryptor.GetString(1365919439), StringDecryptor.GetString(1365919254), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919247), StringDecryptor.GetString(1365919359), StringDecryptor.GetString(1365919326), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919559), StringDecryptor.GetString(1365917875), StringDecryptor.GetString(1365917871), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917830), StringDecryptor.GetString(1365917837), StringDecryptor.GetString(1365917929), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917891), StringDecryptor.GetString(1365917746), StringDecryptor.GetString(1365917717), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917811), StringDecryptor.GetString(1365917794), StringDecryptor.GetString(1365917765), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918115), StringDecryptor.GetString(1365918125), StringDecryptor.GetString(1365918082), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925269), StringDecryptor.GetString(1365925252), StringDecryptor.GetString(1365925354), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925312), StringDecryptor.GetString(1365925171), StringDecryptor.GetString(1365925137), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925135), StringDecryptor.GetString(1365925246), StringDecryptor.GetString(1365925212), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925562), StringDecryptor.GetString(1365925541), StringDecryptor.GetString(1365925515), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925601), StringDecryptor.GetString(1365925584), StringDecryptor.GetString(1365925430), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925420), StringDecryptor.GetString(1365925407), StringDecryptor.GetString(1365925501), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925467), StringDecryptor.GetString(1365925450), StringDecryptor.GetString(1365925800), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925766), StringDecryptor.GetString(1365925873), StringDecryptor.GetString(1365925847), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925751), StringDecryptor.GetString(1365925729), StringDecryptor.GetString(1365925724), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924638), StringDecryptor.GetString(1365924613), StringDecryptor.GetString(1365924731), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924717), StringDecryptor.GetString(1365924702), StringDecryptor.GetString(1365922994), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923397), StringDecryptor.GetString(1365923764), StringDecryptor.GetString(1365923739), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923825), StringDecryptor.GetString(1365923808), StringDecryptor.GetString(1365923783), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923645), StringDecryptor.GetString(1365923628), StringDecryptor.GetString(1365923698), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923688), StringDecryptor.GetString(1365923675), StringDecryptor.GetString(1365921977), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921943), StringDecryptor.GetString(1365921921), StringDecryptor.GetString(1365922023), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922012), StringDecryptor.GetString(1365921993), StringDecryptor.GetString(1365921838), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921798), StringDecryptor.GetString(1365921907), StringDecryptor.GetString(1365921873), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921865), StringDecryptor.GetString(1365922234), StringDecryptor.GetString(1365922200), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922288), StringDecryptor.GetString(1365922275), StringDecryptor.GetString(1365922264), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922102), StringDecryptor.GetString(1365922081), StringDecryptor.GetString(1365922078), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922164), StringDecryptor.GetString(1365922150), StringDecryptor.GetString(1365922126), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922471), StringDecryptor.GetString(1365922449), StringDecryptor.GetString(1365922553), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922518), StringDecryptor.GetString(1365922497), StringDecryptor.GetString(1365922336), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922334), StringDecryptor.GetString(1365922315), StringDecryptor.GetString(1365922391), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922383), StringDecryptor.GetString(1365922744), StringDecryptor.GetString(1365922692), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922812), StringDecryptor.GetString(1365922793), StringDecryptor.GetString(1365922597), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922589), StringDecryptor.GetString(1365922572), StringDecryptor.GetString(1365922668), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922634), StringDecryptor.GetString(1365922572), StringDecryptor.GetString(1365929141), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929107), StringDecryptor.GetString(1365929119), StringDecryptor.GetString(1365929205), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929196), StringDecryptor.GetString(1365929183), StringDecryptor.GetString(1365929018), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928976), StringDecryptor.GetString(1365928963), StringDecryptor.GetString(1365929086), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929044), StringDecryptor.GetString(1365929030), StringDecryptor.GetString(1365929388), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929349), StringDecryptor.GetString(1365929463), StringDecryptor.GetString(1365929437), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929274), StringDecryptor.GetString(1365929253), StringDecryptor.GetString(1365929245), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929339), StringDecryptor.GetString(1365929322), StringDecryptor.GetString(1365929282), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929656), StringDecryptor.GetString(1365929642), StringDecryptor.GetString(1365929605), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929698), StringDecryptor.GetString(1365929708), StringDecryptor.GetString(1365929679), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929508), StringDecryptor.GetString(1365929489), StringDecryptor.GetString(1365929484), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929572), StringDecryptor.GetString(1365929552), StringDecryptor.GetString(1365929548), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929895), StringDecryptor.GetString(1365929874), StringDecryptor.GetString(1365929970), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929956), StringDecryptor.GetString(1365929936), StringDecryptor.GetString(1365929777), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929768), StringDecryptor.GetString(1365929749), StringDecryptor.GetString(1365929851), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929811), StringDecryptor.GetString(1365929794), StringDecryptor.GetString(1365928121), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928087), StringDecryptor.GetString(1365928065), StringDecryptor.GetString(1365928190), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928151), StringDecryptor.GetString(1365928128), StringDecryptor.GetString(1365927969), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927961), StringDecryptor.GetString(1365927941), StringDecryptor.GetString(1365928035), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928026), StringDecryptor.GetString(1365928007), StringDecryptor.GetString(1365928377), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928337), StringDecryptor.GetString(1365928322), StringDecryptor.GetString(1365928439), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928431), StringDecryptor.GetString(1365928414), StringDecryptor.GetString(1365928237), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928203), StringDecryptor.GetString(1365928308), StringDecryptor.GetString(1365928275), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928267), StringDecryptor.GetString(1365928631), StringDecryptor.GetString(1365928594), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928581), StringDecryptor.GetString(1365928692), StringDecryptor.GetString(1365928656), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928654), StringDecryptor.GetString(1365928504), StringDecryptor.GetString(1365928494), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928455), StringDecryptor.GetString(1365928563), StringDecryptor.GetString(1365928547), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928538), StringDecryptor.GetString(1365928519), StringDecryptor.GetString(1365928868), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928860), StringDecryptor.GetString(1365908588), StringDecryptor.GetString(1365928847), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928933), StringDecryptor.GetString(1365928919), StringDecryptor.GetString(1365928738), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928731), StringDecryptor.GetString(1365928709), StringDecryptor.GetString(1365928814), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928775), StringDecryptor.GetString(1365927089), StringDecryptor.GetString(1365927067), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927152), StringDecryptor.GetString(1365927165), StringDecryptor.GetString(1365927104), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926968), StringDecryptor.GetString(1365926949), StringDecryptor.GetString(1365926921), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927009), StringDecryptor.GetString(1365926994), StringDecryptor.GetString(1365926980), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927356), StringDecryptor.GetString(1365927339), StringDecryptor.GetString(1365927318), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927304), StringDecryptor.GetString(1365927412), StringDecryptor.GetString(1365927392), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932070), StringDecryptor.GetString(1365932054), StringDecryptor.GetString(1365932152), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932119), StringDecryptor.GetString(1365932103), StringDecryptor.GetString(1365932463), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932426), StringDecryptor.GetString(1365932538), StringDecryptor.GetString(1365932480), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932351), StringDecryptor.GetString(1365932335), StringDecryptor.GetString(1365932403), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932398), StringDecryptor.GetString(1365932382), StringDecryptor.GetString(1365932707), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932702), StringDecryptor.GetString(1365932686), StringDecryptor.GetString(1365932759), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932594), StringDecryptor.GetString(1365932578), StringDecryptor.GetString(1365932553), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932644), StringDecryptor.GetString(1365932628), StringDecryptor.GetString(1365932964), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932931), StringDecryptor.GetString(1365933043), StringDecryptor.GetString(1365933014), String.Empty})
        }
        ' From here SecondCategoryList.Items and secondCategoryItems hold the same rows in the
        ' same order; AssignFileDialog_FileOk writes column 3 through the list, and the array sees
        ' the change because the objects are shared.
        Me.SecondCategoryList.Items.AddRange(Me.secondCategoryItems)
    End Sub

    ''' <summary>
    ''' Same construction for ThirdCategoryList, with new objects and column 3 empty.
    ''' </summary>
    Private Sub LoadThirdCategory(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' This tab's rows overlap the first and second tabs in column 0 text for many entries, so
        ' a replacement assigned on any of those tabs is also written into the matching rows here.
        Me.thirdCategoryItems = New ListViewItem() {
            New ListViewItem(New String() {StringDecryptor.GetString(1365913942), StringDecryptor.GetString(1365913923), StringDecryptor.GetString(1365914300), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914260), StringDecryptor.GetString(1365914241), StringDecryptor.GetString(1365914338), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914330), StringDecryptor.GetString(1365914309), StringDecryptor.GetString(1365914159), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914117), StringDecryptor.GetString(1365914228), StringDecryptor.GetString(1365914206), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914548), StringDecryptor.GetString(1365914535), StringDecryptor.GetString(1365914505), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921719), StringDecryptor.GetString(1365921697), StringDecryptor.GetString(1365921681), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921678), StringDecryptor.GetString(1365921785), StringDecryptor.GetString(1365921753), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921591), StringDecryptor.GetString(1365921571), StringDecryptor.GetString(1365921567), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919910), StringDecryptor.GetString(1365919888), StringDecryptor.GetString(1365919887), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919972), StringDecryptor.GetString(1365919958), StringDecryptor.GetString(1365919949), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919786), StringDecryptor.GetString(1365919767), StringDecryptor.GetString(1365919758), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919846), StringDecryptor.GetString(1365919827), StringDecryptor.GetString(1365919818), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920041), StringDecryptor.GetString(1365920026), StringDecryptor.GetString(1365920121), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920081), StringDecryptor.GetString(1365920066), StringDecryptor.GetString(1365920417), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920409), StringDecryptor.GetString(1365920395), StringDecryptor.GetString(1365920489), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920454), StringDecryptor.GetString(1365920304), StringDecryptor.GetString(1365920278), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920332), StringDecryptor.GetString(1365920696), StringDecryptor.GetString(1365920658), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920645), StringDecryptor.GetString(1365920753), StringDecryptor.GetString(1365920744), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920707), StringDecryptor.GetString(1365920716), StringDecryptor.GetString(1365920545), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920537), StringDecryptor.GetString(1365920522), StringDecryptor.GetString(1365920636), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920596), StringDecryptor.GetString(1365920576), StringDecryptor.GetString(1365918900), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918895), StringDecryptor.GetString(1365918875), StringDecryptor.GetString(1365918860), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918951), StringDecryptor.GetString(1365918931), StringDecryptor.GetString(1365918919), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918782), StringDecryptor.GetString(1365918762), StringDecryptor.GetString(1365918751), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918838), StringDecryptor.GetString(1365918818), StringDecryptor.GetString(1365918806), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918793), StringDecryptor.GetString(1365919157), StringDecryptor.GetString(1365919150), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919105), StringDecryptor.GetString(1365919218), StringDecryptor.GetString(1365919206), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919198), StringDecryptor.GetString(1365919179), StringDecryptor.GetString(1365919036), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919379), StringDecryptor.GetString(1365919389), StringDecryptor.GetString(1365919460), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919453), StringDecryptor.GetString(1365919439), StringDecryptor.GetString(1365919254), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919669), StringDecryptor.GetString(1365919652), StringDecryptor.GetString(1365919641), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919735), StringDecryptor.GetString(1365919719), StringDecryptor.GetString(1365919705), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919540), StringDecryptor.GetString(1365919520), StringDecryptor.GetString(1365919508), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919503), StringDecryptor.GetString(1365919611), StringDecryptor.GetString(1365919596), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919559), StringDecryptor.GetString(1365917875), StringDecryptor.GetString(1365917871), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917830), StringDecryptor.GetString(1365917837), StringDecryptor.GetString(1365917929), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917891), StringDecryptor.GetString(1365917746), StringDecryptor.GetString(1365917717), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917811), StringDecryptor.GetString(1365917794), StringDecryptor.GetString(1365917765), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918115), StringDecryptor.GetString(1365918125), StringDecryptor.GetString(1365918082), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918203), StringDecryptor.GetString(1365918183), StringDecryptor.GetString(1365918171), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918002), StringDecryptor.GetString(1365918014), StringDecryptor.GetString(1365917971), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924021), StringDecryptor.GetString(1365924007), StringDecryptor.GetString(1365923968), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921798), StringDecryptor.GetString(1365921907), StringDecryptor.GetString(1365921873), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921865), StringDecryptor.GetString(1365922234), StringDecryptor.GetString(1365922200), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922288), StringDecryptor.GetString(1365922275), StringDecryptor.GetString(1365922264), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922102), StringDecryptor.GetString(1365922081), StringDecryptor.GetString(1365922078), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922164), StringDecryptor.GetString(1365922150), StringDecryptor.GetString(1365922126), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922471), StringDecryptor.GetString(1365922449), StringDecryptor.GetString(1365922553), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922518), StringDecryptor.GetString(1365922497), StringDecryptor.GetString(1365922336), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922334), StringDecryptor.GetString(1365922315), StringDecryptor.GetString(1365922391), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922383), StringDecryptor.GetString(1365922744), StringDecryptor.GetString(1365922692), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922812), StringDecryptor.GetString(1365922793), StringDecryptor.GetString(1365922597), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922589), StringDecryptor.GetString(1365922572), StringDecryptor.GetString(1365922668), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922634), StringDecryptor.GetString(1365922572), StringDecryptor.GetString(1365929141), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929107), StringDecryptor.GetString(1365929119), StringDecryptor.GetString(1365929205), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929196), StringDecryptor.GetString(1365929183), StringDecryptor.GetString(1365929018), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928976), StringDecryptor.GetString(1365928963), StringDecryptor.GetString(1365929086), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929044), StringDecryptor.GetString(1365929030), StringDecryptor.GetString(1365929388), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929349), StringDecryptor.GetString(1365929463), StringDecryptor.GetString(1365929437), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929274), StringDecryptor.GetString(1365929253), StringDecryptor.GetString(1365929245), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929339), StringDecryptor.GetString(1365929322), StringDecryptor.GetString(1365929282), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929656), StringDecryptor.GetString(1365929642), StringDecryptor.GetString(1365929605), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929698), StringDecryptor.GetString(1365929708), StringDecryptor.GetString(1365929679), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929508), StringDecryptor.GetString(1365929489), StringDecryptor.GetString(1365929484), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365929572), StringDecryptor.GetString(1365929552), StringDecryptor.GetString(1365929548), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928455), StringDecryptor.GetString(1365928563), StringDecryptor.GetString(1365928547), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925962), StringDecryptor.GetString(1365926324), StringDecryptor.GetString(1365926300), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926389), StringDecryptor.GetString(1365926373), StringDecryptor.GetString(1365926195), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926190), StringDecryptor.GetString(1365926169), StringDecryptor.GetString(1365926246), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933259), StringDecryptor.GetString(1365933114), StringDecryptor.GetString(1365933083), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933169), StringDecryptor.GetString(1365933114), StringDecryptor.GetString(1365933152), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933150), StringDecryptor.GetString(1365933114), StringDecryptor.GetString(1365933129), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933479), StringDecryptor.GetString(1365933457), StringDecryptor.GetString(1365933559), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933548), StringDecryptor.GetString(1365933529), StringDecryptor.GetString(1365933375), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933335), StringDecryptor.GetString(1365933315), StringDecryptor.GetString(1365933415), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933406), StringDecryptor.GetString(1365933386), StringDecryptor.GetString(1365933737), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933696), StringDecryptor.GetString(1365933810), StringDecryptor.GetString(1365933782), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933775), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933599), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933681), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933667), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933656), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933636), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365934015), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933995), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933954), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933966), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365934049), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365934035), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365934024), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933877), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933869), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933848), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933938), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933945), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365933907), StringDecryptor.GetString(1365933626), StringDecryptor.GetString(1365933919), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932214), StringDecryptor.GetString(1365932192), StringDecryptor.GetString(1365932167), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365932284), StringDecryptor.GetString(1365932270), StringDecryptor.GetString(1365932233), String.Empty})
        }
        Me.ThirdCategoryList.Items.AddRange(Me.thirdCategoryItems)
    End Sub

    ''' <summary>
    ''' Same construction for FourthCategoryList. One row here has an empty column 1; it is matched
    ''' and saved by column 0 like any other.
    ''' </summary>
    Private Sub LoadFourthCategory(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' The row with String.Empty in column 1 still has four subitems, so every column index the
        ' handlers use stays valid; only the PathHeader cell is blank on screen.
        Me.fourthCategoryItems = New ListViewItem() {
            New ListViewItem(New String() {StringDecryptor.GetString(1365913942), StringDecryptor.GetString(1365913923), StringDecryptor.GetString(1365914300), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914260), StringDecryptor.GetString(1365914241), StringDecryptor.GetString(1365914338), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914330), StringDecryptor.GetString(1365914309), StringDecryptor.GetString(1365914159), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914117), StringDecryptor.GetString(1365914228), StringDecryptor.GetString(1365914206), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365914548), StringDecryptor.GetString(1365914535), StringDecryptor.GetString(1365914505), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921719), StringDecryptor.GetString(1365921697), StringDecryptor.GetString(1365921681), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921678), StringDecryptor.GetString(1365921785), StringDecryptor.GetString(1365921753), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365919559), StringDecryptor.GetString(1365917875), StringDecryptor.GetString(1365917871), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917830), StringDecryptor.GetString(1365917837), StringDecryptor.GetString(1365917929), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917891), StringDecryptor.GetString(1365917746), StringDecryptor.GetString(1365917717), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917811), StringDecryptor.GetString(1365917794), StringDecryptor.GetString(1365917765), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918115), StringDecryptor.GetString(1365918125), StringDecryptor.GetString(1365918082), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925837), StringDecryptor.GetString(1365925695), StringDecryptor.GetString(1365925662), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924089), StringDecryptor.GetString(1365924069), StringDecryptor.GetString(1365924035), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923898), StringDecryptor.GetString(1365923878), StringDecryptor.GetString(1365923857), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923848), StringDecryptor.GetString(1365923956), StringDecryptor.GetString(1365923943), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923934), StringDecryptor.GetString(1365923914), StringDecryptor.GetString(1365924277), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924268), StringDecryptor.GetString(1365924248), StringDecryptor.GetString(1365924235), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924322), StringDecryptor.GetString(1365924334), StringDecryptor.GetString(1365924313), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924144), StringDecryptor.GetString(1365924156), StringDecryptor.GetString(1365924143), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924102), StringDecryptor.GetString(1365924210), StringDecryptor.GetString(1365924221), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924180), StringDecryptor.GetString(1365924160), StringDecryptor.GetString(1365924531), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924522), StringDecryptor.GetString(1365924502), StringDecryptor.GetString(1365924481), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924575), StringDecryptor.GetString(1365924553), StringDecryptor.GetString(1365924415), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924372), StringDecryptor.GetString(1365924352), StringDecryptor.GetString(1365924450), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924437), StringDecryptor.GetString(1365924419), StringDecryptor.GetString(1365924797), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924758), StringDecryptor.GetString(1365924739), StringDecryptor.GetString(1365924861), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924821), StringDecryptor.GetString(1365924807), StringDecryptor.GetString(1365924641), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922986), StringDecryptor.GetString(1365922967), StringDecryptor.GetString(1365922954), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923042), StringDecryptor.GetString(1365923052), StringDecryptor.GetString(1365923012), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922877), String.Empty, StringDecryptor.GetString(1365922823), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365922943), StringDecryptor.GetString(1365922926), StringDecryptor.GetString(1365922889), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923239), StringDecryptor.GetString(1365923222), StringDecryptor.GetString(1365923319), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923309), StringDecryptor.GetString(1365923292), StringDecryptor.GetString(1365923132), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923098), StringDecryptor.GetString(1365923077), StringDecryptor.GetString(1365923178), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923136), StringDecryptor.GetString(1365923506), StringDecryptor.GetString(1365923499), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923456), StringDecryptor.GetString(1365923570), StringDecryptor.GetString(1365923561), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923526), StringDecryptor.GetString(1365923376), StringDecryptor.GetString(1365923374), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365923335), StringDecryptor.GetString(1365923441), StringDecryptor.GetString(1365923436), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365928455), StringDecryptor.GetString(1365928563), StringDecryptor.GetString(1365928547), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927387), StringDecryptor.GetString(1365927364), StringDecryptor.GetString(1365927208), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927168), StringDecryptor.GetString(1365927283), StringDecryptor.GetString(1365927256), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927606), StringDecryptor.GetString(1365927585), StringDecryptor.GetString(1365927561), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927655), StringDecryptor.GetString(1365927633), StringDecryptor.GetString(1365927626), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927459), StringDecryptor.GetString(1365927442), StringDecryptor.GetString(1365927429), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927523), StringDecryptor.GetString(1365927533), StringDecryptor.GetString(1365927495), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927868), StringDecryptor.GetString(1365927854), StringDecryptor.GetString(1365927809), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927934), StringDecryptor.GetString(1365927915), StringDecryptor.GetString(1365927884), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927716), StringDecryptor.GetString(1365927697), StringDecryptor.GetString(1365927797), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365927789), StringDecryptor.GetString(1365927775), StringDecryptor.GetString(1365926077), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926042), StringDecryptor.GetString(1365926023), StringDecryptor.GetString(1365926140), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926100), StringDecryptor.GetString(1365926081), StringDecryptor.GetString(1365925945), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925905), StringDecryptor.GetString(1365925888), StringDecryptor.GetString(1365925996), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926236), StringDecryptor.GetString(1365926217), StringDecryptor.GetString(1365926588), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926548), StringDecryptor.GetString(1365926529), StringDecryptor.GetString(1365926650), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926610), StringDecryptor.GetString(1365926623), StringDecryptor.GetString(1365926451), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926443), StringDecryptor.GetString(1365926420), StringDecryptor.GetString(1365926409), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926497), StringDecryptor.GetString(1365926480), StringDecryptor.GetString(1365926846), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926804), StringDecryptor.GetString(1365926785), StringDecryptor.GetString(1365926865), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926857), StringDecryptor.GetString(1365926714), StringDecryptor.GetString(1365926668), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365926756), StringDecryptor.GetString(1365926737), StringDecryptor.GetString(1365933221), String.Empty})
        }
        Me.FourthCategoryList.Items.AddRange(Me.fourthCategoryItems)
    End Sub

    ''' <summary>
    ''' Several rows here share columns 0 and 1 with FirstCategoryList rows but pass a different
    ''' file to GetLinkedFileName. The same column 0 entry can therefore resolve to a different
    ''' column 2 on this tab than on the first.
    ''' </summary>
    Private Sub LoadFifthCategory(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' All linked rows here run GetLinkedFileName during Load, so column 2 is fixed at that
        ' moment; if a linked file is missing or has no matching line, column 2 holds the fallback
        ' string and PlaySelected combines that fallback with the folder path.
        Me.fifthCategoryItems = New ListViewItem() {
            New ListViewItem(New String() {StringDecryptor.GetString(1365914463), StringDecryptor.GetString(1365914446), StringDecryptor.GetString(1365920927), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365921013), StringDecryptor.GetString(1365920996), StringDecryptor.GetString(1365920821), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920787), StringDecryptor.GetString(1365920799), StringDecryptor.GetString(1365920876), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365920839), StringDecryptor.GetString(1365921203), StringDecryptor.GetString(1365921152), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365917962), StringDecryptor.GetString(1365918069), GetLinkedFileName(StringDecryptor.GetString(1365933005)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918384), StringDecryptor.GetString(1365918371), GetLinkedFileName(StringDecryptor.GetString(1365932816)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918462), StringDecryptor.GetString(1365918441), GetLinkedFileName(StringDecryptor.GetString(1365932919)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918244), StringDecryptor.GetString(1365918231), GetLinkedFileName(StringDecryptor.GetString(1365932890)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918290), StringDecryptor.GetString(1365918301), GetLinkedFileName(StringDecryptor.GetString(1365931193)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918616), StringDecryptor.GetString(1365918603), GetLinkedFileName(StringDecryptor.GetString(1365931164)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918662), StringDecryptor.GetString(1365918513), GetLinkedFileName(StringDecryptor.GetString(1365931235)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365918476), StringDecryptor.GetString(1365918591), GetLinkedFileName(StringDecryptor.GetString(1365931206)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925050), StringDecryptor.GetString(1365925029), GetLinkedFileName(StringDecryptor.GetString(1365931045)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365925088), StringDecryptor.GetString(1365925075), GetLinkedFileName(StringDecryptor.GetString(1365931016)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924908), StringDecryptor.GetString(1365924888), GetLinkedFileName(StringDecryptor.GetString(1365931116)), String.Empty}),
            New ListViewItem(New String() {StringDecryptor.GetString(1365924944), StringDecryptor.GetString(1365924928), GetLinkedFileName(StringDecryptor.GetString(1365931440)), String.Empty})
        }
        ' The entries on this tab that share column 0 with first-tab rows are saved under the same
        ' target name, because SaveButton_Click names copies by column 0 alone and reads only
        ' FirstCategoryList, whatever column 2 these rows resolved to.
        Me.FifthCategoryList.Items.AddRange(Me.fifthCategoryItems)
    End Sub
#End Region
#Region "Listview"
    ''' <summary>
    ''' Shared by a double-click on any of the five lists and by PlayButton. Testing
    ''' PlayButton.Enabled makes a double-click do nothing on rows the selection handler marked as
    ''' not playable. MultiSelect is False on every list, so the loop body runs at most once.
    ''' </summary>
    Private Sub PlaySelected(ByVal sender As Object, ByVal e As EventArgs) Handles FirstCategoryList.DoubleClick, FifthCategoryList.DoubleClick, FourthCategoryList.DoubleClick, ThirdCategoryList.DoubleClick, SecondCategoryList.DoubleClick, PlayButton.Click

        ' Switching tabs does not raise any list's SelectedIndexChanged, so PlayButton can still
        ' be enabled from the previous tab while the newly shown list has nothing selected; the
        ' loop below then runs zero times and the player keeps its current URL.
        If Me.PlayButton.Enabled Then
            ' currentList is read instead of sender because when PlayButton raises this event the
            ' sender is the button, which has no SelectedItems; for a double-click both name the
            ' same list, since only the visible list can be double-clicked.
            For Each item As ListViewItem In Me.currentList.SelectedItems
                ' In VB, comparing a String with = Nothing treats Nothing as the empty string, so
                ' this test is true only for a non-empty column 3. A pending replacement is played
                ' in preference to the file already in the folder.
                If Not item.SubItems(3).Text = Nothing Then
                    ' Column 3 holds the full path AssignFileDialog returned, so it is used
                    ' unchanged; for example "D:\new\clip.ext" is played as is, while column 2
                    ' would first be joined to the folder path.
                    Me.MediaPlayer.URL = item.SubItems(3).Text
                    ' Continue For skips the fallback below, so the folder's own file does not
                    ' overwrite the URL just set.
                    Continue For
                End If
                ' Column 2 is relative to the folder. For example, folder "C:\Mods\A" and column 2
                ' "x\y.ext" give "C:\Mods\A\x\y.ext".
                Me.MediaPlayer.URL = Path.Combine(Me.folder.FullName, item.SubItems(2).Text)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs for selection changes in any of the five lists. Moving from one row to another raises
    ''' it twice: first with nothing selected, which takes the Else branch and disables both
    ''' buttons, then with the new row, which enables them again.
    ''' </summary>
    Private Sub CategoryList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FirstCategoryList.SelectedIndexChanged, FifthCategoryList.SelectedIndexChanged, FourthCategoryList.SelectedIndexChanged, ThirdCategoryList.SelectedIndexChanged, SecondCategoryList.SelectedIndexChanged

        ' The count comes from currentList while the loop below reads from the sender. The two are
        ' the same list as long as only the visible tab's list changes selection.
        If Not Me.currentList.SelectedItems.Count = 0 Then
            ' The collection is fetched from sender by a property name held in a string. The call
            ' is late-bound, so a name that is not a member of ListView fails only at run time.
            For Each item As ListViewItem In CallByName(sender, StringDecryptor.GetString(1365916150), CallType.Get)
                ' ToLower makes the match ignore case, so upper- and lower-case spellings of an
                ' extension are treated alike. An extension matching none of the three strings
                ' leaves PlayButton and the filter as the previous selection set them. The string
                ' tested here is also the extension SaveButton_Click appends when copying.
                If Path.GetExtension(item.SubItems(2).Text).ToLower = StringDecryptor.GetString(1365915950) Then
                    ' This is the same filter the designer gives AssignFileDialog, so the dialog
                    ' returns to its starting filter for this group.
                    Me.AssignFileDialog.Filter = StringDecryptor.GetString(1365913918)
                    ' Only this first extension group is playable. For example, a column 2 of
                    ' "x\Y.EXT" gives ".EXT" from GetExtension and ".ext" after ToLower, and that
                    ' lower-case text is what is compared.
                    Me.PlayButton.Enabled = True
                ElseIf Path.GetExtension(item.SubItems(2).Text).ToLower = StringDecryptor.GetString(1365931412) Or Path.GetExtension(item.SubItems(2).Text).ToLower = StringDecryptor.GetString(1365931395) Then
                    ' The second and third extension groups share one filter, so a replacement for
                    ' either kind is picked from the same list of file types; VB Or evaluates both
                    ' comparisons, calling GetExtension again even when the first matches.
                    Me.AssignFileDialog.Filter = StringDecryptor.GetString(1365931401)
                    ' Rows in these two groups can still take a replacement, since
                    ' AssignFileButton is enabled below regardless, but neither the button nor a
                    ' double-click will play them because PlaySelected tests this flag first.
                    Me.PlayButton.Enabled = False
                End If
            Next
            ' Any selected row can be given a replacement, whichever extension group it falls in.
            Me.AssignFileButton.Enabled = True
        Else
            ' PlaySelected checks PlayButton.Enabled before anything else, so clearing it here
            ' blocks playback from both the button and a double-click while nothing is selected.
            Me.PlayButton.Enabled = False
            ' SaveButton is left as it is, so a replacement assigned before the selection was
            ' cleared stays pending and is still saved or prompted for on close.
            Me.AssignFileButton.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. The folder is renamed first, and DirectoryInfo.MoveTo points this same
    ''' object at the new location, so the poster and entry copies below land in the renamed folder.
    ''' MediaBrowserForm_FormClosing also calls this with Nothing as its EventArgs; neither argument
    ''' is read.
    ''' </summary>
    Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click

        ' TrimEnd on both sides stops a trailing separator from counting as a rename. For example,
        ' parent "C:\Mods" and name "A" give "C:\Mods\A", which equals a FullName of "C:\Mods\A\"
        ' once trimmed. folder.Parent is Nothing for a drive root, so the folder must not be a
        ' root.
        If Not Path.Combine(Me.folder.Parent.FullName, Me.FolderNameBox.Text).TrimEnd(Path.DirectorySeparatorChar) = Me.folder.FullName.TrimEnd(Path.DirectorySeparatorChar) Then
            ' The move throws IOException when a directory of the new name already exists. Save
            ' then stops before any of the copies below.
            Me.folder.MoveTo(Path.Combine(Me.folder.Parent.FullName, Me.FolderNameBox.Text))
        End If
        ' FileName stays empty until a poster has been picked. File.Copy onto the same file
        ' throws, so picking the existing poster is skipped. VB And evaluates both operands, so
        ' the path is built even when FileName is empty.
        If Not Me.PictureFileDialog.FileName = Nothing And Not Me.PictureFileDialog.FileName = Path.Combine(Me.folder.FullName, StringDecryptor.GetString(1365916054), StringDecryptor.GetString(1365916033)) Then
            ' Overwrite True replaces the poster in place. The file is not held open, because both
            ' readers of it close their streams after loading.
            File.Copy(Me.PictureFileDialog.FileName, Path.Combine(Me.folder.FullName, StringDecryptor.GetString(1365916054), StringDecryptor.GetString(1365916033)), True)
        End If
        ' Pending paths are read only from FirstCategoryList. AssignFileDialog_FileOk writes the
        ' same path into matching rows of every list, so an assignment made from another tab is
        ' found here when FirstCategoryList has a row with the same column 0.
        For Each item As ListViewItem In Me.FirstCategoryList.Items
            ' Skips rows with no pending path. Also skips rows whose pending path already is their
            ' own file in the folder, which File.Copy could not copy onto itself.
            If Not item.SubItems(3).Text = Nothing And Not item.SubItems(3).Text = Path.Combine(Me.folder.FullName, item.SubItems(2).Text) Then
                ' Branches on the replacement file's extension, not on the extension of the entry
                ' it replaces.
                If Path.GetExtension(item.SubItems(3).Text).ToLower = StringDecryptor.GetString(1365915950) Then
                    ' The target is a fixed subfolder of the mod folder, named after column 0 plus
                    ' the extension; column 2 plays no part in the name. Path.GetFileName keeps
                    ' only the last segment of column 0, so "a\b" plus the extension becomes "b"
                    ' plus the extension. File.Copy does not create directories, so that subfolder
                    ' must already exist. Overwrite True replaces an earlier copy.
                    File.Copy(item.SubItems(3).Text, Path.Combine(Me.folder.FullName, StringDecryptor.GetString(1365931304), Path.GetFileName(item.SubItems(0).Text & StringDecryptor.GetString(1365915950))), True)
                ElseIf Path.GetExtension(item.SubItems(3).Text).ToLower = StringDecryptor.GetString(1365931412) Then

                ElseIf Path.GetExtension(item.SubItems(3).Text).ToLower = StringDecryptor.GetString(1365931395) Then

                End If
                ' Clearing column 3 marks the row as done, so the next save skips it and
                ' PlaySelected falls back to column 2.
                item.SubItems(3).Text = Nothing
            End If
        Next
        ' SaveButton.Enabled serves as the form's pending-changes flag. Within this form only
        ' AssignFileDialog_FileOk and PictureFileDialog_FileOk set it, and
        ' MediaBrowserForm_FormClosing prompts only while it is set.
        Me.SaveButton.Enabled = False
    End Sub

    ''' <summary>
    ''' The result of ShowDialog is not needed. The preview changes in PictureFileDialog_FileOk,
    ''' which runs only when the user confirms a file.
    ''' </summary>
    Private Sub PictureBrowseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBrowseButton.Click

        ' The dialog object lives as long as the form, so a file confirmed here stays in
        ' PictureFileDialog.FileName after the dialog closes; SaveButton_Click reads it from
        ' there, not from the preview image.
        Me.PictureFileDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reached only while a row is selected, because the selection handler disables
    ''' AssignFileButton otherwise. AssignFileDialog_FileOk relies on that.
    ''' </summary>
    Private Sub AssignFileButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AssignFileButton.Click

        ' The filter shown is whatever CategoryList_SelectedIndexChanged last set for the selected
        ' row's extension group.
        Me.AssignFileDialog.ShowDialog()
    End Sub
#End Region
#Region "Functions/Selection Events"
    ''' <summary>
    ''' FileOk fires while the dialog is still open, before ShowDialog returns. Only the preview
    ''' and the pending-changes flag change here; SaveButton_Click replaces the poster on disk
    ''' using PictureFileDialog.FileName.
    ''' </summary>
    Private Sub PictureFileDialog_FileOk(ByVal sender As Object, ByVal e As CancelEventArgs) Handles PictureFileDialog.FileOk

        ' The file name is read from sender by a property name held in a string, which is a
        ' late-bound call. The picture is copied into a Bitmap of its own and the stream is closed
        ' on leaving the Using block, even when the file is no image, so the chosen file is not
        ' left open.
        Using stream As New FileStream(CStr(CallByName(sender, StringDecryptor.GetString(1365931285), CallType.Get)), FileMode.Open, FileAccess.Read)
            ' If the chosen file cannot be decoded, the exception leaves FileOk before this
            ' assignment and before SaveButton is enabled, so the preview keeps the previous
            ' poster; PictureFileDialog.FileName already holds the chosen path at that point, and
            ' SaveButton_Click copies from it whenever a later change enables Save.
            Me.PosterPictureBox.Image = New Bitmap(Image.FromStream(stream))
        End Using
        ' Marks the picked poster as a pending change, as AssignFileDialog_FileOk does for a
        ' replacement file.
        Me.SaveButton.Enabled = True
    End Sub

    ''' <summary>
    ''' Each tab holds its own ListViewItem objects, so the chosen path is written into column 3 of
    ''' every row on all five tabs whose column 0 equals that of the selected row. Every matching
    ''' row is updated, duplicates within a list included.
    ''' </summary>
    Private Sub AssignFileDialog_FileOk(ByVal sender As Object, ByVal e As CancelEventArgs) Handles AssignFileDialog.FileOk

        ' The comparison uses VB's = on strings, which under the default Option Compare Binary is
        ' an exact, case-sensitive match of the whole text; "E1" matches "E1" but not "e1" or
        ' "E10".
        For Each item As ListViewItem In Me.FirstCategoryList.Items
            ' SelectedItems(0) needs a selection. AssignFileButton is enabled only while a row is
            ' selected, and MultiSelect is False on every list, so index 0 is the only selected
            ' row.
            If item.SubItems(0).Text = Me.currentList.SelectedItems(0).SubItems(0).Text Then
                ' A second assignment to the same entry overwrites the first, so only the last
                ' chosen file per column 0 is copied on save.
                item.SubItems(3).Text = Me.AssignFileDialog.FileName
            End If
        Next
        ' Because currentList is always one of these five lists, one of the five loops also
        ' reaches the selected row itself and writes the path into it.
        For Each item As ListViewItem In Me.SecondCategoryList.Items
            ' SelectedItems(0) is read again on each pass, but nothing in the loop changes the
            ' selection, so every row is compared with the same column 0 text.
            If item.SubItems(0).Text = Me.currentList.SelectedItems(0).SubItems(0).Text Then
                item.SubItems(3).Text = Me.AssignFileDialog.FileName
            End If
        Next
        ' Same match and write for ThirdCategoryList.
        For Each item As ListViewItem In Me.ThirdCategoryList.Items
            If item.SubItems(0).Text = Me.currentList.SelectedItems(0).SubItems(0).Text Then
                item.SubItems(3).Text = Me.AssignFileDialog.FileName
            End If
        Next
        ' The match uses column 0 only, so the row here with an empty column 1 is updated like any
        ' other.
        For Each item As ListViewItem In Me.FourthCategoryList.Items
            If item.SubItems(0).Text = Me.currentList.SelectedItems(0).SubItems(0).Text Then
                item.SubItems(3).Text = Me.AssignFileDialog.FileName
            End If
        Next
        ' Rows on this tab that share column 0 with first-tab rows get the same path even where
        ' their column 2 came from a different linked file.
        For Each item As ListViewItem In Me.FifthCategoryList.Items
            If item.SubItems(0).Text = Me.currentList.SelectedItems(0).SubItems(0).Text Then
                item.SubItems(3).Text = Me.AssignFileDialog.FileName
            End If
        Next
        ' Marks pending changes; SaveButton_Click clears the flag and MediaBrowserForm_FormClosing
        ' reads it.
        Me.SaveButton.Enabled = True
    End Sub
#End Region
#Region "Misc Events"
    ''' <summary>
    ''' Opens a file inside the folder and returns the path named by its first line that begins with
    ''' a fixed prefix. That path is relative to the folder, through fileName's own directory.
    ''' </summary>
    Private Function GetLinkedFileName(ByVal fileName As String) As String

        ' Both the existence test and the read join fileName to folder.FullName, so fileName must
        ' be relative to the folder. For example, folder "C:\Mods\A" and fileName "a\b.txt" check
        ' "C:\Mods\A\a\b.txt". File.Exists returns False, rather than throwing, for a directory or
        ' a path it cannot check, and such cases take the fallback.
        If File.Exists(Path.Combine(Me.folder.FullName, fileName)) Then
            ' File.ReadLines reads lazily. Returning from inside For Each disposes the enumerator,
            ' which closes the file.
            For Each line As String In File.ReadLines(Path.Combine(Me.folder.FullName, fileName))
                ' String.StartsWith with a string argument uses a culture-sensitive,
                ' case-sensitive comparison. Only the first matching line counts, because Return
                ' leaves the loop; a matching line must be at least two characters long, or
                ' Substring throws.
                If line.StartsWith(StringDecryptor.GetString(1365931268)) Then
                    ' Substring(2, Length - 2) drops exactly the first two characters, so it
                    ' strips the prefix only while that prefix is two characters long. The rest is
                    ' placed beside fileName. For example, fileName "a\b.txt" with "c.ext" left
                    ' after the first two characters gives "a\c.ext". When fileName has no
                    ' directory, GetDirectoryName returns "" and the result is just "c.ext".
                    Return Path.Combine(Path.GetDirectoryName(fileName), line.Substring(2, line.Length - 2))
                End If
            Next
        End If
        ' The same fallback string is returned for a missing file and for a file with no matching
        ' line, so callers cannot tell the two apart.
        Return StringDecryptor.GetString(1365916007)
    End Function

    ''' <summary>
    ''' The result is True whatever fileName holds, Nothing included, so any caller branching on it
    ''' always takes the True path.
    ''' </summary>
    Private Function CheckEntry(ByVal fileName As String) As Boolean

        Return True
    End Function

    ''' <summary>
    ''' Tab index maps to a list in the order the pages are added to CategoryTabs.Controls in
    ''' InitializeComponent, First through Fifth. TabPage.TabIndex has no part in it; those values
    ''' run 0, 2, 3, 4, 5. Reordering the pages means reordering these cases.
    ''' </summary>
    Private Sub CategoryTabs_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CategoryTabs.SelectedIndexChanged

        ' The index is read from sender by a property name held in a string, which is a late-bound
        ' call. Values outside 0 to 4 leave currentList unchanged.
        Select Case CallByName(sender, StringDecryptor.GetString(1365914864), CallType.Get)
            ' CallByName returns Object, so each Case compares the boxed index with an Integer
            ' through late binding; the button states are not recomputed here and stay as the
            ' previous list's last selection change left them.
            Case 0
                Me.currentList = Me.FirstCategoryList
            Case 1
                Me.currentList = Me.SecondCategoryList
            Case 2
                Me.currentList = Me.ThirdCategoryList
            Case 3
                Me.currentList = Me.FourthCategoryList
            Case 4
                Me.currentList = Me.FifthCategoryList
        End Select
    End Sub
#End Region
    ''' <summary>
    ''' Handles desktop composition being switched on or off while the window is open.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        ' Only one message is inspected here; every other message goes straight to MyBase.WndProc
        ' below.
        Select Case m.Msg
            ' &H31E is WM_DWMCOMPOSITIONCHANGED, sent to top-level windows when desktop
            ' composition is turned on or off.
            Case &H31E
                ' The current state is queried rather than read from the message, whose wParam and
                ' lParam carry no on or off flag.
                If NativeMethods.IsCompositionEnabled() Then
                    ' Composition has just been switched on, so the frame extension and glass
                    ' renderer from MediaBrowserForm_Load are applied again.
                    NativeMethods.ExtendFrameIntoClientArea(Me.Handle, New NativeMethods.WindowMargins(0, Me.ToolStrip.Height, 0, 0))
                    ' A fresh renderer puts RenderMode back to Custom, so the caption drag in
                    ' ToolStrip_MouseDown works again once glass returns.
                    Me.ToolStrip.Renderer = New GlassToolStripRenderer
                Else
                    ' Going back to the system renderer also stops RenderMode reading as Custom,
                    ' which turns off the caption drag in ToolStrip_MouseDown.
                    Me.ToolStrip.RenderMode = ToolStripRenderMode.System
                End If
        End Select
        ' Every message is passed on, the composition message included, so default handling still
        ' runs.
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' While the strip is drawn on glass, it stands in for the caption bar.
    ''' </summary>
    Private Sub ToolStrip_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ToolStrip.MouseDown

        ' VB And evaluates both operands; neither has side effects here. Only a left-button press
        ' starts the drag, so other buttons pressed on the strip get no caption behaviour.
        If Me.ToolStrip.RenderMode = ToolStripRenderMode.Custom And e.Button = MouseButtons.Left Then
            ' &HA1 is WM_NCLBUTTONDOWN and wParam 2 is HTCAPTION. Passing it to DefWndProc makes
            ' Windows treat the press as one on the caption, so dragging the strip moves the
            ' window.
            Me.DefWndProc(Message.Create(Me.Handle, &HA1, New IntPtr(2), IntPtr.Zero))
        End If
    End Sub

    ''' <summary>
    ''' Prompts only while SaveButton is enabled, that is, while an assigned replacement or a picked
    ''' poster has not yet been saved.
    ''' </summary>
    Private Sub MediaBrowserForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' CloseReason is not checked, so a close started by code or by the system shows the same
        ' prompt as one started by the user whenever changes are pending.
        If Me.SaveButton.Enabled Then
            ' The prompt wraps the current folder name between two fixed strings.
            Me.saveResult = MessageBox.Show(StringDecryptor.GetString(1365931277) & Me.folder.Name & StringDecryptor.GetString(1365931364), StringDecryptor.GetString(1365913977), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            ' With YesNoCancel, dismissing the box by Esc or by its close button returns Cancel,
            ' so that also keeps the form open; if the save on Yes throws, for example because the
            ' new folder name already exists, the exception leaves this handler.
            If Me.saveResult = DialogResult.Yes Then
                ' Saves, then lets the close continue, since e.Cancel stays False.
                Me.SaveButton_Click(Me, Nothing)
            ElseIf Me.saveResult = DialogResult.No Then
                ' Closes without saving; pending assignments are discarded with the form.
                e.Cancel = False
            ElseIf Me.saveResult = DialogResult.Cancel Then
                ' Keeps the form open with its pending assignments intact.
                e.Cancel = True
            End If
        End If
    End Sub

End Class
