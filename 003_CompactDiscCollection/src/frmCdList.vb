''' <summary>
''' Lists compact discs in a grid: on load it builds eight fixed columns, then reads the disc file
''' named by FILE_NAME through retrieveAllCdsFromFile and adds one row per AudioCD it returns. Band
''' members and songs go into drop-down cells rather than plain text. The menu items and grid clicks
''' open the add/edit form or the about box kept on cApplicationForms, creating each one only when
''' its reference is Nothing and reusing it after that.
''' </summary>
Public Class frmCdList

    Dim dsCdList As DataSet

    Private Sub frmCdList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Columns must exist first, because populateDataGrid builds each row's cells from the
        ' grid's columns and writes to cells 0 to 7 by index.
        Call setupColumns()
        Call populateDataGrid(FILE_NAME)
        dvgCdList.AutoGenerateColumns = True

    End Sub

    Sub setupColumns()
        'Programmically creates columns on my data grid
        With dvgCdList.Columns
            .Add("colArtistName", "Artist Name")
            .Add("colAlbumName", "Album Name")
            .Add("colLengthOfAlbum", "Length Of Album")
            ' This combo column is added without a name, so its header is set by position; index 3
            ' holds only while the Add calls keep this order.
            .Add(New DataGridViewComboBoxColumn)
            .Item(3).HeaderText = "Band Members"
            .Add("colGenre", "Genre")
            .Add(New DataGridViewComboBoxColumn)
            .Item(5).HeaderText = "Songs"
            .Add("colAlbumYear", "Album Year")
            .Add("colComment", "Comment")
        End With

        'Set the width value for the column collection
        Dim width As Integer = 100
        ' Assumes exactly the eight columns added above; a new column needs its own width line.
        With dvgCdList
            .Columns(0).Width = width
            .Columns(1).Width = width
            .Columns(2).Width = width
            .Columns(3).Width = width
            .Columns(4).Width = width
            .Columns(5).Width = width
            .Columns(6).Width = width
            .Columns(7).Width = width
        End With

    End Sub

    ''' <summary>
    ''' Does nothing if the file is missing. Any error shows a message box and stops the loop, but
    ''' rows added before the error stay in the grid.
    ''' </summary>
    Public Sub populateDataGrid(ByVal fileName As String)

        'Function that populates the data grid
        If IO.File.Exists(fileName) = True Then

            Dim fsAlbum As IO.FileStream = Nothing

            Try
                ' Opened read-only; the Finally block closes it whether or not reading succeeds.
                fsAlbum = New IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read)

                Dim alCds As ArrayList = retrieveAllCdsFromFile(fsAlbum)

                'Create and instance of the audiocd class then populates it with
                ' each object (AudioCD) in my array

                Dim audioCd As New AudioCD

                Dim row As DataGridViewRow
                'iterate through the collection adding the the data grid

                For i As Integer = 0 To alCds.Count - 1
                    row = New DataGridViewRow()
                    ' CreateCells makes one cell of each column's type, which is why cells 3 and 5
                    ' can be taken as combo box cells below.
                    row.CreateCells(dvgCdList)

                    ' The ArrayList item is converted to AudioCD implicitly; an item of another
                    ' type throws and lands in the general Catch.
                    audioCd = alCds(i)

                    row.Cells(0).Value = audioCd.ArtistName
                    row.Cells(1).Value = audioCd.AlbumName
                    row.Cells(2).Value = audioCd.LengthOfAlbum

                    'Use that combobox to  populate the drop down to show band members
                    Dim tempbandMembers As DataGridViewComboBoxCell = row.Cells(3)
                    ' Only the drop-down list is filled and Value is never set, so the cell starts
                    ' blank until a member is picked.
                    For j As Integer = 0 To audioCd.BandMembers.Count - 1
                        tempbandMembers.Items.Add(audioCd.BandMembers(j))
                    Next
                    tempbandMembers = Nothing

                    row.Cells(4).Value = audioCd.Genre

                    'Use that combobox to populate the drop down to the list of songs
                    Dim tempSongs As DataGridViewComboBoxCell = row.Cells(5)
                    For j As Integer = 0 To audioCd.Songs.Count - 1
                        tempSongs.Items.Add(audioCd.Songs(j))
                    Next
                    tempSongs = Nothing

                    ' A year such as "1997" becomes 1997.0; a non-numeric value throws, ending the
                    ' load at this row.
                    row.Cells(6).Value = Convert.ToSingle(audioCd.AlbumYear)
                    row.Cells(7).Value = audioCd.Comment

                    dvgCdList.Rows.Add(row)

                Next

            Catch ioEx As IO.IOException

                ' IOException is caught ahead of the general handler because it is more specific.
                MessageBox.Show(ioEx.Message)

            Catch ex As Exception

                MessageBox.Show(ex.Message)

            Finally

                ' Still Nothing when the FileStream constructor itself threw.
                If fsAlbum IsNot Nothing Then
                    fsAlbum.Close()
                End If

            End Try

        End If

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub ExportToWordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToWordToolStripMenuItem.Click

        ' Exports from the same file the grid was loaded from.
        exportToWord(FILE_NAME)

    End Sub

    Private Sub ProgramInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramInfoToolStripMenuItem.Click

        If cApplicationForms.frmAboutInfo Is Nothing Then
            cApplicationForms.frmAboutInfo = New frmAboutBox
        End If
        cApplicationForms.frmAboutInfo.Show()
        cApplicationForms.frmAboutInfo.Focus()

    End Sub

    Private Sub AddEditCdListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEditCdListToolStripMenuItem.Click

        If cApplicationForms.frmEditCd Is Nothing Then
            cApplicationForms.frmEditCd = New frmAddEditCd
        End If
        cApplicationForms.frmEditCd.Show()
        cApplicationForms.frmEditCd.Focus()

    End Sub

    ''' <summary>
    ''' Any cell content click opens the shared edit form; the clicked row is not passed to it.
    ''' </summary>
    Private Sub dvgCdList_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dvgCdList.CellContentClick

        If cApplicationForms.frmEditCd Is Nothing Then
            cApplicationForms.frmEditCd = New frmAddEditCd
        End If
        cApplicationForms.frmEditCd.Show()
        cApplicationForms.frmEditCd.Focus()

    End Sub
End Class
