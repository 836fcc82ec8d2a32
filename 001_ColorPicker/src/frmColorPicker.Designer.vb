<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColorPicker
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbBlue = New System.Windows.Forms.TrackBar()
        Me.tbGreen = New System.Windows.Forms.TrackBar()
        Me.tbRed = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbAlpha = New System.Windows.Forms.TrackBar()
        Me.lblAlpha1 = New System.Windows.Forms.Label()
        Me.txtColorBox = New System.Windows.Forms.TextBox()
        Me.lblRed = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblAlpha = New System.Windows.Forms.Label()
        Me.lblGreen = New System.Windows.Forms.Label()
        Me.lblBlue = New System.Windows.Forms.Label()
        CType(Me.tbBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBlue
        '
        Me.tbBlue.Location = New System.Drawing.Point(286, 334)
        Me.tbBlue.Maximum = 255
        Me.tbBlue.Name = "tbBlue"
        Me.tbBlue.Size = New System.Drawing.Size(152, 45)
        Me.tbBlue.TabIndex = 15
        Me.tbBlue.TickFrequency = 8
        '
        'tbGreen
        '
        Me.tbGreen.Location = New System.Drawing.Point(286, 276)
        Me.tbGreen.Maximum = 255
        Me.tbGreen.Name = "tbGreen"
        Me.tbGreen.Size = New System.Drawing.Size(152, 45)
        Me.tbGreen.TabIndex = 14
        Me.tbGreen.TickFrequency = 8
        '
        'tbRed
        '
        Me.tbRed.Location = New System.Drawing.Point(286, 218)
        Me.tbRed.Maximum = 255
        Me.tbRed.Name = "tbRed"
        Me.tbRed.Size = New System.Drawing.Size(152, 45)
        Me.tbRed.TabIndex = 13
        Me.tbRed.TickFrequency = 8
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(189, 342)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Blue"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(189, 284)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Green"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(189, 226)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Red"
        '
        'tbAlpha
        '
        Me.tbAlpha.Location = New System.Drawing.Point(286, 160)
        Me.tbAlpha.Maximum = 255
        Me.tbAlpha.Name = "tbAlpha"
        Me.tbAlpha.Size = New System.Drawing.Size(152, 45)
        Me.tbAlpha.TabIndex = 17
        Me.tbAlpha.TickFrequency = 8
        '
        'lblAlpha1
        '
        Me.lblAlpha1.Location = New System.Drawing.Point(189, 168)
        Me.lblAlpha1.Name = "lblAlpha1"
        Me.lblAlpha1.Size = New System.Drawing.Size(100, 23)
        Me.lblAlpha1.TabIndex = 16
        Me.lblAlpha1.Text = "Alpha"
        '
        'txtColorBox
        '
        Me.txtColorBox.Location = New System.Drawing.Point(69, 29)
        Me.txtColorBox.Multiline = True
        Me.txtColorBox.Name = "txtColorBox"
        Me.txtColorBox.Size = New System.Drawing.Size(220, 100)
        Me.txtColorBox.TabIndex = 18
        '
        'lblRed
        '
        Me.lblRed.AutoSize = True
        Me.lblRed.Location = New System.Drawing.Point(366, 60)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(27, 13)
        Me.lblRed.TabIndex = 19
        Me.lblRed.Text = "Red"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(55, 284)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Color"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblAlpha
        '
        Me.lblAlpha.AutoSize = True
        Me.lblAlpha.Location = New System.Drawing.Point(366, 32)
        Me.lblAlpha.Name = "lblAlpha"
        Me.lblAlpha.Size = New System.Drawing.Size(34, 13)
        Me.lblAlpha.TabIndex = 21
        Me.lblAlpha.Text = "Alpha"
        '
        'lblGreen
        '
        Me.lblGreen.AutoSize = True
        Me.lblGreen.Location = New System.Drawing.Point(366, 88)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.Size = New System.Drawing.Size(36, 13)
        Me.lblGreen.TabIndex = 22
        Me.lblGreen.Text = "Green"
        '
        'lblBlue
        '
        Me.lblBlue.AutoSize = True
        Me.lblBlue.Location = New System.Drawing.Point(366, 116)
        Me.lblBlue.Name = "lblBlue"
        Me.lblBlue.Size = New System.Drawing.Size(28, 13)
        Me.lblBlue.TabIndex = 23
        Me.lblBlue.Text = "Blue"
        '
        'frmColorPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 431)
        Me.Controls.Add(Me.lblBlue)
        Me.Controls.Add(Me.lblGreen)
        Me.Controls.Add(Me.lblAlpha)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblRed)
        Me.Controls.Add(Me.txtColorBox)
        Me.Controls.Add(Me.tbAlpha)
        Me.Controls.Add(Me.lblAlpha1)
        Me.Controls.Add(Me.tbBlue)
        Me.Controls.Add(Me.tbGreen)
        Me.Controls.Add(Me.tbRed)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmColorPicker"
        Me.Text = "frmColorPicker"
        CType(Me.tbBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbBlue As System.Windows.Forms.TrackBar
    Friend WithEvents tbGreen As System.Windows.Forms.TrackBar
    Friend WithEvents tbRed As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbAlpha As System.Windows.Forms.TrackBar
    Friend WithEvents lblAlpha1 As System.Windows.Forms.Label
    Friend WithEvents txtColorBox As System.Windows.Forms.TextBox
    Friend WithEvents lblRed As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblAlpha As System.Windows.Forms.Label
    Friend WithEvents lblGreen As System.Windows.Forms.Label
    Friend WithEvents lblBlue As System.Windows.Forms.Label

End Class
