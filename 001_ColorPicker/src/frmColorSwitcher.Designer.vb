<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColorSwitcher
    Inherits System.Windows.Forms.Form

    'Form Overrides Dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents grpRGB As System.Windows.Forms.GroupBox
    Friend WithEvents SlBlue As System.Windows.Forms.TrackBar
    Friend WithEvents SlGreen As System.Windows.Forms.TrackBar
    Friend WithEvents SlRed As System.Windows.Forms.TrackBar
    Friend WithEvents lblBlue As System.Windows.Forms.Label
    Friend WithEvents lblGreen As System.Windows.Forms.Label
    Friend WithEvents lblRed As System.Windows.Forms.Label
    Friend WithEvents grpChooser As System.Windows.Forms.GroupBox
    Friend WithEvents tfColorBackground As System.Windows.Forms.TextBox
    Friend WithEvents buttonFont As System.Windows.Forms.Button
    Friend WithEvents cmbColor As System.Windows.Forms.ComboBox
    Friend WithEvents btnColorPicker As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblStatus = New System.Windows.Forms.Label
        Me.grpRGB = New System.Windows.Forms.GroupBox
        Me.SlBlue = New System.Windows.Forms.TrackBar
        Me.SlGreen = New System.Windows.Forms.TrackBar
        Me.SlRed = New System.Windows.Forms.TrackBar
        Me.lblBlue = New System.Windows.Forms.Label
        Me.lblGreen = New System.Windows.Forms.Label
        Me.lblRed = New System.Windows.Forms.Label
        Me.grpChooser = New System.Windows.Forms.GroupBox
        Me.cmbColor = New System.Windows.Forms.ComboBox
        Me.tfColorBackground = New System.Windows.Forms.TextBox
        Me.buttonFont = New System.Windows.Forms.Button
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.btnColorPicker = New System.Windows.Forms.Button
        Me.grpRGB.SuspendLayout()
        CType(Me.SlBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlRed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChooser.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblStatus
        '
        Me.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatus.Location = New System.Drawing.Point(256, 492)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(280, 23)
        Me.lblStatus.TabIndex = 0
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpRGB
        '
        Me.grpRGB.Controls.Add(Me.SlBlue)
        Me.grpRGB.Controls.Add(Me.SlGreen)
        Me.grpRGB.Controls.Add(Me.SlRed)
        Me.grpRGB.Controls.Add(Me.lblBlue)
        Me.grpRGB.Controls.Add(Me.lblGreen)
        Me.grpRGB.Controls.Add(Me.lblRed)
        Me.grpRGB.Location = New System.Drawing.Point(44, 204)
        Me.grpRGB.Name = "grpRGB"
        Me.grpRGB.Size = New System.Drawing.Size(336, 232)
        Me.grpRGB.TabIndex = 2
        Me.grpRGB.TabStop = False
        Me.grpRGB.Text = "Choose RGB Color"
        '
        'SlBlue
        '
        Me.SlBlue.BackColor = System.Drawing.SystemColors.Control
        Me.SlBlue.Location = New System.Drawing.Point(152, 152)
        Me.SlBlue.Maximum = 255
        Me.SlBlue.Name = "SlBlue"
        Me.SlBlue.Size = New System.Drawing.Size(160, 45)
        Me.SlBlue.TabIndex = 5
        Me.SlBlue.TickFrequency = 10
        '
        'SlGreen
        '
        Me.SlGreen.BackColor = System.Drawing.SystemColors.Control
        Me.SlGreen.Location = New System.Drawing.Point(152, 92)
        Me.SlGreen.Maximum = 255
        Me.SlGreen.Name = "SlGreen"
        Me.SlGreen.Size = New System.Drawing.Size(160, 45)
        Me.SlGreen.TabIndex = 4
        Me.SlGreen.TickFrequency = 10
        '
        'SlRed
        '
        Me.SlRed.BackColor = System.Drawing.SystemColors.Control
        Me.SlRed.Location = New System.Drawing.Point(152, 32)
        Me.SlRed.Maximum = 255
        Me.SlRed.Name = "SlRed"
        Me.SlRed.Size = New System.Drawing.Size(160, 45)
        Me.SlRed.TabIndex = 3
        Me.SlRed.TickFrequency = 10
        '
        'lblBlue
        '
        Me.lblBlue.Location = New System.Drawing.Point(24, 160)
        Me.lblBlue.Name = "lblBlue"
        Me.lblBlue.Size = New System.Drawing.Size(60, 20)
        Me.lblBlue.TabIndex = 3
        Me.lblBlue.Text = "Blue"
        Me.lblBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGreen
        '
        Me.lblGreen.Location = New System.Drawing.Point(24, 100)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.Size = New System.Drawing.Size(60, 20)
        Me.lblGreen.TabIndex = 2
        Me.lblGreen.Text = "Green"
        Me.lblGreen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRed
        '
        Me.lblRed.Location = New System.Drawing.Point(24, 40)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(60, 20)
        Me.lblRed.TabIndex = 1
        Me.lblRed.Text = "Red"
        Me.lblRed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpChooser
        '
        Me.grpChooser.Controls.Add(Me.cmbColor)
        Me.grpChooser.Location = New System.Drawing.Point(412, 204)
        Me.grpChooser.Name = "grpChooser"
        Me.grpChooser.Size = New System.Drawing.Size(336, 232)
        Me.grpChooser.TabIndex = 6
        Me.grpChooser.TabStop = False
        Me.grpChooser.Text = "Choose Color"
        '
        'cmbColor
        '
        Me.cmbColor.Location = New System.Drawing.Point(108, 106)
        Me.cmbColor.Name = "cmbColor"
        Me.cmbColor.Size = New System.Drawing.Size(121, 21)
        Me.cmbColor.TabIndex = 7
        Me.cmbColor.Text = "Color"
        '
        'tfColorBackground
        '
        Me.tfColorBackground.Location = New System.Drawing.Point(300, 52)
        Me.tfColorBackground.Multiline = True
        Me.tfColorBackground.Name = "tfColorBackground"
        Me.tfColorBackground.Size = New System.Drawing.Size(192, 112)
        Me.tfColorBackground.TabIndex = 0
        Me.tfColorBackground.Text = "Color Choosen"
        Me.tfColorBackground.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'buttonFont
        '
        Me.buttonFont.Location = New System.Drawing.Point(604, 76)
        Me.buttonFont.Name = "buttonFont"
        Me.buttonFont.Size = New System.Drawing.Size(75, 23)
        Me.buttonFont.TabIndex = 1
        Me.buttonFont.Text = "Select Font"
        '
        'btnColorPicker
        '
        Me.btnColorPicker.Location = New System.Drawing.Point(334, 531)
        Me.btnColorPicker.Name = "btnColorPicker"
        Me.btnColorPicker.Size = New System.Drawing.Size(124, 23)
        Me.btnColorPicker.TabIndex = 8
        Me.btnColorPicker.Text = "Go To Color Picker"
        Me.btnColorPicker.UseVisualStyleBackColor = True
        '
        'frmColorSwitcher
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.btnColorPicker)
        Me.Controls.Add(Me.grpRGB)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.grpChooser)
        Me.Controls.Add(Me.buttonFont)
        Me.Controls.Add(Me.tfColorBackground)
        Me.Name = "frmColorSwitcher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Color Switcher"
        Me.grpRGB.ResumeLayout(False)
        Me.grpRGB.PerformLayout()
        CType(Me.SlBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlRed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChooser.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
