Imports ColorPicker

Public Class ColorPickerTests
    ''' <summary>
    ''' Shows the form before the test drives it, so its controls have handles and respond as they
    ''' would in a running window.
    ''' </summary>
    Private Function StartSwitcher() As frmColorSwitcher
        Dim form As New frmColorSwitcher
        form.Show()
        Return form
    End Function

    <Fact>
    Sub SlidersColourTheBoxAndWriteTheStatus()
        Using form = StartSwitcher()
            form.SlRed.Value = 200
            ' A TrackBar raises Scroll only when the user moves it, not when Value is set in code,
            ' so each new value is followed by raising Scroll to run the handler.
            Raise(form.SlRed, "OnScroll")
            form.SlGreen.Value = 100
            Raise(form.SlGreen, "OnScroll")
            form.SlBlue.Value = 50
            Raise(form.SlBlue, "OnScroll")
            ' Each slider sets one channel of the box colour. Comparing ToArgb checks the channel
            ' numbers only, not whether the Color is a named one.
            Assert.Equal(Color.FromArgb(200, 100, 50).ToArgb, form.tfColorBackground.BackColor.ToArgb)
            Assert.Equal("Red 200         Green 100         Blue 50", form.lblStatus.Text)
        End Using
    End Sub

    <Fact>
    Sub ColourListHoldsKnownColorsAndAPickColoursTheBox()
        Using form = StartSwitcher()
            ' The list holds every KnownColor name in enum order, so Orange can be found by its
            ' name.
            Assert.Equal([Enum].GetNames(GetType(KnownColor)), form.cmbColor.Items.Cast(Of String).ToArray)
            form.cmbColor.SelectedIndex = form.cmbColor.Items.IndexOf("Orange")
            Assert.Equal(Color.Orange.ToArgb, form.tfColorBackground.BackColor.ToArgb)
            Assert.Equal("Red 255         Green 165         Blue 0", form.lblStatus.Text)
        End Using
    End Sub

    <Fact>
    Sub FontChosenInTheDialogGoesOnTheBox()
        Using form = StartSwitcher()
            Dim chosen As New Font(FontFamily.GenericSerif, 20)
            ' Answers the font dialog in place of a user by setting the chosen font and then OK;
            ' Assert.Single below checks that only one dialog came up.
            Dim answered = AnswerDialogs(Sub(dialog)
                                             form.FontDialog1.Font = chosen
                                             dialog.DialogResult = DialogResult.OK
                                         End Sub, Sub() form.buttonFont.PerformClick())
            Assert.Single(answered)
            Assert.Equal(chosen, form.tfColorBackground.Font)
        End Using
    End Sub

    <Fact>
    Sub GoToColorPickerOpensANewWindowEachClick()
        Using form = StartSwitcher()
            form.btnColorPicker.PerformClick()
            form.btnColorPicker.PerformClick()
            Dim pickers = Application.OpenForms.OfType(Of frmColorPicker).ToList
            Assert.Equal(2, pickers.Count)
            Assert.NotSame(pickers(0), pickers(1))
            ' Closes the pickers so they do not stay open into later tests.
            pickers.ForEach(Sub(p) p.Close())
        End Using
    End Sub

    <Fact>
    Sub PickerSlidersColourButton1AndOnlyTheirOwnLabel()
        Using picker As New frmColorPicker
            picker.Show()
            picker.tbAlpha.Value = 255
            Raise(picker.tbAlpha, "OnScroll")
            picker.tbRed.Value = 10
            Raise(picker.tbRed, "OnScroll")
            Assert.Equal(Color.FromArgb(255, 10, 0, 0), picker.Button1.BackColor)
            Assert.Equal("Alpha 255", picker.lblAlpha.Text)
            ' The handler writes a leading space before Red and Blue but not before Alpha. Green,
            ' never moved, is checked only after trimming.
            Assert.Equal(" Red 10", picker.lblRed.Text)
            Assert.Equal("Green", picker.lblGreen.Text.Trim)
            picker.tbBlue.Value = 30
            Raise(picker.tbBlue, "OnScroll")
            Assert.Equal(Color.FromArgb(255, 10, 0, 30), picker.Button1.BackColor)
            ' Moving blue leaves the red label as it was, so each slider rewrites only its own
            ' label.
            Assert.Equal(" Red 10", picker.lblRed.Text)
            Assert.Equal(" Blue 30", picker.lblBlue.Text)
        End Using
    End Sub
End Class
