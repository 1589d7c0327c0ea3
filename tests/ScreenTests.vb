Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports Xunit

Public Class ScreenTests
    ' Names and texts of the visible controls under a control, with the items of their combo boxes and tool strips and the columns of their grids.
    Private Shared Function Shown(ByVal control As Control) As List(Of String)
        Dim found As New List(Of String)
        ' A hidden control returns an empty list, so nothing beneath it is searched. Visible is
        ' false for every control on an unselected tab page, which is why the test selects the
        ' page first.
        If Not control.Visible Then Return found
        ' Both the name and the text are added, including empty texts, so an expected entry can
        ' match either a control's Name or its caption.
        found.Add(control.Name)
        found.Add(control.Text)
        If TypeOf control Is ComboBox Then found.AddRange(Texts(DirectCast(control, ComboBox).Items))
        If TypeOf control Is ToolStrip Then found.AddRange(Texts(DirectCast(control, ToolStrip).Items))
        If TypeOf control Is DataGridView Then found.AddRange(DirectCast(control, DataGridView).Columns.Cast(Of DataGridViewColumn)().Select(Function(column) column.HeaderText))
        ' This recursion is depth-first, so the returned list holds every visible descendant, not
        ' only direct children.
        For Each child As Control In control.Controls
            found.AddRange(Shown(child))
        Next
        Return found
    End Function

    Private Shared Function Texts(ByVal items As IEnumerable) As String()
        ' Tool strip items give their Text, while combo box items, which may be plain strings or
        ' other objects, give ToString().
        Return items.Cast(Of Object)().Select(Function(item) If(TypeOf item Is ToolStripItem, DirectCast(item, ToolStripItem).Text, item.ToString())).ToArray()
    End Function

    ''' <summary>
    ''' The first argument is the Name of a page in tabmain. The second is the Name of a page in
    ''' TabControl1, or "" when there is none. Every later string must equal, in full, some name,
    ''' text, item or column header found on that screen.
    ''' </summary>
    <Theory>
    <InlineData("Tabunits", "", "Light", "Bohr", "&Mode", "deg", "Further Constants")>
    <InlineData("Tabequations", "")>
    <InlineData("tabperiodic", "", " 36    Kr", "Noble gases", "Lanthanide series", "Metalloids")>
    <InlineData("tabmediaweb", "tabmedia", "Player Status .. ", "Open Explorer", "AxWindowsMediaPlayer1")>
    <InlineData("tabmediaweb", "tabrip", "Select a Drive : ", "Overall Ripping Progress", "vwriptrackslist")>
    <InlineData("tabmediaweb", "tabburn", "Explore Window", "Burn Window", "Type of CDRom Format")>
    <InlineData("TabWebPage", "", "Treewebview", "WebBrowser1")>
    <InlineData("tabprosim", "", "Item Name", "Vessel Total Volume", "Start Process", "Process Time (min.)")>
    <InlineData("tabchemdesigner", "", "New Design", "Insert Item", "Print Design")>
    <InlineData("TabPgraphs", "", "PChart1", "Save Graph", "New Graph")>
    <InlineData("Tabnutrition", "", "Select Data File ", "USA Data", "Australia/New Zealand Data", "Product List")>
    <InlineData("Tabenumbers", "", "Select Food Group", "Product Details", "Antioxidants")>
    Public Sub SelectingAScreenShowsItsControlsAndDrawsIt(ByVal page As String, ByVal subPage As String, ByVal ParamArray expected() As String)
        Using form As New MainForm()
            form.Show()
            ' This indexer looks up the page by Name. A name that is not found gives Nothing, and
            ' the test then fails with an exception rather than an assertion.
            Dim screen As TabPage = form.tabmain.TabPages(page)
            form.tabmain.SelectedTab = screen
            If subPage <> "" Then
                form.TabControl1.SelectedTab = form.TabControl1.TabPages(subPage)
                screen = form.TabControl1.SelectedTab
            End If
            ' This lets pending window messages run, such as layout and handle creation after the
            ' selection changes, before the visible controls are collected.
            Application.DoEvents()
            Dim found = Shown(screen)
            For Each wanted In expected
                Assert.Contains(wanted, found)
            Next
            ' Nothing about the image is asserted, so this part passes whenever drawing the screen
            ' does not throw.
            Using bitmap As New Bitmap(screen.Width, screen.Height)
                screen.DrawToBitmap(bitmap, New Rectangle(Point.Empty, screen.Size))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CombosAndGridColumnsOfferTheirDesignedItems()
        Using form As New MainForm()
            ' The form is never shown here, so these items must come from the designer code that
            ' runs in the constructor.
            Assert.Equal({"Flowmeter", "Pump", "Vessel", "Two Way Valve", "Three Way Valve"}, Texts(form.colitemname.Items))
            Assert.Equal({"Antioxidants", "Colours", "Preservatives", "Sweeteners,Emulsifiers..", "Others"}, Texts(form.cmb_enumbers_grps.Items))
            Assert.Equal({"PCM WAV", "Lame MP3", "Windows Media Audio", "Ogg Vorbis"}, Texts(form.cmdencoder.Items))
            Assert.Equal({"USA Data", "Australia/New Zealand Data"}, Texts(form.cmddatafile.Items))
        End Using
    End Sub

    <Fact>
    Public Sub MenusHoldTheirItems()
        Using form As New MainForm()
            Assert.Equal({"&Quit program"}, Texts(form.ExitToolStripMenuItem.DropDownItems))
            Assert.Equal({"&Disk help", "&Online help", "&Symbols Used"}, Texts(form.HelpToolStripMenuItem1.DropDownItems))
            Assert.Equal({"&Web site", "&Unlock", "a&Bout", "Android"}, Texts(form.AboutToolStripMenuItem1.DropDownItems))
            Assert.Equal({"GoogleAppStore", "AmazonAppStore", "AndroidApps"}, Texts(form.ToolStripMenuItemandroid.DropDownItems))
            Assert.Equal({"Mode", "Sci", "Numbers", "Operations"}, Texts(form.ToolStripSplitbtnops.DropDownItems))
            Dim constants = Texts(form.ToolStripSplitBtncnts.DropDownItems)
            ' Only the count, the first two entries and the last two entries are checked; the
            ' sixteen items in between may change freely.
            Assert.Equal(20, constants.Length)
            Assert.Equal({"&Atomic mass", "a&Vogadros number"}, constants.Take(2))
            Assert.Equal({"more", "more1"}, constants.Skip(18))
            ' This checks reference identity, so the playlist must use this exact menu instance,
            ' not an equal copy.
            Assert.Same(form.mnuplaylistview, form.lstmusicplay.ContextMenuStrip)
            ' Only the first two items are checked, so items added after them do not affect this
            ' test.
            Assert.Equal({"Play All", "Play Selected "}, Texts(form.mnuplaylistview.Items).Take(2))
        End Using
    End Sub
End Class
