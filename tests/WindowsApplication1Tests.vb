Imports System.IO
Imports WindowsApplication1

''' <summary>
''' xUnit makes a new instance of this class for each test and disposes it afterwards, so Dispose
''' closes any windows a test left open before the next test counts open windows.
''' </summary>
Public Class WindowsApplication1Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    Private Shared Function AttributeBoxes(ByVal form As frmFileAttributes) As String()
        Return {form.txtFileName.Text, form.txtDirectoryName.Text, form.txtExtensionType.Text, form.txtPath.Text,
                form.txtAttributes.Text, form.txtDateCreated.Text, form.txtDateModified.Text, form.txtSize.Text}
    End Function

    ''' <summary>
    ''' Expected values come from a FileInfo of the same path, so the directory and timestamps match
    ''' the machine. Attributes appear as the number of the flags value, and the size is 5 bytes for
    ''' "hello".
    ''' </summary>
    Private Shared Sub AssertShowsFile(ByVal form As frmFileAttributes, ByVal path As String)
        Dim info As New FileInfo(path)
        Assert.Equal({info.Name, info.DirectoryName, ".txt", info.FullName, CStr(CInt(info.Attributes)),
                      CStr(info.CreationTime), CStr(info.LastWriteTime), "5 bytes"}, AttributeBoxes(form))
    End Sub

    <Fact>
    Sub TypedPathShowsTheFileAndABadPathGetsTheMessage()
        ' A GUID file name keeps the test file from clashing with any existing file.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath, Guid.NewGuid.ToString & ".txt")
        File.WriteAllText(path, "hello")
        Dim form = Shown(Of frmFileAttributes)()
        ' Empty text, blank text and a path to a missing file must each open one message titled
        ' "Not a valid file" and leave all eight boxes empty.
        For Each bad In {"", "   ", path & ".missing"}
            form.txtFileChoosen.Text = bad
            Dim answered = AnswerDialogs(Sub(box) box.Close(), Sub() form.btOk.PerformClick())
            Assert.Equal({"Not a valid file"}, answered)
            Assert.All(AttributeBoxes(form), Sub(text) Assert.Equal("", text))
        Next
        form.txtFileChoosen.Text = path
        ' This click is made without AnswerDialogs: a valid path opens no modal window, which
        ' would otherwise block the call.
        form.btOk.PerformClick()
        AssertShowsFile(form, path)
        File.Delete(path)
    End Sub

    <Fact>
    Sub BrowseShowsTheFileChosenInTheDialog()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath, Guid.NewGuid.ToString & ".txt")
        File.WriteAllText(path, "hello")
        Dim form = Shown(Of frmFileAttributes)()
        ' As a user would: the path goes in the dialog's empty file name box, then Open is clicked.
        Dim answered = AnswerDialogs(Sub(dialog)
                                         dialog.Controls.OfType(Of ComboBox).First(Function(box) box.Text = "").Text = path
                                         dialog.Controls.OfType(Of Button).First(Function(button) button.Text = "Open").PerformClick()
                                     End Sub, Sub() form.btBrowse.PerformClick())
        Assert.Single(answered)
        AssertShowsFile(form, path)
        File.Delete(path)
    End Sub

    <Fact>
    Sub ByteConverterFillsEveryUnitAndRefusesBadInput()
        Dim form = Shown(Of frmByteConverter)()
        Dim boxes = {form.txtBytes, form.txtKilobytes, form.txtMegabytes, form.txtGigabytes, form.txtTerabytes,
                     form.txtPentabytes, form.txtExabytes, form.txtZettabytes, form.txtYottabytes}
        ' Text that is not a number, empty text, no unit selected, 1E40 (above the Decimal range)
        ' and the largest Decimal value in kilobytes must each give the same message and clear all
        ' nine boxes.
        For Each bad In {({"abc", "Megabyte"}), ({"", "Megabyte"}), ({"5", Nothing}), ({"1E40", "Megabyte"}),
                        ({"79228162514264337593543950335", "Kilobyte"})}
            form.txtNumberInput.Text = bad(0)
            form.cmbType.SelectedItem = bad(1)
            Dim answered = AnswerDialogs(Sub(box) box.Close(), Sub() form.btConvert.PerformClick())
            Assert.Equal({"Invalid numeric value"}, answered)
            Assert.All(boxes, Sub(box) Assert.Equal("", box.Text))
        Next
        form.txtNumberInput.Text = "3"
        form.cmbType.SelectedItem = "Megabyte"
        form.btConvert.PerformClick()
        ' 3 megabytes is 3 × 1024 × 1024 = 3145728 bytes and 3 × 1024 = 3072 kilobytes, and 3 /
        ' 1024 = 0.0029296875 gigabytes.
        Assert.Equal({"3145728", "3072", "3", "0.0029296875"}, boxes.Take(4).Select(Function(box) box.Text))
        ' Yottabytes are six steps of 1024 above megabytes, so the expected text is CStr of 3 /
        ' 1024^6 as a Double.
        Assert.Equal(CStr(3 / Math.Pow(1024, 6)), form.txtYottabytes.Text)
        form.cmbType.SelectedItem = "Byte"
        ' The same input read as bytes gives 3 bytes and 3 / 1024 = 0.0029296875 kilobytes.
        form.btConvert.PerformClick()
        Assert.Equal({"3", "0.0029296875"}, boxes.Take(2).Select(Function(box) box.Text))
    End Sub

    <Fact>
    Sub ElementsListsThePeriodicTableAndShowsThePick()
        Dim form = Shown(Of frmElements)()
        ' The 118 entries are in atomic-number order, so each list index is the atomic number
        ' minus one; for example, 35 selects index 34.
        Assert.Equal(118, form.lbElements.Items.Count)
        Assert.Equal({"Hydrogen", "Helium", "Lithium"}, form.lbElements.Items.Cast(Of String).Take(3))
        Assert.Equal("Oganesson", form.lbElements.Items(117))
        For Each pick In {({"35", "Br", "Bromine", "79.904", "NonMetal", "Liquid"}),
                          ({"26", "Fe", "Iron", "55.845", "TransitionMetal", "Solid"}),
                          ({"118", "Og", "Oganesson", "294", "NobleGas", "Synthetic"})}
            form.lbElements.SelectedIndex = CInt(pick(0)) - 1
            ' The boxes hold number, symbol, name, weight, type and form in that order. Type and
            ' form show TypeZ and FormZ member names, and a whole weight like 294 has no decimals.
            Assert.Equal(pick, {form.txtAtomicNumber.Text, form.txtSymbol.Text, form.txtName.Text,
                                form.txtAtomicWeight.Text, form.txtType.Text, form.txtForm.Text})
        Next
    End Sub

    <Fact>
    Sub ViewMenusOpenOrBringForwardAndReopenAfterClose()
        ' cApplicationForms keeps one reference per window kind. A menu click reuses the window in
        ' that slot and makes a new one only when the slot is empty.
        Dim files = Shown(Of frmFileAttributes)()
        files.ElementsToolStripMenuItem.PerformClick()
        Dim elements = cApplicationForms.frmElement
        Assert.True(elements.Visible)
        files.ElementsToolStripMenuItem.PerformClick()
        Assert.Same(elements, cApplicationForms.frmElement)
        Assert.Single(Application.OpenForms.OfType(Of frmElements))

        elements.ByteConvertorToolStripMenuItem.PerformClick()
        Dim bytes = cApplicationForms.frmConvertBytes
        Assert.True(bytes.Visible)
        elements.FileAttributesToolStripMenuItem.PerformClick()
        ' The slot already points at the form the test opened with Shown, not at one made by a
        ' menu.
        Assert.Same(files, cApplicationForms.frmFileAttribute)

        elements.Close()
        ' Closing a window sets its slot back to Nothing, so the next menu click builds a new
        ' instance.
        Assert.Null(cApplicationForms.frmElement)
        bytes.ElementsToolStripMenuItem.PerformClick()
        Assert.NotSame(elements, cApplicationForms.frmElement)
        Assert.True(cApplicationForms.frmElement.Visible)

        files.Close()
        Assert.Null(cApplicationForms.frmFileAttribute)
        bytes.FileAttributesToolStripMenuItem.PerformClick()
        Assert.NotSame(files, cApplicationForms.frmFileAttribute)
        bytes.Close()
        cApplicationForms.frmFileAttribute.ByteConvertorToolStripMenuItem.PerformClick()
        Assert.NotSame(bytes, cApplicationForms.frmConvertBytes)
        cApplicationForms.frmElement.ByteConvertorToolStripMenuItem.PerformClick()
        ' A click from a second window reuses the byte converter just made, leaving only one open.
        Assert.Single(Application.OpenForms.OfType(Of frmByteConverter))
    End Sub

    <Fact>
    Sub ElementCollectionAddsRemovesClearsAndIndexes()
        Dim h As New Element(1, "H", "Hydrogen", 1.008, Element.TypeZ.NonMetal, Element.FormZ.Gas)
        Dim he As New Element(2, "He", "Helium", 4.0026, Element.TypeZ.NobleGas, Element.FormZ.Gas)
        Dim li As New Element(3, "Li", "Lithium", 6.94, Element.TypeZ.AlkaliMetal, Element.FormZ.Solid)
        Dim collection As New ElementCollection({h, he})
        collection.AddElement(li)
        ' Adding he again keeps the duplicate, giving h, he, li, he, so li is at index 2.
        collection.AddElement(he)
        Assert.Same(li, collection(2))
        ' A separate Element with equal values removes nothing, so the count stays 4.
        collection.RemoveElement(New Element(2, "He", "Helium", 4.0026, Element.TypeZ.NobleGas, Element.FormZ.Gas))
        Assert.Equal(4, collection.Count)
        ' Only the first occurrence of he is removed, leaving h, li, he.
        collection.RemoveElement(he)
        Assert.Equal({h, li, he}, collection.Cast(Of Element))
        collection.RemoveElementAt(0)
        Assert.Equal({li, he}, collection.Cast(Of Element))
        collection(1) = h
        Assert.Same(h, collection(1))
        ' With two items left, index 2 is past the end.
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() collection.RemoveElementAt(2))
        collection.ClearElements()
        Assert.Equal(0, collection.Count)
    End Sub
End Class
