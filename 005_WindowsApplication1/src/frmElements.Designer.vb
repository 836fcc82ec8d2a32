<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmElements
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.lbElements = New System.Windows.Forms.ListBox
        Me.lblAtomicNumber = New System.Windows.Forms.Label
        Me.txtAtomicNumber = New System.Windows.Forms.TextBox
        Me.lblSymbol = New System.Windows.Forms.Label
        Me.txtSymbol = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblAtomicWeight = New System.Windows.Forms.Label
        Me.txtAtomicWeight = New System.Windows.Forms.TextBox
        Me.lblType = New System.Windows.Forms.Label
        Me.txtType = New System.Windows.Forms.TextBox
        Me.lblForm = New System.Windows.Forms.Label
        Me.txtForm = New System.Windows.Forms.TextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FileAttributesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ByteConvertorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbElements
        '
        Me.lbElements.Location = New System.Drawing.Point(24, 40)
        Me.lbElements.Name = "lbElements"
        Me.lbElements.Size = New System.Drawing.Size(200, 264)
        Me.lbElements.TabIndex = 0
        '
        'lblAtomicNumber
        '
        Me.lblAtomicNumber.Location = New System.Drawing.Point(260, 63)
        Me.lblAtomicNumber.Name = "lblAtomicNumber"
        Me.lblAtomicNumber.Size = New System.Drawing.Size(100, 20)
        Me.lblAtomicNumber.Text = "Atomic Number"
        '
        'txtAtomicNumber
        '
        Me.txtAtomicNumber.Location = New System.Drawing.Point(370, 60)
        Me.txtAtomicNumber.Name = "txtAtomicNumber"
        Me.txtAtomicNumber.ReadOnly = True
        Me.txtAtomicNumber.Size = New System.Drawing.Size(200, 20)
        Me.txtAtomicNumber.TabIndex = 1
        '
        'lblSymbol
        '
        Me.lblSymbol.Location = New System.Drawing.Point(260, 103)
        Me.lblSymbol.Name = "lblSymbol"
        Me.lblSymbol.Size = New System.Drawing.Size(100, 20)
        Me.lblSymbol.Text = "Symbol"
        '
        'txtSymbol
        '
        Me.txtSymbol.Location = New System.Drawing.Point(370, 100)
        Me.txtSymbol.Name = "txtSymbol"
        Me.txtSymbol.ReadOnly = True
        Me.txtSymbol.Size = New System.Drawing.Size(200, 20)
        Me.txtSymbol.TabIndex = 2
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(260, 143)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(100, 20)
        Me.lblName.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(370, 140)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(200, 20)
        Me.txtName.TabIndex = 3
        '
        'lblAtomicWeight
        '
        Me.lblAtomicWeight.Location = New System.Drawing.Point(260, 183)
        Me.lblAtomicWeight.Name = "lblAtomicWeight"
        Me.lblAtomicWeight.Size = New System.Drawing.Size(100, 20)
        Me.lblAtomicWeight.Text = "Atomic Weight"
        '
        'txtAtomicWeight
        '
        Me.txtAtomicWeight.Location = New System.Drawing.Point(370, 180)
        Me.txtAtomicWeight.Name = "txtAtomicWeight"
        Me.txtAtomicWeight.ReadOnly = True
        Me.txtAtomicWeight.Size = New System.Drawing.Size(200, 20)
        Me.txtAtomicWeight.TabIndex = 4
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(260, 223)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(100, 20)
        Me.lblType.Text = "Type"
        '
        'txtType
        '
        Me.txtType.Location = New System.Drawing.Point(370, 220)
        Me.txtType.Name = "txtType"
        Me.txtType.ReadOnly = True
        Me.txtType.Size = New System.Drawing.Size(200, 20)
        Me.txtType.TabIndex = 5
        '
        'lblForm
        '
        Me.lblForm.Location = New System.Drawing.Point(260, 263)
        Me.lblForm.Name = "lblForm"
        Me.lblForm.Size = New System.Drawing.Size(100, 20)
        Me.lblForm.Text = "Form"
        '
        'txtForm
        '
        Me.txtForm.Location = New System.Drawing.Point(370, 260)
        Me.txtForm.Name = "txtForm"
        Me.txtForm.ReadOnly = True
        Me.txtForm.Size = New System.Drawing.Size(200, 20)
        Me.txtForm.TabIndex = 6
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(600, 24)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileAttributesToolStripMenuItem, Me.ByteConvertorToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'FileAttributesToolStripMenuItem
        '
        Me.FileAttributesToolStripMenuItem.Name = "FileAttributesToolStripMenuItem"
        Me.FileAttributesToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.FileAttributesToolStripMenuItem.Text = "File Attributes"
        '
        'ByteConvertorToolStripMenuItem
        '
        Me.ByteConvertorToolStripMenuItem.Name = "ByteConvertorToolStripMenuItem"
        Me.ByteConvertorToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ByteConvertorToolStripMenuItem.Text = "Byte Converter"
        '
        'frmElements
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(600, 330)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lbElements)
        Me.Controls.Add(Me.lblAtomicNumber)
        Me.Controls.Add(Me.txtAtomicNumber)
        Me.Controls.Add(Me.lblSymbol)
        Me.Controls.Add(Me.txtSymbol)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblAtomicWeight)
        Me.Controls.Add(Me.txtAtomicWeight)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.lblForm)
        Me.Controls.Add(Me.txtForm)
        Me.MaximizeBox = False
        Me.Name = "frmElements"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elements"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbElements As System.Windows.Forms.ListBox
    Friend WithEvents lblAtomicNumber As System.Windows.Forms.Label
    Friend WithEvents txtAtomicNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblSymbol As System.Windows.Forms.Label
    Friend WithEvents txtSymbol As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblAtomicWeight As System.Windows.Forms.Label
    Friend WithEvents txtAtomicWeight As System.Windows.Forms.TextBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents lblForm As System.Windows.Forms.Label
    Friend WithEvents txtForm As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileAttributesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByteConvertorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
