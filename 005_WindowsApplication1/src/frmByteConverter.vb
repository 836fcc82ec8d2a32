''' <summary>
''' Converts a size typed in one storage unit into all nine units, from Byte up to Yottabyte, with a
''' factor of 1024 between neighbouring units. Load registers the form in the shared
''' cApplicationForms slot and fills the unit combo box, and FormClosing clears that slot again. A
''' Convert click validates the text and the selection, maps the selected index to a unit name with
''' getComboText, and passes the value and the name to convertNumber, which writes every output text
''' box. The two menu handlers open the elements and file-attributes forms through the same shared
''' slots, keeping one instance of each.
''' </summary>
Public Class frmByteConverter

    Private Sub frmByteConverter_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Clearing the slot lets any code that checks cApplicationForms.frmConvertBytes treat the
        ' converter as closed and create a new instance, instead of reusing a form that has
        ' already closed.
        cApplicationForms.frmConvertBytes = Nothing


    End Sub

    Private Sub frmByteConverter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cApplicationForms.frmConvertBytes = Me

        ' getComboText relies on the order of these names: index 0 is Byte, and each later index
        ' is 1024 times larger, up to index 8. The spellings must also match the strings that
        ' convertNumber compares against.
        Dim numberComboArray() As String = _
            {"Byte", "Kilobyte", "Megabyte", "Gigabyte", _
             "Terabyte", "Pentabyte", "Exabyte", _
             "Zettabyte", "Yottabyte"}

        cmbType.Items.AddRange(numberComboArray)


    End Sub

    Private Sub btConvert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btConvert.Click

        Dim input As String = txtNumberInput.Text

        '
        '   Must be a number only.
        If Char.IsDigit(input) = False Or Not IsNumeric(input) Or cmbType.SelectedIndex < 0 Then

            MessageBox.Show("Enter a number or select a type to convert please.", "Invalid numeric value", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            ' The check above only tests that the text is numeric: a value beyond Decimal's range
            ' makes CDec, or the Kilobyte branch's product, overflow, and gets the same message.
            Try
                Dim valueToConvert As Decimal = CDec(input)
                ' getComboText runs before convertNumber, and only after the index has been
                ' checked to be non-negative, so its CByte conversion sees a value of 0 or more.
                convertNumber(valueToConvert, getComboText)
            Catch ex As OverflowException
                MessageBox.Show("Enter a number or select a type to convert please.", "Invalid numeric value", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Turns the combo box's selected index into the unit name that convertNumber expects. It
    ''' repeats the list built in Load rather than reading the item text, so the two lists must be
    ''' kept in step. An index outside 0 to 8 leaves the result empty, which matches no branch in
    ''' convertNumber and leaves every output box unchanged.
    ''' </summary>
    Private Function getComboText() As String

        Dim typeNumber As Byte = CByte(cmbType.SelectedIndex)
        Dim sizeType As String = ""
        Select Case typeNumber

            Case 0
                sizeType = "Byte"

            Case 1
                sizeType = "Kilobyte"

            Case 2
                sizeType = "Megabyte"

            Case 3
                sizeType = "Gigabyte"

            Case 4
                sizeType = "Terabyte"

            Case 5
                sizeType = "Pentabyte"

            Case 6
                sizeType = "Exabyte"

            Case 7
                sizeType = "Zettabyte"

            Case 8
                sizeType = "Yottabyte"

        End Select

        Return sizeType

    End Function

    ''' <summary>
    ''' Each branch fills all nine boxes. Units smaller than the chosen one get the value multiplied
    ''' by 1024 raised to the number of steps between them, and larger units get it divided the same
    ''' way. For example, 2048 entered as Byte gives 2 kilobytes and 2048 / 1024^2 = 0.001953125
    ''' megabytes. Entering 3 as Megabyte gives 3 × 1024^2 = 3145728 bytes.
    ''' </summary>
    Private Sub convertNumber(ByVal valueToConvert As Decimal, ByVal sizeType As String)

        If sizeType = "Byte" Then


            ' The chosen unit's own box repeats the typed text exactly, not a reformatted number.
            txtBytes.Text = txtNumberInput.Text
            ' Only this step stays in Decimal. The remaining steps convert to Double, so results
            ' two or more units away follow Double rounding and Double formatting.
            txtKilobytes.Text = CStr(valueToConvert / 1024)
            txtMegabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 2)))
            txtGigabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 3)))
            txtTerabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 4)))
            txtPentabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 5)))
            txtExabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 6)))
            txtZettabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 7)))
            txtYottabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 8)))

        ElseIf sizeType = "Kilobyte" Then

            ' For huge inputs this Decimal multiplication can throw OverflowException, which
            ' btConvert_Click catches. The Double products in the other branches do not throw;
            ' they grow to infinity instead.
            txtBytes.Text = CStr(valueToConvert * 1024)
            txtKilobytes.Text = txtNumberInput.Text
            txtMegabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 1)))
            txtGigabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 2)))
            txtTerabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 3)))
            txtPentabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 4)))
            txtExabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 5)))
            txtZettabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 6)))
            txtYottabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 7)))

        ElseIf sizeType = "Megabyte" Then

            ' 1024^n is exact in Double, so the only rounding here comes from converting the input
            ' to Double and from the final product.
            txtBytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 2)))
            txtKilobytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 1)))
            txtMegabytes.Text = txtNumberInput.Text
            txtGigabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 1)))
            txtTerabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 2)))
            txtPentabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 3)))
            txtExabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 4)))
            txtZettabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 5)))
            txtYottabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 6)))


        ElseIf sizeType = "Gigabyte" Then


            txtBytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 3)))
            txtKilobytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 2)))
            txtMegabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 1)))
            txtGigabytes.Text = txtNumberInput.Text
            txtTerabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 1)))
            txtPentabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 2)))
            txtExabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 3)))
            txtZettabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 4)))
            txtYottabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 5)))

        ElseIf sizeType = "Terabyte" Then


            txtBytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 4)))
            txtKilobytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 3)))
            txtMegabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 2)))
            txtGigabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 1)))
            txtTerabytes.Text = txtNumberInput.Text
            txtPentabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 1)))
            txtExabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 2)))
            txtZettabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 3)))
            txtYottabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 4)))

        ElseIf sizeType = "Pentabyte" Then


            txtBytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 5)))
            txtKilobytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 4)))
            txtMegabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 3)))
            txtGigabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 2)))
            txtTerabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 1)))
            txtPentabytes.Text = txtNumberInput.Text
            txtExabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 1)))
            txtZettabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 2)))
            txtYottabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 3)))

        ElseIf sizeType = "Exabyte" Then

            txtBytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 6)))
            txtKilobytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 5)))
            txtMegabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 4)))
            txtGigabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 3)))
            txtTerabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 2)))
            txtPentabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 1)))
            txtExabytes.Text = txtNumberInput.Text
            txtZettabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 1)))
            txtYottabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 2)))

        ElseIf sizeType = "Zettabyte" Then


            txtBytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 7)))
            txtKilobytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 6)))
            txtMegabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 5)))
            txtGigabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 4)))
            txtTerabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 3)))
            txtPentabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 2)))
            txtExabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 1)))
            txtZettabytes.Text = txtNumberInput.Text
            txtYottabytes.Text = CStr((Convert.ToDouble(valueToConvert) / Math.Pow(1024, 1)))

        ElseIf sizeType = "Yottabyte" Then


            ' Yottabyte is the top of the scale, so this branch only multiplies. For example, 1
            ' Yottabyte gives 1024^8 bytes, about 1.2089e24.
            txtBytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 8)))
            txtKilobytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 7)))
            txtMegabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 6)))
            txtGigabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 5)))
            txtTerabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 4)))
            txtPentabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 3)))
            txtExabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 2)))
            txtZettabytes.Text = CStr((Convert.ToDouble(valueToConvert) * Math.Pow(1024, 1)))
            txtYottabytes.Text = txtNumberInput.Text

        End If
    End Sub

    ''' <summary>
    ''' Opens the elements form only when its shared slot is empty; otherwise it raises the existing
    ''' window. An existing reference is reused as it is, so this relies on the slot being set back
    ''' to Nothing when that form closes, as this form does for its own slot in FormClosing.
    ''' </summary>
    Private Sub ElementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElementsToolStripMenuItem.Click

        If cApplicationForms.frmElement Is Nothing Then
            cApplicationForms.frmElement = New frmElements
            cApplicationForms.frmElement.Show()


        Else
            With cApplicationForms.frmElement

                .BringToFront()
                .Focus()

            End With


        End If


    End Sub

    ''' <summary>
    ''' Follows the same single-instance pattern for the file-attributes form, except that it calls
    ''' Focus before BringToFront.
    ''' </summary>
    Private Sub FileAttributesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileAttributesToolStripMenuItem.Click

        If cApplicationForms.frmFileAttribute Is Nothing Then
            cApplicationForms.frmFileAttribute = New frmFileAttributes
            cApplicationForms.frmFileAttribute.Show()


        Else
            With cApplicationForms.frmFileAttribute

                .Focus()
                .BringToFront()

            End With


        End If


    End Sub

End Class
