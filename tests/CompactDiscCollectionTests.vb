Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports CompactDiscCollection

''' <summary>
''' xUnit makes a new instance for each test, so the constructor and Dispose bracket every test with
''' its own data file and its own clean-up.
''' </summary>
Public Class CompactDiscCollectionTests
    Implements IDisposable

    ''' <summary>
    ''' A new GUID per instance keeps tests from reading or overwriting each other's files.
    ''' </summary>
    Private ReadOnly dataFile As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString & ".xml")

    Public Sub New()
        ' Set on the program's shared FILE_NAME before any form is made, so code that reads that
        ' name uses this test's file.
        FILE_NAME = dataFile
        ' Marks the splash as already shown so forms opened in tests do not bring it up. The
        ' start-up test sets it to False to see the splash.
        shownSplash = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Forms are closed before the file is deleted. File.Delete does nothing when the file was
        ' never created, as in the sorting test.
        CloseAllForms()
        File.Delete(dataFile)
    End Sub

    Private Shared Function Cd(ByVal artist As String, ByVal album As String, ByVal year As Integer,
                               Optional ByVal members() As String = Nothing, Optional ByVal songs() As String = Nothing) As AudioCD
        ' Every CD made here has 0 in the third place and length 40.5. The tests read the 0 back
        ' as genre African, which the export writes as 0. The comment is "on " plus the album
        ' name, and missing members or songs become empty lists, never Nothing.
        Return New AudioCD(artist, album, 0, 40.5, New ArrayList(If(members, {})), New ArrayList(If(songs, {})), year, "on " & album)
    End Function

    ' A data file holding the given CDs, written by the program's own code.
    Private Sub WriteFile(ByVal ParamArray cds() As AudioCD)
        ' The file is built by the program's own create and save calls, so it has the same shape
        ' the program produces.
        createXmlFile(dataFile)
        For Each audioCd In cds
            saveDataToDisc(audioCd, dataFile)
        Next
    End Sub

    Private Function ReadFile() As List(Of AudioCD)
        ' Opens the file read-only and hands the stream to the program's reader; each call opens a
        ' fresh stream.
        Return retrieveAllCdsFromFile(File.Open(dataFile, FileMode.Open, FileAccess.Read)).Cast(Of AudioCD).ToList
    End Function

    Private Function ReadCd(ByVal index As Integer) As AudioCD
        Return retrieveCd(File.Open(dataFile, FileMode.Open, FileAccess.Read), index)
    End Function

    Private Function Ids() As String()
        Dim doc As New XmlDocument
        doc.Load(dataFile)
        ' Gives the root's cds attribute first, then each Cd id in document order. For four CDs
        ' written in order this is 4, 0, 1, 2, 3.
        Return {doc.DocumentElement.GetAttribute("cds")}.Concat(doc.SelectNodes("//Cd/@id").Cast(Of XmlNode).Select(Function(id) id.Value)).ToArray
    End Function

    Private Shared Function Describe(ByVal audioCd As AudioCD) As String
        ' Joins every stored field, with the member and song lists comma-joined, so two CDs give
        ' the same string only if all fields match. A CD with nothing set reads ||0|0|African|||.
        Return String.Join("|", audioCd.ArtistName, audioCd.AlbumName, audioCd.AlbumYear, audioCd.LengthOfAlbum, audioCd.Genre, audioCd.Comment,
                           String.Join(",", audioCd.BandMembers.ToArray), String.Join(",", audioCd.Songs.ToArray))
    End Function

    Private Shared Function Fields(ByVal form As frmAddEditCd) As String()
        ' Reads the form's boxes in the same order as Describe, so the expected arrays look alike.
        ' The genre slot holds the combo's shown text.
        Return {form.txtArtistName.Text, form.txtAlbumName.Text, form.txtAlbumYear.Text, form.txtLengthOfDisc.Text, form.cboGenre.Text, form.txtComment.Text,
                String.Join(",", form.lbBandMembers.Items.Cast(Of String)), String.Join(",", form.lbSongs.Items.Cast(Of String))}
    End Function

    Private Shared Function Marks(ByVal form As frmAddEditCd) As String()
        ' The error provider is a private field reached by reflection under the exact name
        ' errorProvider1, so renaming that field on the form breaks these tests. Empty text means
        ' a box has no error.
        Dim provider = CType(GetType(frmAddEditCd).GetField("errorProvider1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), ErrorProvider)
        Return {form.txtArtistName, form.txtAlbumName, form.txtAlbumYear, form.txtLengthOfDisc}.Select(Function(box) provider.GetError(box)).ToArray
    End Function

    Private Shared Sub Fill(ByVal form As frmAddEditCd, ByVal artist As String, ByVal album As String, ByVal year As String, ByVal length As String)
        form.txtArtistName.Text = artist
        form.txtAlbumName.Text = album
        form.txtAlbumYear.Text = year
        form.txtLengthOfDisc.Text = length
    End Sub

    <Fact>
    Sub StartShowsTheSplashCreatesTheDataFileAndListsSavedCds()
        ' Runs the framework's two protected start-up steps by reflection, then checks which
        ' splash and main form they chose.
        Dim app As New CompactDiscCollection.My.MyApplication
        For Each stage In {"OnCreateSplashScreen", "OnCreateMainForm"}
            app.GetType.GetMethod(stage, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Next
        Assert.IsType(Of SplashScreen1)(app.SplashScreen)
        Assert.IsType(Of frmAddEditCd)(app.GetType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))

        ' With the flag False, the first form shows the splash itself. The loop below waits up to
        ' ten seconds for the splash to close on its own.
        shownSplash = False
        Dim first = Shown(Of frmAddEditCd)()
        Dim splash = Application.OpenForms.OfType(Of SplashScreen1).Single
        Assert.Equal("Compact Disc Collection", splash.ApplicationTitle.Text)
        Dim waited = Stopwatch.StartNew
        ' DoEvents keeps this thread's message loop turning, so whatever closes the splash can run
        ' while the test waits.
        While Not splash.IsDisposed AndAlso waited.ElapsedMilliseconds < 10000
            Application.DoEvents()
        End While
        Assert.True(splash.IsDisposed)
        ' A first start with no data file leaves a file with a count of 0 and no CDs, and an empty
        ' list.
        Assert.Equal({"0"}, Ids())
        Assert.Empty(first.lbCdList.Items)
        first.Close()

        ' Written after the first form closed, so the next form has to read the file again. That
        ' form comes up with no splash.
        WriteFile(Cd("Miles Davis", "Kind of Blue", 1959), Cd("The Band", "Big Pink", 1968))
        Dim later = Shown(Of frmAddEditCd)()
        Assert.Empty(Application.OpenForms.OfType(Of SplashScreen1))
        ' Each list row is artist and album joined by two spaces, in file order.
        Assert.Equal({"Miles Davis  Kind of Blue", "The Band  Big Pink"}, later.lbCdList.Items.Cast(Of String))
    End Sub

    <Fact>
    Sub MembersAndSongsAreAddedUpToTheirLimitsAndCleared()
        WriteFile()
        Dim form = Shown(Of frmAddEditCd)()
        ' Add with empty text boxes adds nothing and leaves the clear buttons disabled.
        form.cmdAddBandMembers.PerformClick()
        form.cmdAddSong.PerformClick()
        Assert.Empty(form.lbBandMembers.Items)
        Assert.Empty(form.lbSongs.Items)
        Assert.False(form.btnClearMembers1.Enabled)

        ' Fills members to 30 and songs to 100; each add empties its text box.
        For i = 1 To 30
            form.txtBandMembers.Text = "member " & i
            form.cmdAddBandMembers.PerformClick()
        Next
        For i = 1 To 100
            form.txtSongs.Text = "song " & i
            form.cmdAddSong.PerformClick()
        Next
        Assert.Equal("", form.txtBandMembers.Text)
        Assert.True(form.btnClearMembers1.Enabled And form.btnClearSongs.Enabled)
        form.txtBandMembers.Text = "one too many"
        form.txtSongs.Text = "one too many"
        ' Each add past a limit shows one message, and closing it is enough. Both lists stay at
        ' their limits in the list boxes and in audioCd1 alike.
        Dim answered = AnswerDialogs(Sub(box) box.Close(), Sub()
                                                               form.cmdAddBandMembers.PerformClick()
                                                               form.cmdAddSong.PerformClick()
                                                           End Sub)
        Assert.Equal(2, answered.Count)
        Assert.Equal({30, 30}, {form.lbBandMembers.Items.Count, form.audioCd1.BandMembers.Count})
        Assert.Equal({100, 100}, {form.lbSongs.Items.Count, form.audioCd1.Songs.Count})

        ' Clearing members leaves songs alone. A later add starts the member list again from one
        ' entry.
        form.btnClearMembers1.PerformClick()
        Assert.Equal({0, 0}, {form.lbBandMembers.Items.Count, form.audioCd1.BandMembers.Count})
        Assert.Equal(100, form.lbSongs.Items.Count)
        form.btnClearSongs.PerformClick()
        Assert.Equal({0, 0}, {form.lbSongs.Items.Count, form.audioCd1.Songs.Count})
        form.txtBandMembers.Text = "after clearing"
        form.cmdAddBandMembers.PerformClick()
        Assert.Equal({"after clearing"}, form.audioCd1.BandMembers.Cast(Of String))

        Fill(form, "a", "b", "1", "2")
        form.txtComment.Text = "c"
        form.cboGenre.SelectedIndex = 5
        ' Clear all empties every box and both lists, and the genre shows African whatever was
        ' picked before.
        form.btnClearAll.PerformClick()
        Assert.Equal({"", "", "", "", "African", "", "", ""}, Fields(form))
        Assert.Empty(form.audioCd1.BandMembers)
    End Sub

    <Fact>
    Sub SaveAddsANewCdAndRefusesBadFieldsAndAlbumsAlreadySaved()
        WriteFile(Cd("Miles Davis", "Kind of Blue", 1959))
        Dim form = Shown(Of frmAddEditCd)()

        ' Bad fields are marked separately: a blank artist and a non-numeric year and length get
        ' error text, while the filled album does not.
        Fill(form, "", "Big Pink", "19x8", "long")
        form.cmdSave.PerformClick()
        Assert.Equal({True, False, True, True}, Marks(form).Select(Function(mark) mark <> ""))
        ' Marks are worked out again on each save: fixed fields lose theirs and the now-blank
        ' album gains one.
        Fill(form, "Nobody", "", "1968", "42.5")
        form.cmdSave.PerformClick()
        Assert.Equal({False, True, False, False}, Marks(form).Select(Function(mark) mark <> ""))
        ' Same artist and album as a saved CD, with every field valid. One message refuses it, and
        ' neither the file nor the list changes.
        Fill(form, "Miles Davis", "Kind of Blue", "2001", "50")
        Dim answered = AnswerDialogs(Sub(box) box.Close(), Sub() form.cmdSave.PerformClick())
        Assert.Single(answered)
        Assert.Single(ReadFile)
        Assert.Single(form.lbCdList.Items)

        Fill(form, "The Band", "Big Pink", "1968", "42.5")
        form.txtComment.Text = "debut"
        form.cboGenre.SelectedIndex = 10
        form.txtBandMembers.Text = "Levon"
        form.cmdAddBandMembers.PerformClick()
        form.txtSongs.Text = "The Weight"
        form.cmdAddSong.PerformClick()
        Dim entered = form.audioCd1
        ' A valid new CD saves without any dialog. It is appended as the second CD, with index 10
        ' read back as Jazz.
        answered = AnswerDialogs(Sub(box) box.Close(), Sub() form.cmdSave.PerformClick())
        Assert.Empty(answered)
        Assert.Equal("The Band|Big Pink|1968|42.5|Jazz|debut|Levon|The Weight", Describe(ReadFile()(1)))
        ' The count goes to 2 and the ids stay 0 and 1 in order.
        Assert.Equal({"2", "0", "1"}, Ids())
        Assert.Equal("The Band  Big Pink", form.lbCdList.Items(1))
        Assert.All(Marks(form), Sub(mark) Assert.Equal("", mark))
        ' After saving, the form is cleared and audioCd1 is a new object, so later edits cannot
        ' reach the CD just saved.
        Assert.Equal({"", "", "", "", "African", "", "", ""}, Fields(form))
        Assert.NotSame(entered, form.audioCd1)
        Assert.Empty(form.audioCd1.BandMembers)
    End Sub

    <Fact>
    Sub PickingACdFillsTheFormFromTheFile()
        Dim miles = Cd("Miles Davis", "Kind of Blue", 1959, {"Miles", "Coltrane"}, {"So What", "Blue in Green"})
        miles.Genre = AudioCD.enumGenre.Jazz
        WriteFile(miles, Cd("The Band", "Big Pink", 1968))
        Dim form = Shown(Of frmAddEditCd)()
        ' Delete stays disabled until a CD is picked.
        Assert.False(form.btnDelete.Enabled)
        form.lbCdList.SelectedIndex = 0
        ' The picked CD's fields come from the file, lists and genre included. The second CD shows
        ' the default genre African and empty lists.
        Assert.Equal({"Miles Davis", "Kind of Blue", "1959", "40.5", "Jazz", "on Kind of Blue", "Miles,Coltrane", "So What,Blue in Green"}, Fields(form))
        Assert.True(form.btnDelete.Enabled)
        form.lbCdList.SelectedIndex = 1
        Assert.Equal({"The Band", "Big Pink", "1968", "40.5", "African", "on Big Pink", "", ""}, Fields(form))
    End Sub

    <Fact>
    Sub DeleteRemovesThePickedCdAndRenumbersTheFile()
        WriteFile(Cd("A", "First", 1), Cd("B", "Second", 2), Cd("C", "Third", 3))
        Dim form = Shown(Of frmAddEditCd)()
        form.lbCdList.SelectedIndex = 1
        ' Deleting the middle CD removes it from the file, renumbers the rest from 0, lowers the
        ' count, then selects the first row and fills the form from it.
        form.btnDelete.PerformClick()
        Assert.Equal({"First", "Third"}, ReadFile.Select(Function(audioCd) audioCd.AlbumName))
        Assert.Equal({"2", "0", "1"}, Ids())
        Assert.Equal({"A  First", "C  Third"}, form.lbCdList.Items.Cast(Of String))
        Assert.Equal(0, form.lbCdList.SelectedIndex)
        Assert.Equal("First", form.txtAlbumName.Text)
        ' Deleting with row 0 selected removes First. The last CD left is not selected, the form
        ' is empty and Delete is disabled again.
        form.btnDelete.PerformClick()
        Assert.Equal({"1", "0"}, Ids())
        Assert.Equal({"C  Third"}, form.lbCdList.Items.Cast(Of String))
        Assert.Equal(-1, form.lbCdList.SelectedIndex)
        Assert.Equal("", form.txtAlbumName.Text)
        Assert.False(form.btnDelete.Enabled)
    End Sub

    <Fact>
    Sub CdListShowsARowPerCdWithMembersAndSongsInDropDowns()
        WriteFile(Cd("Miles Davis", "Kind of Blue", 1959, {"Miles", "Coltrane"}, {"So What"}), Cd("The Band", "Big Pink", 1968))
        Dim form = Shown(Of frmAddEditCd)()
        ' The CD list opens once; a second click gives back the same window, and closing it clears
        ' the shared slot.
        form.CDListToolStripMenuItem.PerformClick()
        Dim list = cApplicationForms.frmCdList1
        Assert.True(list.Visible)
        Dim rows = list.dvgCdList.Rows.Cast(Of DataGridViewRow).Where(Function(row) Not row.IsNewRow).ToList
        Assert.Equal(2, rows.Count)
        ' Columns 0, 1, 2, 6 and 7 hold artist, album, length, year and comment. Columns 3 and 5
        ' are drop-downs of members and songs, empty when a CD has none.
        Assert.Equal({"Miles Davis", "Kind of Blue", "40.5", "1959", "on Kind of Blue"}, {0, 1, 2, 6, 7}.Select(Function(i) CStr(rows(0).Cells(i).Value)))
        Assert.Equal({"Miles", "Coltrane"}, CType(rows(0).Cells(3), DataGridViewComboBoxCell).Items.Cast(Of String))
        Assert.Equal({"So What"}, CType(rows(0).Cells(5), DataGridViewComboBoxCell).Items.Cast(Of String))
        Assert.Empty(CType(rows(1).Cells(3), DataGridViewComboBoxCell).Items)
        form.CDListToolStripMenuItem.PerformClick()
        Assert.Same(list, cApplicationForms.frmCdList1)
        list.Close()
        Assert.Null(cApplicationForms.frmCdList1)
    End Sub

    <Fact>
    Sub ExportToWordWritesAParagraphPerCd()
        WriteFile(Cd("Miles Davis", "Kind of Blue", 1959, {"Miles"}, {"So What", "Freddie Freeloader"}), Cd("The Band", "Big Pink", 1968))
        Dim list = Shown(Of frmCdList)()
        ' Setting a paragraph's text writes that text to standard output, so swapping Console.Out
        ' captures the export. Finally puts the console back even if the click throws.
        Dim output As New StringWriter
        Dim original = Console.Out
        Console.SetOut(output)
        Try
            list.ExportToWordToolStripMenuItem.PerformClick()
        Finally
            Console.SetOut(original)
        End Try
        Dim nl = Environment.NewLine
        ' Each CD gets a numbered header, one line per field, one line per member and per song,
        ' then an empty line. Empty member or song lists write no line, and genre is written as
        ' its number.
        Assert.Equal("Cd # 1" & nl & "Artist Name: Miles Davis" & nl & "Album Name: Kind of Blue" & nl & "LengthOfAlbum: 40.5" & nl &
                     "BandMembers: Miles" & nl & "Genre: 0" & nl & "Songs: So What" & nl & "Songs: Freddie Freeloader" & nl &
                     "AlbumYear: 1959" & nl & "Comment: on Kind of Blue" & nl & nl &
                     "Cd # 2" & nl & "Artist Name: The Band" & nl & "Album Name: Big Pink" & nl & "LengthOfAlbum: 40.5" & nl &
                     "Genre: 0" & nl & "AlbumYear: 1968" & nl & "Comment: on Big Pink" & nl & nl, output.ToString)

        ' A file cut short: the message is answered and the CD read before the break is exported.
        Dim text = File.ReadAllText(dataFile)
        ' Cuts the file just before the last AlbumName tag, which belongs to the second CD, so the
        ' XML breaks partway through that CD.
        File.WriteAllText(dataFile, text.Substring(0, text.LastIndexOf("<AlbumName>")))
        output = New StringWriter
        Console.SetOut(output)
        Try
            ' Reading the broken file shows one message, and the first CD, read before the break,
            ' is still exported.
            Assert.Single(AnswerDialogs(Sub(box) box.Close(), Sub() list.ExportToWordToolStripMenuItem.PerformClick()))
        Finally
            Console.SetOut(original)
        End Try
        Assert.StartsWith("Cd # 1" & nl & "Artist Name: Miles Davis", output.ToString)
        Assert.DoesNotContain("Cd # 2", output.ToString)
    End Sub

    <Fact>
    Sub ProgramInfoShowsTheAboutBoxAndOpensItAgainAfterItCloses()
        WriteFile()
        Dim list = Shown(Of frmCdList)()
        ' Program info shows one About box at a time. A second click gives back the same box, OK
        ' disposes it and clears the slot, and the next click makes a new one.
        list.ProgramInfoToolStripMenuItem.PerformClick()
        Dim about = cApplicationForms.frmAboutInfo
        Assert.True(about.Visible)
        Assert.Equal({"Compact Disc Collection", "Version 1.0.0.0", "Copyright 2026"}, {about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text})
        Assert.NotEqual("", about.TextBoxDescription.Text)
        list.ProgramInfoToolStripMenuItem.PerformClick()
        Assert.Same(about, cApplicationForms.frmAboutInfo)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
        Assert.Null(cApplicationForms.frmAboutInfo)
        list.ProgramInfoToolStripMenuItem.PerformClick()
        Assert.NotSame(about, cApplicationForms.frmAboutInfo)
        Assert.True(cApplicationForms.frmAboutInfo.Visible)
    End Sub

    <Fact>
    Sub SorterOrdersByEachPropertyAndCdsCompareByArtist()
        ' The three CDs differ in every property, so each sort order shows up. By length, 41, 43,
        ' 45 gives A, Z, M.
        Dim a = Cd("Zappa", "Apostrophe", 1974, songs:={"1", "2", "3"})
        Dim b = Cd("Abba", "Voulez-Vous", 1979)
        Dim c = Cd("Miles Davis", "Kind of Blue", 1959, songs:={"1"})
        a.Genre = AudioCD.enumGenre.RockAndPop : b.Genre = AudioCD.enumGenre.African : c.Genre = AudioCD.enumGenre.Jazz
        a.LengthOfAlbum = 43 : b.LengthOfAlbum = 41 : c.LengthOfAlbum = 45
        a.Comment = "b" : b.Comment = "c" : c.Comment = "a"
        Dim sorted = Function(sorter As IComparer) As String()
                         Dim cds As New ArrayList From {a, b, c}
                         cds.Sort(sorter)
                         Return cds.Cast(Of AudioCD).Select(Function(audioCd) audioCd.ArtistName.Substring(0, 1)).ToArray
                     End Function
        ' With no argument the sorter gives the same order as by album name here: Apostrophe, Kind
        ' of Blue, Voulez-Vous.
        Assert.Equal({"Z", "M", "A"}, sorted(New AudioCD.AudioCDSorter))
        Assert.Equal({"Z", "M", "A"}, sorted(New AudioCD.AudioCDSorter(AudioCD.AudioCDSorter.CompareBy.AlbumName)))
        ' By year, 1959, 1974, 1979 gives M, Z, A. By comment, a, b, c gives the same order.
        Assert.Equal({"M", "Z", "A"}, sorted(New AudioCD.AudioCDSorter(AudioCD.AudioCDSorter.CompareBy.AlbumYear)))
        Assert.Equal({"M", "Z", "A"}, sorted(New AudioCD.AudioCDSorter(AudioCD.AudioCDSorter.CompareBy.Comment)))
        Assert.Equal({"A", "M", "Z"}, sorted(New AudioCD.AudioCDSorter(AudioCD.AudioCDSorter.CompareBy.Genre)))
        Assert.Equal({"A", "Z", "M"}, sorted(New AudioCD.AudioCDSorter(AudioCD.AudioCDSorter.CompareBy.LengthOfAlbum)))
        Assert.Equal({"A", "M", "Z"}, sorted(New AudioCD.AudioCDSorter(AudioCD.AudioCDSorter.CompareBy.NumberOfSongs)))
        ' A CompareBy value outside the enum compares any two CDs as equal.
        Assert.Equal(0, New AudioCD.AudioCDSorter(CType(99, AudioCD.AudioCDSorter.CompareBy)).Compare(a, b))
        Dim byArtist As New List(Of AudioCD) From {a, b, c}
        ' List.Sort with no comparer uses AudioCD's own comparison, which orders by artist name.
        byArtist.Sort()
        Assert.Equal({b, c, a}, byArtist)

        b.Songs = New ArrayList From {"1", "2"}
        b.BandMembers = New ArrayList From {"Agnetha"}
        ' With two songs, A now sorts between M's one and Z's three.
        Assert.Equal({"M", "A", "Z"}, sorted(New AudioCD.AudioCDSorter(AudioCD.AudioCDSorter.CompareBy.NumberOfSongs)))
        Assert.Equal({"Agnetha"}, b.BandMembers.Cast(Of String))
    End Sub

    <Fact>
    Sub RetrieveTableHasARowPerCd()
        WriteFile(Cd("Miles Davis", "Kind of Blue", 1959, {"Miles", "Coltrane"}, {"So What"}), Cd("The Band", "Big Pink", 1968), Cd("Abba", "Arrival", 1976))
        ' The table has eight columns and one row per CD in file order. Year is stored as text,
        ' and the member and song cells hold ArrayLists, empty when a CD has none.
        Dim table = retrieveTable(dataFile, New Microsoft.Office.Tools.Excel.Controls.DataGridView)
        Assert.Equal(8, table.Columns.Count)
        Assert.Equal({"Kind of Blue", "Big Pink", "Arrival"}, table.Rows.Cast(Of DataRow).Select(Function(row) CStr(row("Album Name"))))
        Assert.Equal({"1959", "1968", "1976"}, table.Rows.Cast(Of DataRow).Select(Function(row) CStr(row("Album Year"))))
        Assert.Equal("Miles Davis", table.Rows(0)("Artist Name"))
        Assert.Equal({"Miles", "Coltrane"}, CType(table.Rows(0)("BandMembers"), ArrayList).Cast(Of String))
        Assert.Equal({"So What"}, CType(table.Rows(0)("Songs"), ArrayList).Cast(Of String))
        Assert.Empty(CType(table.Rows(1)("BandMembers"), ArrayList))
    End Sub

    <Fact>
    Sub ExitItemsCloseAndTheCdListBringsUpTheAddEditWindow()
        WriteFile(Cd("Miles Davis", "Kind of Blue", 1959))
        Dim list = Shown(Of frmCdList)()
        list.AddEditCdListToolStripMenuItem.PerformClick()
        Dim edit = cApplicationForms.frmEditCd
        Assert.True(edit.Visible)
        ' A grid cell click opens the edit window only when none is open; here it gives back the
        ' same one.
        Raise(list.dvgCdList, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Same(edit, cApplicationForms.frmEditCd)

        edit.ProgramInfoToolStripMenuItem.PerformClick()
        Assert.True(cApplicationForms.frmAboutInfo.Visible)
        ' The Exit menu item and cmdExit both close and dispose the window. The Exit item also
        ' leaves the slot Nothing, so the next grid click makes a new window.
        edit.ExitToolStripMenuItem.PerformClick()
        Assert.True(edit.IsDisposed)
        Assert.Null(cApplicationForms.frmEditCd)
        Raise(list.dvgCdList, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0))
        Dim reopened = cApplicationForms.frmEditCd
        Assert.NotSame(edit, reopened)
        reopened.cmdExit.PerformClick()
        Assert.True(reopened.IsDisposed)
        list.ExitToolStripMenuItem.PerformClick()
        Assert.True(list.IsDisposed)
    End Sub

    <Fact>
    Sub DataFileKeepsCdsWithAndWithoutMembersAndSongs()
        Dim cds = {Cd("A", "Both", 1, {"m1", "m2"}, {"s1", "s2"}), Cd("B", "None", 2), Cd("C", "Members", 3, members:={"m"}), Cd("D", "Songs", 4, songs:={"s"})}
        cds(3).Genre = AudioCD.enumGenre.World
        WriteFile(cds)
        ' Four CDs give a count of 4 and ids 0 to 3. Each one reads back field for field, whether
        ' the file is read whole or one CD at a time.
        Assert.Equal({"4", "0", "1", "2", "3"}, Ids())
        Assert.Equal(cds.Select(AddressOf Describe), ReadFile.Select(AddressOf Describe))
        Assert.Equal(cds.Select(AddressOf Describe), Enumerable.Range(0, 4).Select(Function(i) Describe(ReadCd(i))))
        ' An index past the last CD reads back a CD with every field empty or zero rather than
        ' failing.
        Assert.Equal("||0|0|African|||", Describe(ReadCd(4)))

        Dim before = File.ReadAllText(dataFile)
        ' Delete matches artist and album together. The same artist with another album leaves the
        ' file unchanged, byte for byte, and the year is not compared.
        deleteAudioCd(dataFile, Cd("A", "Nowhere", 0))
        Assert.Equal(before, File.ReadAllText(dataFile))
        deleteAudioCd(dataFile, Cd("B", "None", 0))
        ' Removing the second CD renumbers the ids from 0 to 2 and sets the count to 3.
        Assert.Equal({"3", "0", "1", "2"}, Ids())
        Assert.Equal({"Both", "Members", "Songs"}, ReadFile.Select(Function(audioCd) audioCd.AlbumName))
        Assert.Equal("Songs", ReadCd(2).AlbumName)
    End Sub

    <Fact>
    Sub DeleteMatchesNamesWithQuotesAsText()
        WriteFile(Cd("Guns N' Roses", "Use ""Your"" Illusion", 1), Cd("x' or '1'='1", "y", 2), Cd("Bowie", """Heroes""", 3))
        ' Apostrophes and double quotes in names are matched as plain text. An artist written like
        ' an always-true condition removes only the CD with exactly that name.
        deleteAudioCd(dataFile, Cd("x' or '1'='1", "y", 0))
        deleteAudioCd(dataFile, Cd("Guns N' Roses", "Use ""Your"" Illusion", 0))
        Assert.Equal({"""Heroes"""}, ReadFile.Select(Function(audioCd) audioCd.AlbumName))
    End Sub

    <Fact>
    Sub UniqueAlbumsAreCheckedByExactArtistAndAlbumName()
        WriteFile(Cd("Miles Davis", "Kind of Blue", 1959), Cd("Anyone", "Else", 1))
        Using form As New frmAddEditCd
            ' Uniqueness needs an exact, case-sensitive match of artist and album together. A
            ' different artist, a different case or a different album all count as unique.
            Assert.False(form.isCdUnique(dataFile, Cd("Miles Davis", "Kind of Blue", 1)))
            Assert.True(form.isCdUnique(dataFile, Cd("Anyone", "Kind of Blue", 1)))
            Assert.True(form.isCdUnique(dataFile, Cd("Miles Davis", "kind of blue", 1)))
            Assert.True(form.isCdUnique(dataFile, Cd("Miles Davis", "Sketches of Spain", 1)))
        End Using
    End Sub

    <Fact>
    Sub SavingToAFileWithoutACountChangesNothing()
        ' A root with no cds attribute: saving shows one message and leaves the file exactly as it
        ' was.
        File.WriteAllText(dataFile, "<AudioCdList />")
        Dim answered = AnswerDialogs(Sub(box) box.Close(), Sub() saveDataToDisc(Cd("A", "B", 1), dataFile))
        Assert.Single(answered)
        Assert.Equal("<AudioCdList />", File.ReadAllText(dataFile))
    End Sub
End Class
