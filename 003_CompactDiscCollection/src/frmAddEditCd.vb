Option Explicit On
Imports CompactDiscCollection.modGlobal
Imports CompactDiscCollection.modData
Imports System.IO
Imports System.Xml

'Purpose: Main form that adds and edits music

''' <summary>
''' This form lists saved CDs on the left and shows the selected one's details in the fields for
''' editing or deletion.
''' </summary>
Public Class frmAddEditCd


    ''' <summary>
    ''' Songs and band members entered on the form are collected in this object.
    ''' </summary>
    Public audioCd1 As New AudioCD
    Private errorProvider1 As New ErrorProvider

    ''' <summary>
    ''' artistList, albumList and lbCdList items are kept in the same order, so one index addresses
    ''' the same album in all three. Any add or remove must touch all three together.
    ''' </summary>
    Dim artistList As New ArrayList
    Dim albumList As New ArrayList
    Dim splashScreen As SplashScreen1

    Public Sub New()
        InitializeComponent()
        AddHandler cmdSave.Click, AddressOf cmdSave_Click
    End Sub

    '==========================================================
    '   Method Name: frmAddEditCD_Load
    '   Purpose: Launch the splashscreen and setup the starting application values
    '   Parameters:
    '           sender - sent by caller
    '           e - object type eventArgss
    '   Returns: nothing
    '==========================================================
    Private Sub frmAddEditCd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The shared flag makes the splash show once per run, even if this form is created again.
        If Not shownSplash Then
            splashScreen = New SplashScreen1
            splashScreen.Show()
            ' This overrides the designer's 8000 ms interval.
            timerSplash.Interval = 4000
            timerSplash.Start()
            shownSplash = True
            'sets the starting form to this form so when the splash screen
            'shuts down we can give control back to the startup form

            setStartupForm(Me)
        End If
     
        ' These controls stay disabled until a record is loaded or an item is added.
        Me.btnDelete.Enabled = False
        Me.btnClearMembers1.Enabled = False
        Me.btnClearSongs.Enabled = False
        Me.AddEditCdListToolStripMenuItem.Enabled = False

        Dim genres() As String
        genres = [Enum].GetNames(GetType(enumGenre))

        'Adds genre enum to combobox dropdown list
        For Each item As String In genres
            Me.cboGenre.Items.Add(item)
        Next item
        'set combo box to default value
        Me.cboGenre.SelectedIndex = 0

        ' This blocks the UI thread for 4 seconds. The splash timer's tick is handled only after
        ' Load returns.
        System.Threading.Thread.Sleep(4000)

        'load application at startup or create xml data file in application directory
        Try
            ' On first run an empty data file is created and the list stays empty.
            If Not File.Exists(FILE_NAME) Then
                createXmlFile(FILE_NAME)
            Else
                'puts list of albums in listbox if file exists
                Me.loadListbox()
            End If
        Catch ex As XmlException
            MessageBox.Show("Could not find application xml data" + ex.Message)
        Catch ex As IOException
            MessageBox.Show(ex.Message)
        Catch ex As Exception

            MessageBox.Show(ex.Message)
        End Try

    End Sub
    '==========================================================
    '   Method Name: cmdAddBandMembers_Click
    '   Purpose: Add new band member to listbox
    '   Parameters:
    '           sender - sent by caller
    '           e - object type eventArgss
    '   Returns: nothing
    '==========================================================
    Private Sub cmdAddBandMembers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddBandMembers.Click
        ' The test is for exactly 30. It relies on this handler being the only place members are
        ' added, so the count never passes 30.
        If audioCd1.BandMembers.Count <> 30 Then
            If txtBandMembers.Text <> "" Then

                'adds item to listbox
                audioCd1.BandMembers.Add(txtBandMembers.Text)
                ' The member is added to both audioCd1 and the list box, keeping the two in the
                ' same order.
                lbBandMembers.Items.Add(txtBandMembers.Text)
                txtBandMembers.Text = ""
                btnClearMembers1.Enabled = True
            End If

        Else
            MessageBox.Show("Band Members cannot exceed 30 members")

        End If

    End Sub

    '==========================================================
    '   Method Name: cmdAddSong_Click
    '   Purpose: Adds song to listbox
    '   Parameters:
    '           sender - sent by caller
    '           e - object type eventArgss
    '   Returns: nothing
    '==========================================================
    Private Sub cmdAddSong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddSong.Click
        ' The same exact-count rule applies here, with a limit of 100 songs.
        If audioCd1.Songs.Count <> 100 Then
            If txtSongs.Text <> "" Then

                'adds item to listbox and the audioCD song list
                audioCd1.Songs.Add(txtSongs.Text)
                lbSongs.Items.Add(txtSongs.Text)
                txtSongs.Text = ""
                btnClearSongs.Enabled = True
            End If
        Else
            MessageBox.Show("Song list cannot exceed 100 songs")
        End If
    End Sub

    '==========================================================
    '   Method Name: cmdSave_Click
    '   Purpose: Saves the CD on the form to the xml data file and adds it to the list
    '   Parameters:
    '           sender - sent by caller
    '           e - object type eventArgss
    '   Returns: nothing
    '==========================================================
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim albumYear As Integer
        Dim lengthOfAlbum As Single
        Dim blnValid As Boolean = True

        'mark each field that can't be saved
        errorProvider1.Clear()
        If txtArtistName.Text = "" Then
            errorProvider1.SetError(txtArtistName, "Enter the artist's name")
            blnValid = False
        End If
        If txtAlbumName.Text = "" Then
            errorProvider1.SetError(txtAlbumName, "Enter the album's name")
            blnValid = False
        End If
        If Not Integer.TryParse(txtAlbumYear.Text, albumYear) Then
            errorProvider1.SetError(txtAlbumYear, "Enter the year as a whole number")
            blnValid = False
        End If
        If Not Single.TryParse(txtLengthOfDisc.Text, lengthOfAlbum) Then
            errorProvider1.SetError(txtLengthOfDisc, "Enter the length in minutes")
            blnValid = False
        End If
        If Not blnValid Then
            Exit Sub
        End If

        'audioCd1 already holds the members and songs added
        audioCd1.ArtistName = txtArtistName.Text
        audioCd1.AlbumName = txtAlbumName.Text
        audioCd1.AlbumYear = albumYear
        audioCd1.LengthOfAlbum = lengthOfAlbum
        audioCd1.Genre = cboGenre.SelectedIndex
        audioCd1.Comment = txtComment.Text

        If Not isCdUnique(FILE_NAME, audioCd1) Then
            MessageBox.Show("This album is already in the CD list")
            Exit Sub
        End If

        saveDataToDisc(audioCd1, FILE_NAME)
        'the new CD is added to all three lists at the same index
        Me.lbCdList.Items.Add(audioCd1.ArtistName + "  " + audioCd1.AlbumName)
        artistList.Add(audioCd1.ArtistName)
        albumList.Add(audioCd1.AlbumName)

        'clear the form and start the next CD
        btnClearAll_Click(sender, e)
        audioCd1 = New AudioCD
    End Sub

    Private Sub btnClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAll.Click
        'clears all fields on form
        txtAlbumName.Text = ""
        txtAlbumYear.Text = ""
        txtArtistName.Text = ""
        txtBandMembers.Text = ""
        txtComment.Text = ""
        txtLengthOfDisc.Text = ""
        txtSongs.Text = ""
        cboGenre.SelectedIndex = 0
        lbSongs.Items.Clear()
        lbBandMembers.Items.Clear()
        audioCd1.Songs.Clear()
        audioCd1.BandMembers.Clear()

    End Sub
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        'close form
        Me.Close()
    End Sub

    Public Sub loadListbox()
        'load listbox with list of xml data
        'Delcare variables
        Dim myArrayList As New ArrayList
        ' FileMode.Open throws if the file is absent. Load checks that the file exists before
        ' calling this method.
        Dim fileStr As New FileStream(FILE_NAME, FileMode.Open, FileAccess.ReadWrite)

        'Open file to retrieve data

        myArrayList = retrieveAllCdsFromFile(fileStr)
        fileStr.Close()

        'See if there is anything to load
        If (myArrayList Is Nothing) Then

        Else

            'loads the listbox with items and fills the artist name and
            'album name arraylists

            Dim k As Integer
            For k = 0 To myArrayList.Count - 1

                ' The display text is the artist and album joined by two spaces.
                Me.lbCdList.Items.Add(CType(myArrayList.Item(k), AudioCD).ArtistName + "  " + CType(myArrayList.Item(k), AudioCD).AlbumName)
                artistList.Add(CType(myArrayList.Item(k), AudioCD).ArtistName)
                albumList.Add(CType(myArrayList.Item(k), AudioCD).AlbumName)
            Next
        End If


    End Sub

    '==========================================================
    '   Method Name: lbCdlist_selectedIndexChanged
    '   Purpose: This event handler will load the selected album from the list box
    '           onto the form for selection
    '   Parameters:
    '               sender - called from
    '               e - object type eventArgs
    '   Returns: nothing
    '==========================================================
    Private Sub lbCdList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbCdList.SelectedIndexChanged

        'declare variables
        Dim selectedCd As New AudioCD

        'Open file to retrieve data
        Dim fileStr As New FileStream(FILE_NAME, FileMode.Open, FileAccess.ReadWrite)
        Dim i As Integer

        If (lbCdList.SelectedIndex >= 0) Then

            Try

                ' The list box index is passed as the record's position in the file. This only
                ' works while lbCdList holds the records in file order, as loadListbox fills it.
                selectedCd = retrieveCd(fileStr, Me.lbCdList.SelectedIndex)

                'change text box values
                Me.lbSongs.Items.Clear()
                Me.lbBandMembers.Items.Clear()

                Me.txtAlbumName.Text = selectedCd.AlbumName
                Me.txtAlbumYear.Text = CType(selectedCd.AlbumYear, Single)
                Me.txtArtistName.Text = selectedCd.ArtistName
                Me.txtComment.Text = selectedCd.Comment
                Me.txtLengthOfDisc.Text = selectedCd.LengthOfAlbum
                ' The combo items come from Enum.GetNames, which lists names in order of their
                ' values. The genre's numeric value can serve as the index only while the enum
                ' values run 0, 1, 2 without gaps.
                Me.cboGenre.SelectedIndex = CInt(selectedCd.Genre)
                'put all the band members in the listbox
                i = 0
                If selectedCd.BandMembers.Count() <> 0 Then
                    For i = 0 To selectedCd.BandMembers.Count - 1

                        Me.lbBandMembers.Items.Add((selectedCd.BandMembers.Item(i)))

                    Next
                    btnClearMembers1.Enabled = True
                End If

                If selectedCd.Songs.Count > 0 Then
                    For i = 0 To selectedCd.Songs.Count - 1

                        Me.lbSongs.Items.Add((selectedCd.Songs.Item(i)))

                    Next
                    btnClearSongs.Enabled = True

                End If



            Catch ex As Exception

                MessageBox.Show(ex.ToString)

            Finally
               
                ' Finally closes the stream whether or not retrieveCd throws. The Else branch
                ' closes it when no row is selected.
                fileStr.Close()
                If Not selectedCd Is Nothing Then
                    selectedCd = Nothing
                End If
            End Try


            ' Delete is enabled only once a record has been selected from the list.
            btnDelete.Enabled = True
        Else
            fileStr.Close()
        End If
    End Sub

    Private Sub btnClearMembers1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMembers1.Click
        'clear band members from listbox
        lbBandMembers.Items.Clear()
        audioCd1.BandMembers.Clear()
    End Sub

    Private Sub btnClearSongs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSongs.Click
        'clear song list box
        Me.lbSongs.Items.Clear()
        audioCd1.Songs.Clear()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        'delete AudioCd from xml data file and form listboxes
        Dim aCdToDelete As New AudioCD

        Dim indexOfListboxToRemove As Integer

        ' The selected index picks the artist and album names that deleteAudioCd uses to find the
        ' record in the file.
        indexOfListboxToRemove = Me.lbCdList.SelectedIndex
        'grab album and artist names from the arraylist

        aCdToDelete.ArtistName = CType(artistList(indexOfListboxToRemove), String)
        aCdToDelete.AlbumName = CType(albumList(indexOfListboxToRemove), String)
        deleteAudioCd(FILE_NAME, aCdToDelete)

        'remove from arraylist and then from the listbox and disable
        'the delete button and call the clearsongs button to clear form
        artistList.RemoveAt(indexOfListboxToRemove)
        albumList.RemoveAt(indexOfListboxToRemove)
        btnDelete.Enabled = False
        btnClearAll_Click(sender, e)
        ' Clear All does not change lbCdList's selection, so SelectedIndex still equals
        ' indexOfListboxToRemove here.
        Me.lbCdList.Items.RemoveAt(Me.lbCdList.SelectedIndex)

        'reset the listbox to the previous listbox value
        If indexOfListboxToRemove <> 0 Then
            ' Setting SelectedIndex raises SelectedIndexChanged, which reloads the previous album
            ' onto the form. When the first item was removed, nothing is selected and the form
            ' stays cleared.
            Me.lbCdList.SelectedIndex = indexOfListboxToRemove - 1
        Else
            'do nothing
        End If
    End Sub

    Public Function isCdUnique(ByVal fileName As String, ByVal audioCdToCheck As AudioCD) As Boolean

        'function checks if cd is already in the CD list

        Dim blnUniqueCd As Boolean
        Dim artistName As String = ""
        Dim xrt As New XmlTextReader(File.Open(fileName, FileMode.Open, FileAccess.ReadWrite))
        ' With no resolver, external DTDs or entities named in the file are not fetched.
        xrt.XmlResolver = Nothing

        'variables
        blnUniqueCd = True
        'search for first element
        Try
            xrt.MoveToContent()

            'looking for duplicates
            Do While xrt.Read
                Dim element As String
                ' Stepping into the AudioCdList and Cd elements lets the check below see each Cd's
                ' child element names.
                If xrt.NodeType = XmlNodeType.Element And xrt.Name = "AudioCdList" Then
                    xrt.Read()
                End If

                If xrt.NodeType = XmlNodeType.Element And xrt.Name = "Cd" Then
                    xrt.Read()
                End If
                element = xrt.Name

                ' ArtistName comes before AlbumName in each Cd, so it is known when the album is.
                If xrt.NodeType = XmlNodeType.Element And element = "ArtistName" Then
                    xrt.Read()
                    artistName = xrt.Value
                End If

                If element = "AlbumName" Then
                    xrt.Read()
                    ' String.Equals is an ordinal, case-sensitive match on the album and artist
                    ' names. "Abbey Road" and "abbey road" count as different, and so do two
                    ' artists' albums of the same name.
                    If xrt.Value.Equals(audioCdToCheck.AlbumName) AndAlso artistName.Equals(audioCdToCheck.ArtistName) Then
                        'return false if duplicate is found
                        blnUniqueCd = False
                        ' Returning inside Try still runs Finally, so the reader is closed on this
                        ' path as well.
                        Return blnUniqueCd
                    Else
                        blnUniqueCd = True
                    End If

                End If

            Loop

        Catch ex As Exception

            ' After a read error, the method returns the value it holds at that point. That value
            ' is True, since a match returns early.
            MessageBox.Show(ex.Message)

        Finally
            xrt.Close()

        End Try
        Return blnUniqueCd
    End Function

    '==========================================================
    '   Method Name: ExitToolStripMenuItem_Click
    '   Purpose: This event handler will exit the form
    '   Parameters:
    '               sender - called from
    '               e - object type eventArgs
    '   Returns: nothing
    '==========================================================
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    '==========================================================
    '   Method Name: exportToWordToolStripMenuItem_Click
    '   Purpose: This event handler will export the xml data to a .doc file
    '           format for use within MS Word
    '   Parameters:
    '               sender - called from
    '               e - object type eventArgs
    '   Returns: nothing
    '==========================================================
    Private Sub ExportToWordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportToWordToolStripMenuItem.Click
        'method opens word and transfers data from xml data to an doc file
        exportToWord(FILE_NAME)
    End Sub

    '==========================================================
    '   Method Name: cdListToolStripMenuItem_Click
    '   Purpose: This event handler will launch frm cdlist form
    '   Parameters:
    '               sender - called from
    '               e - object type eventArgs
    '   Returns: nothing
    '==========================================================
    Private Sub CDListToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CDListToolStripMenuItem.Click
        ' One instance is kept in cApplicationForms. A new form is made only when none exists, and
        ' an existing one is brought to the front.
        If cApplicationForms.frmCdList1 Is Nothing Then
            cApplicationForms.frmCdList1 = New frmCdList

        End If

        cApplicationForms.frmCdList1.Show()
        cApplicationForms.frmCdList1.Focus()
    End Sub

    '==========================================================
    '   Method Name: programInfoToolStripMenuItem_Click
    '   Purpose: This event handler will launch about box form
    '   Parameters:
    '               sender - called from
    '               e - object type eventArgs
    '   Returns: nothing
    '==========================================================
    Private Sub ProgramInfoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramInfoToolStripMenuItem.Click

        If cApplicationForms.frmAboutInfo Is Nothing Then
            cApplicationForms.frmAboutInfo = New frmAboutBox

        End If

        cApplicationForms.frmAboutInfo.Show()
        cApplicationForms.frmAboutInfo.Focus()
    End Sub

    '==========================================================
    '   Method Name: timerSplash_Tick
    '   Purpose: This event handler will close the splash screen
    '   Parameters:
    '               sender - called from
    '               e - object type eventArgs
    '   Returns: nothing
    '==========================================================
    Private Sub timerSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerSplash.Tick
        ' Stopping and disposing the timer makes this tick run once. A disposed timer cannot be
        ' restarted, which the shownSplash flag relies on.
        splashScreen.Close()
        timerSplash.Stop()
        timerSplash.Dispose()
    End Sub

End Class
