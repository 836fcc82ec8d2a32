<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmByteConverter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.txtNumberInput = New System.Windows.Forms.TextBox
        Me.grpSizes = New System.Windows.Forms.GroupBox
        Me.txtYottabytes = New System.Windows.Forms.TextBox
        Me.txtZettabytes = New System.Windows.Forms.TextBox
        Me.txtExabytes = New System.Windows.Forms.TextBox
        Me.txtPentabytes = New System.Windows.Forms.TextBox
        Me.txtTerabytes = New System.Windows.Forms.TextBox
        Me.txtGigabytes = New System.Windows.Forms.TextBox
        Me.txtMegabytes = New System.Windows.Forms.TextBox
        Me.txtKilobytes = New System.Windows.Forms.TextBox
        Me.txtBytes = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btConvert = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ElementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FileAttributesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.grpSizes.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbType
        '
        Me.cmbType.Location = New System.Drawing.Point(355, 56)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(121, 24)
        Me.cmbType.TabIndex = 0
        Me.cmbType.Text = "Choose Type"
        '
        'txtNumberInput
        '
        Me.txtNumberInput.Location = New System.Drawing.Point(195, 55)
        Me.txtNumberInput.Name = "txtNumberInput"
        Me.txtNumberInput.Size = New System.Drawing.Size(152, 22)
        Me.txtNumberInput.TabIndex = 1
        Me.txtNumberInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpSizes
        '
        Me.grpSizes.Controls.Add(Me.txtYottabytes)
        Me.grpSizes.Controls.Add(Me.txtZettabytes)
        Me.grpSizes.Controls.Add(Me.txtExabytes)
        Me.grpSizes.Controls.Add(Me.txtPentabytes)
        Me.grpSizes.Controls.Add(Me.txtTerabytes)
        Me.grpSizes.Controls.Add(Me.txtGigabytes)
        Me.grpSizes.Controls.Add(Me.txtMegabytes)
        Me.grpSizes.Controls.Add(Me.txtKilobytes)
        Me.grpSizes.Controls.Add(Me.txtBytes)
        Me.grpSizes.Controls.Add(Me.Label9)
        Me.grpSizes.Controls.Add(Me.Label8)
        Me.grpSizes.Controls.Add(Me.Label7)
        Me.grpSizes.Controls.Add(Me.Label6)
        Me.grpSizes.Controls.Add(Me.Label5)
        Me.grpSizes.Controls.Add(Me.Label4)
        Me.grpSizes.Controls.Add(Me.Label3)
        Me.grpSizes.Controls.Add(Me.Label2)
        Me.grpSizes.Controls.Add(Me.Label1)
        Me.grpSizes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSizes.Location = New System.Drawing.Point(88, 127)
        Me.grpSizes.Name = "grpSizes"
        Me.grpSizes.Size = New System.Drawing.Size(616, 384)
        Me.grpSizes.TabIndex = 2
        Me.grpSizes.TabStop = False
        Me.grpSizes.Text = "Converted Sizes"
        '
        'txtYottabytes
        '
        Me.txtYottabytes.Location = New System.Drawing.Point(300, 333)
        Me.txtYottabytes.Name = "txtYottabytes"
        Me.txtYottabytes.Size = New System.Drawing.Size(208, 22)
        Me.txtYottabytes.TabIndex = 17
        Me.txtYottabytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZettabytes
        '
        Me.txtZettabytes.Location = New System.Drawing.Point(300, 295)
        Me.txtZettabytes.Name = "txtZettabytes"
        Me.txtZettabytes.Size = New System.Drawing.Size(208, 22)
        Me.txtZettabytes.TabIndex = 16
        Me.txtZettabytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExabytes
        '
        Me.txtExabytes.Location = New System.Drawing.Point(300, 257)
        Me.txtExabytes.Name = "txtExabytes"
        Me.txtExabytes.Size = New System.Drawing.Size(208, 22)
        Me.txtExabytes.TabIndex = 15
        Me.txtExabytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPentabytes
        '
        Me.txtPentabytes.Location = New System.Drawing.Point(300, 219)
        Me.txtPentabytes.Name = "txtPentabytes"
        Me.txtPentabytes.Size = New System.Drawing.Size(208, 22)
        Me.txtPentabytes.TabIndex = 14
        Me.txtPentabytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTerabytes
        '
        Me.txtTerabytes.Location = New System.Drawing.Point(300, 181)
        Me.txtTerabytes.Name = "txtTerabytes"
        Me.txtTerabytes.Size = New System.Drawing.Size(208, 22)
        Me.txtTerabytes.TabIndex = 13
        Me.txtTerabytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGigabytes
        '
        Me.txtGigabytes.Location = New System.Drawing.Point(300, 143)
        Me.txtGigabytes.Name = "txtGigabytes"
        Me.txtGigabytes.Size = New System.Drawing.Size(208, 22)
        Me.txtGigabytes.TabIndex = 12
        Me.txtGigabytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMegabytes
        '
        Me.txtMegabytes.Location = New System.Drawing.Point(300, 105)
        Me.txtMegabytes.Name = "txtMegabytes"
        Me.txtMegabytes.Size = New System.Drawing.Size(208, 22)
        Me.txtMegabytes.TabIndex = 11
        Me.txtMegabytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKilobytes
        '
        Me.txtKilobytes.Location = New System.Drawing.Point(300, 67)
        Me.txtKilobytes.Name = "txtKilobytes"
        Me.txtKilobytes.Size = New System.Drawing.Size(208, 22)
        Me.txtKilobytes.TabIndex = 10
        Me.txtKilobytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBytes
        '
        Me.txtBytes.Location = New System.Drawing.Point(300, 29)
        Me.txtBytes.Name = "txtBytes"
        Me.txtBytes.Size = New System.Drawing.Size(208, 22)
        Me.txtBytes.TabIndex = 9
        Me.txtBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(108, 333)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Yottabytes"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(108, 295)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Zettabytes"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(108, 219)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Pentabytes"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(108, 257)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Exabytes"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(108, 181)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Terabytes"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(108, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Gigabytes"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(108, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Megabytes"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(108, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Kilobytes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(108, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bytes"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btConvert
        '
        Me.btConvert.Location = New System.Drawing.Point(523, 56)
        Me.btConvert.Name = "btConvert"
        Me.btConvert.Size = New System.Drawing.Size(75, 23)
        Me.btConvert.TabIndex = 3
        Me.btConvert.Text = "Convert"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElementsToolStripMenuItem, Me.FileAttributesToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ElementsToolStripMenuItem
        '
        Me.ElementsToolStripMenuItem.Name = "ElementsToolStripMenuItem"
        Me.ElementsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ElementsToolStripMenuItem.Text = "Elements"
        '
        'FileAttributesToolStripMenuItem
        '
        Me.FileAttributesToolStripMenuItem.Name = "FileAttributesToolStripMenuItem"
        Me.FileAttributesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FileAttributesToolStripMenuItem.Text = "File Attributes"
        '
        'frmByteConverter
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btConvert)
        Me.Controls.Add(Me.grpSizes)
        Me.Controls.Add(Me.txtNumberInput)
        Me.Controls.Add(Me.cmbType)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "frmByteConverter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Convert Size"
        Me.grpSizes.ResumeLayout(False)
        Me.grpSizes.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents txtNumberInput As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpSizes As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtBytes As System.Windows.Forms.TextBox
    Friend WithEvents txtKilobytes As System.Windows.Forms.TextBox
    Friend WithEvents txtMegabytes As System.Windows.Forms.TextBox
    Friend WithEvents txtGigabytes As System.Windows.Forms.TextBox
    Friend WithEvents txtTerabytes As System.Windows.Forms.TextBox
    Friend WithEvents txtPentabytes As System.Windows.Forms.TextBox
    Friend WithEvents txtExabytes As System.Windows.Forms.TextBox
    Friend WithEvents txtZettabytes As System.Windows.Forms.TextBox
    Friend WithEvents txtYottabytes As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileAttributesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btConvert As System.Windows.Forms.Button
End Class
