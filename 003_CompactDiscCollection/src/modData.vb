' Stores a compact disc collection as an XML file and reads it back in several shapes.
' createXmlFile writes an empty AudioCdList root whose cds attribute is 0. saveDataToDisc then
' appends one Cd element per call, and deleteAudioCd removes one and rewrites the ids, so the cds
' attribute tracks how many Cd elements there are and each new id is taken from it.
' retrieveAllCdsFromFile, retrieveCd and retrieveTable walk the file with a forward-only
' XmlTextReader, stepping a fixed number of nodes per element. They therefore rely on the child
' order and the indented layout that the writers produce. exportToWord turns the list from
' retrieveAllCdsFromFile into Word paragraphs.
Imports System.Xml
Imports System.IO
Imports Microsoft.Office.Interop.Word
Imports CompactDiscCollection.modGlobal
Module modData

    ''' <summary>
    ''' Appends one CD to an existing data file. The file must already hold an AudioCdList root with
    ''' a numeric cds attribute, as createXmlFile writes, or the parse fails and nothing is saved.
    ''' Children are written in the fixed order ArtistName, AlbumName, LengthOfAlbum, BandMembers,
    ''' Genre, Songs, AlbumYear, Comment, and the readers in this module step through them in that
    ''' same order.
    ''' </summary>
    Public Sub saveDataToDisc(ByVal audioCdToSave As AudioCD, ByVal fileName As String)
        Dim cds As Integer
        Dim xmlDocToSave As XmlDocument = New XmlDocument
        ' With no resolver, loading does not fetch DTDs or external entities named in the file.
        xmlDocToSave.XmlResolver = Nothing
        Try
            xmlDocToSave.Load(fileName)
            Dim audioCdListElement As XmlElement = xmlDocToSave.DocumentElement
            ' The count is read, raised by one and written back before the new Cd is built.
            cds = Integer.Parse(audioCdListElement.GetAttribute("cds"))
            cds += 1
            audioCdListElement.SetAttribute("cds", cds)

            Dim item As XmlElement = xmlDocToSave.CreateElement("Cd")
            ' The new id is the count before this save, so with cds="2" the attribute becomes "3"
            ' and the new Cd gets id 2, keeping ids 0-based.
            item.SetAttribute("id", cds - 1)
            audioCdListElement.AppendChild(item)

            ' Create <ArtistName> element, set value.
            Dim audioCdListArtistName As XmlElement = xmlDocToSave.CreateElement("ArtistName")
            audioCdListArtistName.InnerText = audioCdToSave.ArtistName.ToString
            item.AppendChild(audioCdListArtistName)

            ' Create <AlbumName> element, set value.
            Dim albumName As XmlElement = xmlDocToSave.CreateElement("AlbumName")
            albumName.InnerText = audioCdToSave.AlbumName.ToString
            item.AppendChild(albumName)

            ' Create <LengthOfAlbum> element, set value.
            Dim lengthOfAlbum As XmlElement = xmlDocToSave.CreateElement("LengthOfAlbum")
            lengthOfAlbum.InnerText = audioCdToSave.LengthOfAlbum.ToString
            item.AppendChild(lengthOfAlbum)

            ' Create <BandMembers> List Element, set value.
            Dim bandMembers As XmlElement = xmlDocToSave.CreateElement("BandMembers")
            Dim bandMember As XmlElement
            ' With no band members nothing is added and the element is saved empty, which the
            ' readers detect by finding Genre where the first Member would be.
            For i As Integer = 0 To audioCdToSave.BandMembers.Count - 1
                bandMember = xmlDocToSave.CreateElement("Member")
                bandMember.InnerText = audioCdToSave.BandMembers.Item(i)
                bandMembers.AppendChild(bandMember)
            Next
            item.AppendChild(bandMembers)

            'Create <Genre> element, set value.
            Dim genre As XmlElement = xmlDocToSave.CreateElement("Genre")
            ' Readers convert this text with Convert.ToInt32 or CInt, so it has to be written as
            ' an integer.
            genre.InnerText = audioCdToSave.Genre
            item.AppendChild(genre)

            'Create <Songs> List element, set value.
            Dim songs As XmlElement = xmlDocToSave.CreateElement("Songs")
            Dim songTrack As XmlElement
            For i As Integer = 0 To audioCdToSave.Songs.Count - 1
                songTrack = xmlDocToSave.CreateElement("Track")
                songTrack.InnerText = audioCdToSave.Songs.Item(i)
                songs.AppendChild(songTrack)
            Next
            item.AppendChild(songs)

            ' Create <AlbumYear> Element, set value.
            Dim albumYear As XmlElement = xmlDocToSave.CreateElement("AlbumYear")
            albumYear.InnerText = audioCdToSave.AlbumYear.ToString
            item.AppendChild(albumYear)

            ' Create <Comment> element, set value.
            Dim comment As XmlElement = xmlDocToSave.CreateElement("Comment")
            comment.InnerText = audioCdToSave.Comment.ToString
            item.AppendChild(comment)

            ' Saving is the last step, so an exception anywhere above leaves the file on disc as
            ' it was.
            xmlDocToSave.Save(fileName)
        Catch ex1 As XmlException
            ' Every failure, whatever its type, is only reported in a message box; the caller gets
            ' no signal that the save did not happen.
            MessageBox.Show("Error " & ex1.Message)
        Catch ex2 As IOException
            MessageBox.Show("Error " & ex2.Message)
        Catch ex As Exception
            MessageBox.Show("Error " & ex.Message)
        Finally

        End Try

    End Sub


    ''' <summary>
    ''' Reads every Cd in the stream into a list of AudioCD objects. Each outer pass reads one node
    ''' and moves to the next content node. The Select then handles an element by reading its text
    ''' and stepping past its end tag and the whitespace after it, so the next pass lands on the
    ''' following element. A CD joins the list only when its Comment is read.
    ''' </summary>
    Public Function retrieveAllCdsFromFile(ByVal fileStream1 As FileStream) As ArrayList
        Dim reader As New System.Xml.XmlTextReader(fileStream1)
        reader.XmlResolver = Nothing
        Dim audioCd As New AudioCD
        Dim retArrayList As New ArrayList
        Try
            While reader.Read()
                reader.MoveToContent()

                ' On the root start tag the three Reads pass the whitespace, the first Cd start
                ' tag and the whitespace inside it, so a later pass reaches ArtistName directly.
                If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "AudioCdList") Then
                    reader.Read()
                    reader.Read()
                    reader.Read()

                End If

                ' Reached for the second and later CDs, after the previous </Cd>. Two Reads step
                ' over the whitespace onto ArtistName, so the Select below handles it in the same
                ' pass.
                If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "Cd") Then
                    reader.Read()
                    reader.Read()
                End If

                Select Case reader.Name
                    Case "ArtistName"
                        ' One Read reaches the text node, whose Value is the field; two more pass
                        ' the end tag and the whitespace after it. The other single-value cases
                        ' follow the same steps.
                        reader.Read()
                        audioCd.ArtistName = reader.Value
                        reader.Read()
                        reader.Read()

                    Case "AlbumName"
                        reader.Read()
                        audioCd.AlbumName = reader.Value
                        reader.Read()
                        reader.Read()

                    Case "LengthOfAlbum"
                        reader.Read()
                        audioCd.LengthOfAlbum = Convert.ToSingle(reader.Value)
                        reader.Read()
                        reader.Read()

                    ' Two Reads move past the whitespace onto the first child. Each Member then
                    ' takes four Reads (text, end tag, whitespace, then the next Member or the
                    ' </BandMembers> tag that ends the loop).
                    Case "BandMembers"
                        reader.Read()
                        reader.Read()
                        ' An empty member list is saved as a self-closing <BandMembers />, so the
                        ' two Reads land on Genre instead, and the ElseIf reads the genre here.
                        If reader.Name = "Member" Then
                            While (reader.Name = "Member")
                                reader.Read()
                                audioCd.BandMembers.Add(reader.Value)
                                reader.Read()
                                reader.Read()
                                reader.Read()
                            End While

                        ElseIf reader.Name = "Genre" Then

                            reader.Read()
                            audioCd.Genre = Convert.ToInt32(reader.Value)
                            reader.Read()
                            reader.Read()
                        End If

                    Case "Genre"
                        reader.Read()
                        audioCd.Genre = Convert.ToInt32(reader.Value)
                        reader.Read()
                        reader.Read()

                    Case "Songs"
                        reader.Read()
                        reader.Read()
                        ' Same pattern as BandMembers: an empty Songs element leaves the reader on
                        ' AlbumYear, which the ElseIf reads.
                        If reader.Name = "Track" Then
                            While (reader.Name = "Track")
                                reader.Read()
                                audioCd.Songs.Add(reader.Value)

                                reader.Read()
                                reader.Read()
                                reader.Read()
                            End While
                        ElseIf reader.Name = "AlbumYear" Then
                            reader.Read()
                            audioCd.AlbumYear = Convert.ToInt32(reader.Value)
                            reader.Read()
                            reader.Read()
                        End If

                    Case "AlbumYear"
                        reader.Read()
                        audioCd.AlbumYear = Convert.ToInt32(reader.Value)
                        reader.Read()
                        reader.Read()

                    ' Comment is the last child, so reading it completes the CD. It is added and a
                    ' new AudioCD is started, which keeps each list entry's BandMembers and Songs
                    ' separate.
                    Case "Comment"
                        reader.Read()
                        audioCd.Comment = reader.Value
                        retArrayList.Add(audioCd)
                        audioCd = New AudioCD
                        reader.Read()
                        reader.Read()

                End Select
            End While
            Return retArrayList
        Catch ex1 As System.Xml.XmlException
            ' On a failure, the CDs completed before it are still returned.
            MessageBox.Show("Error " & ex1.Message)
            Return retArrayList
        Catch ex2 As IOException
            MessageBox.Show("Error " & ex2.Message)
            Return retArrayList
        Catch ex3 As Exception
            MessageBox.Show(ex3.ToString)
            Return retArrayList

        Finally
            ' The Return value is fixed before Finally runs, so clearing retArrayList here does
            ' not empty or discard the list the caller receives.
            reader.Close()

            audioCd = Nothing
            retArrayList = Nothing
        End Try
        Return retArrayList
    End Function

    ''' <summary>
    ''' Finds the Cd whose id attribute equals cdIndex and reads its fields in file order. Each If
    ''' checks the current node's type and name before reading, so an absent child is passed over
    ''' and the next check is tried. If no Cd has that id, the AudioCD comes back holding the values
    ''' a new AudioCD starts with.
    ''' </summary>
    Public Function retrieveCd(ByVal fileStream1 As FileStream, ByVal cdIndex As Integer) As AudioCD
        Dim reader As New System.Xml.XmlTextReader(fileStream1)
        reader.XmlResolver = Nothing
        Dim audioCd As New AudioCD
        Try
            ' Moves past the declaration and comment to the root. Any other root element skips the
            ' loop, and an empty AudioCD is returned.
            reader.MoveToContent()
            If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "AudioCdList") Then


                ' Each pass reads two nodes. In the layout this module writes, a text element plus
                ' its trailing whitespace spans four nodes and each list spans an even count. As a
                ' result, the second Read of a pass reaches each <Cd> start tag, while the first
                ' reaches whitespace.
                While (reader.Read())
                    reader.Read()
                    ' Only detect start elements.
                    If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "Cd") And reader.IsStartElement Then
                        ' Integer.Parse throws when id is missing or not numeric; the exception is
                        ' caught below and the AudioCD is returned as filled so far.
                        Dim attributeId As Integer = Integer.Parse(reader.GetAttribute("id"))
                        If attributeId.Equals(cdIndex) Then
                            reader.Read()
                            ' The Read leaves the <Cd> tag; MoveToContent then skips any
                            ' whitespace, landing on ArtistName.
                            reader.MoveToContent()
                            If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "ArtistName") Then
                                ' Four Reads cover the text, the end tag, the whitespace, and the
                                ' next sibling's start tag, which the following If tests.
                                reader.Read()
                                audioCd.ArtistName = reader.Value
                                reader.Read()
                                reader.Read()
                                reader.Read()
                            End If
                            If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "AlbumName") Then
                                reader.Read()
                                audioCd.AlbumName = reader.Value
                                reader.Read()
                                reader.Read()
                                reader.Read()
                            End If
                            If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "LengthOfAlbum") Then
                                reader.Read()
                                audioCd.LengthOfAlbum = Convert.ToSingle(reader.Value)
                                reader.Read()
                                reader.Read()
                                reader.Read()
                            End If
                            If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "BandMembers") Then
                                reader.Read()
                                reader.Read()
                                ' With no members the element is self-closing and the two Reads
                                ' have already reached Genre, so this block is skipped and the
                                ' Genre check takes over.
                                If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "Member") Then
                                    While (reader.Name = "Member")
                                        reader.Read()
                                        audioCd.BandMembers.Add(reader.Value)


                                        reader.Read()
                                        reader.Read()
                                        reader.Read()
                                    End While
                                    ' The loop stops on </BandMembers>; these two Reads pass it
                                    ' and its whitespace to reach Genre.
                                    reader.Read()
                                    reader.Read()
                                End If
                            End If
                            If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "Genre") Then
                                reader.Read()
                                audioCd.Genre = CInt(reader.Value)
                                reader.Read()
                                reader.Read()
                                reader.Read()
                            End If
                            If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "Songs") Then
                                reader.Read()
                                reader.Read()
                                If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "Track") Then
                                    While (reader.Name = "Track")
                                        reader.Read()
                                        audioCd.Songs.Add(reader.Value)
                                        reader.Read()
                                        reader.Read()
                                        reader.Read()

                                    End While
                                    reader.Read()
                                    reader.Read()
                                End If
                            End If


                            If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "AlbumYear") Then
                                reader.Read()
                                ' Going through Convert.ToSingle lets the year text carry a
                                ' decimal part, which CInt then rounds to a whole number.
                                audioCd.AlbumYear = CInt(Convert.ToSingle(reader.Value))
                                reader.Read()
                                reader.Read()
                                reader.Read()
                            End If
                            If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "Comment") Then
                                reader.Read()
                                audioCd.Comment = reader.Value
                                ' Comment is the last field, so the outer loop ends here without
                                ' reading further.
                                Exit While
                            End If
                        End If
                    End If

                End While
            End If
        Catch ex1 As System.Xml.XmlException
            MessageBox.Show(ex1.ToString)
        Catch ex2 As Exception
            MessageBox.Show(ex2.ToString)
        Finally
            reader.Close()
        End Try
        If Not (audioCd Is Nothing) Then
            Return audioCd
        Else
            audioCd = New AudioCD
            audioCd.AlbumName = "NULL"
            Return audioCd
        End If
    End Function

    ''' <summary>
    ''' Creates or overwrites the file with an XML declaration marked standalone, a comment and an
    ''' empty AudioCdList root, the starting state saveDataToDisc expects. Errors while writing are
    ''' swallowed, and Finally still flushes and closes the writer.
    ''' </summary>
    Public Sub createXmlFile(ByVal fileName As String)
        Dim writer As New System.Xml.XmlTextWriter(fileName, System.Text.Encoding.ASCII)


        ' Write XML data.

        Try
            With writer
                ' Set XmlTextWriter formatting options.
                .Formatting = System.Xml.Formatting.Indented
                .Indentation = 2


                .WriteStartDocument(True)

                .WriteComment("Data for Compact Disc Collection Program")

                .WriteStartElement("AudioCdList")
                ' Starting the count at 0 gives the first saved Cd id 0.
                .WriteAttributeString("cds", "0")
                .WriteEndElement()

            End With
        Catch ex As Exception
        Finally
            writer.Flush()
            writer.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Removes the first Cd whose ArtistName and AlbumName texts both equal those of
    ''' audioCdToDelete, then lowers cds by one and rewrites the Cd ids. Other fields are not
    ''' compared, so of two CDs sharing artist and album name only the first in the file is removed.
    ''' Nothing is saved when no Cd matches.
    ''' </summary>
    Public Sub deleteAudioCd(ByVal fileName As String, ByVal audioCdToDelete As AudioCD)
        Dim cds As Integer

        Dim xmlDocToSave As XmlDocument = New XmlDocument
        xmlDocToSave.XmlResolver = Nothing
        cds = 0
        xmlDocToSave.Load(fileName)
        Dim audioCdListElement As XmlElement = xmlDocToSave.DocumentElement
        ' The count comes from the cds attribute rather than from counting Cd elements, and the id
        ' loop below runs on that number.
        cds = Integer.Parse(audioCdListElement.GetAttribute("cds"))

        Dim index As Integer = 0
        Dim cdCount As Integer = cds
        Dim audioCdListNodes As XmlNodeList = xmlDocToSave.GetElementsByTagName("AudioCdList")
        Dim cdNodes As XmlNodeList = xmlDocToSave.GetElementsByTagName("Cd")

        xmlDocToSave.Load(fileName)
        Try

            ' Both names go through xpathLiteral, so quotes in them are matched as text instead of
            ' ending the XPath string.
            Dim removableNode As XmlNode = xmlDocToSave.SelectSingleNode("//AudioCdList/Cd[ArtistName=" & xpathLiteral(audioCdToDelete.ArtistName) & " and AlbumName=" & xpathLiteral(audioCdToDelete.AlbumName) & "]")
            If Not (removableNode Is Nothing) Then
                removableNode.ParentNode.RemoveChild(removableNode)
                cdCount -= 1
                DirectCast(audioCdListNodes(0), XmlElement).SetAttribute("cds", cdCount)
                ' Writes ids 0 to cdCount - 1 in cdNodes order. With cds=3, a deletion sets cds to
                ' 2 and writes ids 0 and 1, so the next saveDataToDisc assigns id 2.
                For index = 0 To cdCount - 1
                    DirectCast(cdNodes.Item(index), XmlElement).SetAttribute("id", index)
                Next
                xmlDocToSave.Save(fileName)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

            xmlDocToSave = Nothing
        End Try

    End Sub

    ' Builds an XPath string literal that holds the given text as it is.
    Private Function xpathLiteral(ByVal value As String) As String
        If value Is Nothing Then value = ""
        ' Text without an apostrophe goes in single quotes, so Bob becomes 'Bob'.
        If Not value.Contains("'") Then Return "'" & value & "'"
        ' Text with an apostrophe but no double quote goes in double quotes, so Rock'n'Roll
        ' becomes "Rock'n'Roll".
        If Not value.Contains("""") Then Return """" & value & """"
        ' Text with both kinds is split at each apostrophe and rejoined with concat, with the
        ' apostrophe supplied as a double-quoted piece; a'b"c becomes concat('a',"'",'b"c').
        Return "concat('" & value.Replace("'", "',""'"",'") & "')"
    End Function

    ''' <summary>
    ''' Builds a DataTable with one row per Cd, in file order. The Select handles nodes by name,
    ''' including end tags such as &lt;/Cd&gt; and &lt;/BandMembers&gt; that MoveToContent stops on.
    ''' Member and Track elements are collected one per pass into the current AudioCD's lists, and a
    ''' row is added when Comment is read.
    ''' </summary>
    Public Function retrieveTable(ByVal fileName As String, ByRef dvgCdGrid As Microsoft.Office.Tools.Excel.Controls.DataGridView) As DataTable
        Dim dt As DataTable = New DataTable
        Dim reader As New System.Xml.XmlTextReader(File.Open(fileName, FileMode.Open, FileAccess.Read))
        reader.XmlResolver = Nothing
        Dim audioCd As New AudioCD
        Dim drNewAudioCdListRow As DataRow

        Try
            If File.Exists(fileName) Then

                With dt.Columns

                    ' Columns added by name alone are String columns, so length, genre and year
                    ' are stored as their text forms; the two ArrayList columns hold the list
                    ' objects themselves.
                    .Add("Artist Name")
                    .Add("Album Name")
                    .Add("Length Of Album")
                    .Add("BandMembers", GetType(ArrayList))
                    .Add("Genre")
                    .Add("Songs", GetType(ArrayList))
                    .Add("Album Year")
                    .Add("Comment")


                End With

                While reader.Read()
                    reader.MoveToContent()

                    If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "AudioCdList") Then
                        reader.Read()
                        If (reader.NodeType = XmlNodeType.Element) And (reader.Name = "Cd") Then
                            reader.Read()
                        End If
                    End If

                    ' Each case reads to the text and then to the end tag; the next outer Read and
                    ' MoveToContent skip the whitespace and reach the following element or end
                    ' tag.
                    Select Case reader.Name
                        Case "ArtistName"
                            reader.Read()
                            audioCd.ArtistName = reader.Value
                            reader.Read()

                        Case "AlbumName"
                            reader.Read()
                            audioCd.AlbumName = reader.Value
                            reader.Read()

                        Case "LengthOfAlbum"
                            reader.Read()
                            audioCd.LengthOfAlbum = Convert.ToSingle(reader.Value)
                            reader.Read()

                        ' This case also runs on the </BandMembers> end tag. In the indented file
                        ' its single Read only reaches whitespace, so members are added by the
                        ' Member case.
                        Case "BandMembers"
                            reader.Read()

                            If reader.Name = "Member" Then


                                reader.Read()
                                audioCd.BandMembers.Add(reader.Value)

                                reader.Read()

                            End If
                        Case "Member"
                            ' In the indented file whitespace follows <BandMembers> and <Songs>,
                            ' so each Member and Track, the first too, is reached by its own case.
                            reader.Read()
                            audioCd.BandMembers.Add(reader.Value)
                            reader.Read()
                        Case "Genre"
                            reader.Read()
                            audioCd.Genre = Convert.ToInt32(reader.Value)
                            reader.Read()

                        ' Also matched on </Songs>; the Track test is false on both tags, so
                        ' tracks are added only by the Track case.
                        Case "Songs"
                            If reader.Name = "Track" Then


                                reader.Read()
                                audioCd.Songs.Add(reader.Value)

                                reader.Read()

                            End If
                        Case "Track"
                            reader.Read()
                            audioCd.Songs.Add(reader.Value)
                            reader.Read()
                        Case "AlbumYear"
                            reader.Read()
                            audioCd.AlbumYear = Convert.ToInt32(reader.Value)
                            reader.Read()

                        Case "Comment"
                            reader.Read()
                            audioCd.Comment = reader.Value
                            reader.Read()

                            ' Columns are filled by position, in the order they were added above.
                            drNewAudioCdListRow = dt.NewRow()
                            drNewAudioCdListRow(0) = audioCd.ArtistName
                            drNewAudioCdListRow(1) = audioCd.AlbumName
                            drNewAudioCdListRow(2) = audioCd.LengthOfAlbum
                            drNewAudioCdListRow(3) = audioCd.BandMembers
                            drNewAudioCdListRow(4) = audioCd.Genre
                            drNewAudioCdListRow(5) = audioCd.Songs
                            drNewAudioCdListRow(6) = audioCd.AlbumYear
                            drNewAudioCdListRow(7) = audioCd.Comment

                            dt.Rows.Add(drNewAudioCdListRow)
                            ' Each row keeps its CD's lists, so the next CD starts with new ones.
                            audioCd = New AudioCD

                        Case "AudioCdList"
                            reader.Read()
                        ' Reached on both <Cd> and </Cd>; the Read moves onto the whitespace after
                        ' the tag.
                        Case "Cd"
                            reader.Read()

                    End Select
                End While

            End If

        Catch ex As Exception
            ' Errors are shown, and the rows added before the failure are still returned.
            MessageBox.Show(ex.ToString)
        Finally
            reader.Close()
        End Try
        Return dt

    End Function


    ''' <summary>
    ''' Opens a visible Word instance with a new document and writes one paragraph block per CD from
    ''' retrieveAllCdsFromFile, numbered from 1. Word stays open for the user, and nothing is saved
    ''' here.
    ''' </summary>
    Public Sub exportToWord(ByVal fileToRetrieve As String)
        Dim oApp As New Microsoft.Office.Interop.Word.Application
        Dim oDoc As Microsoft.Office.Interop.Word.Document
        Dim audioCd As AudioCD
        ' The opened stream is closed inside retrieveAllCdsFromFile.
        Dim arrAudioCdList As ArrayList = retrieveAllCdsFromFile(File.Open(fileToRetrieve, FileMode.Open, FileAccess.Read))
        Dim cdCount As Integer = arrAudioCdList.Count
        Dim strBuildCd As New Text.StringBuilder
        Dim i As Integer
        Dim paragraph As Paragraph
        Dim iBandMember As Integer
        Dim iSongs As Integer

        oApp.Visible = True

        oDoc = oApp.Documents.Add()

        For i = 0 To arrAudioCdList.Count - 1

            audioCd = CType(arrAudioCdList(i), AudioCD)
            ' Paragraphs.Add appends a paragraph at the end of the document, so CDs appear in list
            ' order.
            paragraph = oDoc.Content.Paragraphs.Add

            strBuildCd.Append(("Cd # " & i + 1 & Environment.NewLine & "Artist Name: " & audioCd.ArtistName) & Environment.NewLine & "Album Name: " & audioCd.AlbumName & Environment.NewLine & "LengthOfAlbum: " & audioCd.LengthOfAlbum & "")
            ' Multi-value fields get one labelled line per entry, so two members give two
            ' "BandMembers:" lines.
            For iBandMember = 0 To audioCd.BandMembers.Count - 1

                strBuildCd.Append(Environment.NewLine + "BandMembers: " & audioCd.BandMembers.Item(iBandMember))

            Next
            strBuildCd.Append(Environment.NewLine & "Genre: " & audioCd.Genre)
            For iSongs = 0 To audioCd.Songs.Count - 1

                strBuildCd.Append(Environment.NewLine + "Songs: " & audioCd.Songs.Item(iSongs))

            Next
            strBuildCd.Append(Environment.NewLine & "AlbumYear: " & audioCd.AlbumYear)
            strBuildCd.Append(Environment.NewLine & "Comment: " & audioCd.Comment + Environment.NewLine)
            paragraph.Range.Text = strBuildCd.ToString
            paragraph.Range.Font.Bold = 0
            paragraph.Range.InsertParagraphAfter()
            paragraph = Nothing
            audioCd = Nothing
            ' A fresh builder per CD keeps each paragraph's text limited to its own CD.
            strBuildCd = New Text.StringBuilder
        Next i
        paragraph = Nothing
        oApp = Nothing


    End Sub

End Module
