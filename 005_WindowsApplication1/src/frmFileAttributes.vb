Public Class frmFileAttributes

    Private Sub frmFileAttributes_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'this event allows the global var to be destroyed
        cApplicationForms.frmFileAttribute = Nothing
    End Sub

    Private Sub frmFileAttributes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'this event will set the global var to this instance of the form
        cApplicationForms.frmFileAttribute = Me
    End Sub

    ''' <summary>
    ''' The file must exist when this is called, or Length throws; both callers check this first.
    ''' </summary>
    Public Sub getFileAttributes(ByVal fileName As String)
        'this is so we can convert to a life object of FileInfo
        Dim FileInfo As New System.IO.FileInfo(fileName)
        'setting the various fileinfo to fields
        Me.txtDateModified.Text = FileInfo.LastWriteTime
        Me.txtDateCreated.Text = FileInfo.CreationTime
        Me.txtDirectoryName.Text = FileInfo.DirectoryName
        Me.txtExtensionType.Text = FileInfo.Extension
        Me.txtPath.Text = FileInfo.FullName
        Me.txtFileName.Text = FileInfo.Name
        Me.txtSize.Text = FileInfo.Length & " bytes"
        ' Attributes is a flags enum, so this shows its number, e.g. ReadOnly (1) plus Archive
        ' (32) shows "33".
        Me.txtAttributes.Text = FileInfo.Attributes
    End Sub

    Private Sub btBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBrowse.Click
        With OpenFileDialog1
            'can open when the file exists
            .CheckFileExists = True
            'Ads the file extension and filter what types of files it shows
            .AddExtension = True
            .Filter = "All Files|*.*|Bitmap Files (*.bmp;*.gif;*.jpg)|*.bmp;*.gif;*.jpg"
            ' FilterIndex counts from 1, so 2 picks the "Bitmap Files" filter.
            .FilterIndex = 2
            'this check is for when a user presses Ok on the dialog box
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                'if true runs the function getFileAttributes
                getFileAttributes(.FileName)
            End If
        End With
    End Sub

    Private Sub btOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOk.Click
        'checks if the file path in the textbox Exists
        Dim filePath As String = Me.txtFileChoosen.Text.Trim
        Dim fileInfo As System.IO.FileInfo = Nothing
        ' Only build the FileInfo for a non-empty trimmed path, since an empty path makes the
        ' FileInfo constructor throw; so does a path with a character or colon the system refuses,
        ' and that path leaves fileInfo Nothing too.
        If filePath.Length <> 0 Then
            Try
                fileInfo = New System.IO.FileInfo(filePath)
            Catch ex As ArgumentException
            Catch ex As NotSupportedException
            Catch ex As System.IO.PathTooLongException
            End Try
        End If
        ' AndAlso is needed here: when fileInfo stays Nothing, And would read Exists on it and
        ' throw.
        If fileInfo IsNot Nothing AndAlso fileInfo.Exists Then
            getFileAttributes(filePath)
        Else
            MessageBox.Show("The path you entered is incorrect or the file doesn't exist", "Not a valid file", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ElementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElementsToolStripMenuItem.Click
        'opens the element form
        If cApplicationForms.frmElement Is Nothing Then
            cApplicationForms.frmElement = New frmElements
            cApplicationForms.frmElement.Show()
        Else
            cApplicationForms.frmElement.BringToFront()
            cApplicationForms.frmElement.Focus()
        End If
    End Sub

    Private Sub ByteConvertorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByteConvertorToolStripMenuItem.Click
        'opens the byte converter form
        If cApplicationForms.frmConvertBytes Is Nothing Then
            cApplicationForms.frmConvertBytes = New frmByteConverter
            cApplicationForms.frmConvertBytes.Show()
        Else
            cApplicationForms.frmConvertBytes.BringToFront()
            cApplicationForms.frmConvertBytes.Focus()
        End If
    End Sub

End Class
