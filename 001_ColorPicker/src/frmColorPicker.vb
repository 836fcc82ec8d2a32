''' <summary>
''' Four track bars each rebuild one ARGB colour from all four current values whenever any of them
''' scrolls, show their own channel in a label, and hand the colour to colorControl to paint
''' Button1's background.
''' </summary>
Public Class frmColorPicker

    ''' <summary>
    ''' Shared by all four scroll handlers; each one rebuilds it from every bar, so the other
    ''' channels always match their bars.
    ''' </summary>
    Dim textboxColor As Color 'Different method of attacking colour setting... I like this one!!

    Private Sub tbAlpha_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAlpha.Scroll

        ' FromArgb throws if any value falls outside 0–255, so the bar ranges must stay inside it;
        ' alpha 128, red 255, green 0 and blue 0 gives half-transparent red.
        textboxColor = Color.FromArgb(tbAlpha.Value, tbRed.Value, tbGreen.Value, tbBlue.Value)
        lblAlpha.Text = "Alpha " & textboxColor.A
        colorControl(Button1, textboxColor)


    End Sub

    Private Sub tbRed_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRed.Scroll

        textboxColor = Color.FromArgb(tbAlpha.Value, tbRed.Value, tbGreen.Value, tbBlue.Value)
        lblRed.Text = " Red " & textboxColor.R
        colorControl(Button1, textboxColor)

    End Sub

    Private Sub tbGreen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbGreen.Scroll

        textboxColor = Color.FromArgb(tbAlpha.Value, tbRed.Value, tbGreen.Value, tbBlue.Value)
        lblGreen.Text = " Green " & textboxColor.G
        colorControl(Button1, textboxColor)

    End Sub

    Private Sub tbBlue_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbBlue.Scroll

        textboxColor = Color.FromArgb(tbAlpha.Value, tbRed.Value, tbGreen.Value, tbBlue.Value)
        lblBlue.Text = " Blue " & textboxColor.B
        colorControl(Button1, textboxColor)


    End Sub
    Private Sub frmColorPicker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This style is set on the form itself, not on Button1.
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        Button1.UseCompatibleTextRendering = True

    End Sub

    ''' <summary>
    ''' Only sets BackColor, so it works for any control passed in.
    ''' </summary>
    Public Sub colorControl(ByVal control As Control, ByVal newColor As Color)

        control.BackColor = newColor

    End Sub
End Class
