''' <summary>
''' Previews a color on tfColorBackground and shows its red, green and blue values in lblStatus. The
''' color comes either from three RGB sliders, whose scroll handlers all go through getCurrentColor,
''' or from a KnownColor name picked in cmbColor, whose components are read back after applying it.
''' The form also changes the preview font through FontDialog1 and opens separate frmColorPicker
''' windows.
''' </summary>
Public Class frmColorSwitcher

    <STAThread()> _
    Public Shared Sub Main()
        ' Runs the form's default instance, so the application ends when this form closes.
        System.Windows.Forms.Application.Run(ColorPicker.frmColorSwitcher)
    End Sub

    Private Sub frmColorSwitcher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Fill out combo box with colors
        Dim Name As String
        ' Each KnownColor name is accepted by Color.FromName, which the selection handler relies
        ' on.
        Dim Names() As String = [Enum].GetNames(GetType(KnownColor))

        For Each Name In Names
            cmbColor.Items.Add(Name)
        Next
    End Sub

    Private Sub SlRed_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlRed.Scroll
        getCurrentColor()
    End Sub

    Private Sub SlGreen_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlGreen.Scroll
        getCurrentColor()
    End Sub

    Private Sub SlBlue_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlBlue.Scroll
        getCurrentColor()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole color from all three slider positions; Color.FromArgb throws unless each
    ''' value lies in 0 to 255, so slider ranges must stay inside it.
    ''' </summary>
    Sub getCurrentColor()
        Dim iRed, iGreen, iBlue As Integer

        iRed = SlRed.Value
        iGreen = SlGreen.Value
        iBlue = SlBlue.Value
        'Set properties of form field
        tfColorBackground.BackColor = Color.FromArgb(iRed, iGreen, iBlue)
        'display the info
        lblStatus.Text = "Red " & iRed.ToString & _
        "         Green " & iGreen.ToString & _
        "         Blue " & iBlue.ToString
    End Sub

    Private Sub cmbColor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbColor.SelectedIndexChanged
        ' Any exception here is swallowed, leaving the status text as it was.
        Try
            Dim iRed, iGreen, iBlue As Byte
            Dim clrChoosenColor As Color
            'Set properties of form field
            tfColorBackground.BackColor = Color.FromName(cmbColor.Text)
            'convert to rgb
            clrChoosenColor = tfColorBackground.BackColor
            ' Choosing Red shows Red 255, Green 0, Blue 0; the sliders are not moved, so the next
            ' scroll replaces this color.
            iRed = clrChoosenColor.R
            iGreen = clrChoosenColor.G
            iBlue = clrChoosenColor.B
            'display it
            lblStatus.Text = "Red " & iRed.ToString & _
            "         Green " & iGreen.ToString & _
            "         Blue " & iBlue.ToString

        Catch ex As Exception
        End Try
    End Sub

    Private Sub buttonFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttonFont.Click
        Try
            With FontDialog1
                ' The dialog opens on the current font, which is replaced only when OK is pressed.
                .Font = tfColorBackground.Font
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    tfColorBackground.Font = .Font
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnColorPicker_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColorPicker.Click
        ' Opens a new, non-modal picker on every click, so several can be open at once.
        Dim frmColorPicker As New frmColorPicker
        frmColorPicker.Show()
    End Sub
End Class
