<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEditCd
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
            'release form on close
            cApplicationForms.frmEditCd = Nothing
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEditCd))
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.txtArtistName = New System.Windows.Forms.TextBox
        Me.txtAlbumName = New System.Windows.Forms.TextBox
        Me.lblArtistName = New System.Windows.Forms.Label
        Me.lblAlbumName = New System.Windows.Forms.Label
        Me.lblAlbumYear = New System.Windows.Forms.Label
        Me.txtAlbumYear = New System.Windows.Forms.TextBox
        Me.lblGenre = New System.Windows.Forms.Label
        Me.lblBandMembers = New System.Windows.Forms.Label
        Me.lblSongs = New System.Windows.Forms.Label
        Me.txtBandMembers = New System.Windows.Forms.TextBox
        Me.txtSongs = New System.Windows.Forms.TextBox
        Me.cboGenre = New System.Windows.Forms.ComboBox
        Me.lbBandMembers = New System.Windows.Forms.ListBox
        Me.lbSongs = New System.Windows.Forms.ListBox
        Me.cmdAddSong = New System.Windows.Forms.Button
        Me.cmdAddBandMembers = New System.Windows.Forms.Button
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.txtLengthOfDisc = New System.Windows.Forms.TextBox
        Me.lblLength = New System.Windows.Forms.Label
        Me.lblComment = New System.Windows.Forms.Label
        Me.btnClearAll = New System.Windows.Forms.Button
        Me.btnClearMembers1 = New System.Windows.Forms.Button
        Me.btnClearSongs = New System.Windows.Forms.Button
        Me.lbCdList = New System.Windows.Forms.ListBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.AddEditMenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddEditCdListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CDListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.timerSplash = New System.Windows.Forms.Timer(Me.components)
        Me.AddEditMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdSave.Location = New System.Drawing.Point(324, 339)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSave.TabIndex = 14
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdExit.Location = New System.Drawing.Point(633, 339)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 23)
        Me.cmdExit.TabIndex = 16
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'txtArtistName
        '
        Me.txtArtistName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtArtistName.Location = New System.Drawing.Point(273, 53)
        Me.txtArtistName.Name = "txtArtistName"
        Me.txtArtistName.Size = New System.Drawing.Size(100, 20)
        Me.txtArtistName.TabIndex = 0
        '
        'txtAlbumName
        '
        Me.txtAlbumName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAlbumName.Location = New System.Drawing.Point(647, 54)
        Me.txtAlbumName.Name = "txtAlbumName"
        Me.txtAlbumName.Size = New System.Drawing.Size(102, 20)
        Me.txtAlbumName.TabIndex = 7
        '
        'lblArtistName
        '
        Me.lblArtistName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblArtistName.AutoSize = True
        Me.lblArtistName.Location = New System.Drawing.Point(173, 53)
        Me.lblArtistName.Name = "lblArtistName"
        Me.lblArtistName.Size = New System.Drawing.Size(61, 13)
        Me.lblArtistName.TabIndex = 5
        Me.lblArtistName.Text = "Artist Name"
        '
        'lblAlbumName
        '
        Me.lblAlbumName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAlbumName.AutoSize = True
        Me.lblAlbumName.Location = New System.Drawing.Point(547, 54)
        Me.lblAlbumName.Name = "lblAlbumName"
        Me.lblAlbumName.Size = New System.Drawing.Size(67, 13)
        Me.lblAlbumName.TabIndex = 7
        Me.lblAlbumName.Text = "Album Name"
        '
        'lblAlbumYear
        '
        Me.lblAlbumYear.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAlbumYear.AutoSize = True
        Me.lblAlbumYear.Location = New System.Drawing.Point(547, 92)
        Me.lblAlbumYear.Name = "lblAlbumYear"
        Me.lblAlbumYear.Size = New System.Drawing.Size(61, 13)
        Me.lblAlbumYear.TabIndex = 8
        Me.lblAlbumYear.Text = "Album Year"
        '
        'txtAlbumYear
        '
        Me.txtAlbumYear.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAlbumYear.Location = New System.Drawing.Point(647, 92)
        Me.txtAlbumYear.Name = "txtAlbumYear"
        Me.txtAlbumYear.Size = New System.Drawing.Size(102, 20)
        Me.txtAlbumYear.TabIndex = 8
        '
        'lblGenre
        '
        Me.lblGenre.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGenre.AutoSize = True
        Me.lblGenre.Location = New System.Drawing.Point(173, 91)
        Me.lblGenre.Name = "lblGenre"
        Me.lblGenre.Size = New System.Drawing.Size(36, 13)
        Me.lblGenre.TabIndex = 16
        Me.lblGenre.Text = "Genre"
        '
        'lblBandMembers
        '
        Me.lblBandMembers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBandMembers.AutoSize = True
        Me.lblBandMembers.Location = New System.Drawing.Point(173, 129)
        Me.lblBandMembers.Name = "lblBandMembers"
        Me.lblBandMembers.Size = New System.Drawing.Size(78, 13)
        Me.lblBandMembers.TabIndex = 14
        Me.lblBandMembers.Text = "Band Members"
        '
        'lblSongs
        '
        Me.lblSongs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSongs.AutoSize = True
        Me.lblSongs.Location = New System.Drawing.Point(547, 130)
        Me.lblSongs.Name = "lblSongs"
        Me.lblSongs.Size = New System.Drawing.Size(37, 13)
        Me.lblSongs.TabIndex = 13
        Me.lblSongs.Text = "Songs"
        '
        'txtBandMembers
        '
        Me.txtBandMembers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBandMembers.Location = New System.Drawing.Point(273, 129)
        Me.txtBandMembers.Name = "txtBandMembers"
        Me.txtBandMembers.Size = New System.Drawing.Size(100, 20)
        Me.txtBandMembers.TabIndex = 2
        '
        'txtSongs
        '
        Me.txtSongs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSongs.Location = New System.Drawing.Point(647, 130)
        Me.txtSongs.Name = "txtSongs"
        Me.txtSongs.Size = New System.Drawing.Size(102, 20)
        Me.txtSongs.TabIndex = 9
        '
        'cboGenre
        '
        Me.cboGenre.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboGenre.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboGenre.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGenre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGenre.FormattingEnabled = True
        Me.cboGenre.Location = New System.Drawing.Point(273, 91)
        Me.cboGenre.Name = "cboGenre"
        Me.cboGenre.Size = New System.Drawing.Size(100, 21)
        Me.cboGenre.TabIndex = 1
        '
        'lbBandMembers
        '
        Me.lbBandMembers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbBandMembers.FormattingEnabled = True
        Me.lbBandMembers.Location = New System.Drawing.Point(173, 167)
        Me.lbBandMembers.Name = "lbBandMembers"
        Me.lbBandMembers.Size = New System.Drawing.Size(196, 95)
        Me.lbBandMembers.TabIndex = 4
        '
        'lbSongs
        '
        Me.lbSongs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSongs.FormattingEnabled = True
        Me.lbSongs.Location = New System.Drawing.Point(547, 168)
        Me.lbSongs.Name = "lbSongs"
        Me.lbSongs.Size = New System.Drawing.Size(198, 95)
        Me.lbSongs.TabIndex = 11
        '
        'cmdAddSong
        '
        Me.cmdAddSong.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmdAddSong.Location = New System.Drawing.Point(768, 130)
        Me.cmdAddSong.Name = "cmdAddSong"
        Me.cmdAddSong.Size = New System.Drawing.Size(93, 23)
        Me.cmdAddSong.TabIndex = 10
        Me.cmdAddSong.Text = "Add Song"
        Me.cmdAddSong.UseVisualStyleBackColor = True
        '
        'cmdAddBandMembers
        '
        Me.cmdAddBandMembers.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdAddBandMembers.Location = New System.Drawing.Point(392, 129)
        Me.cmdAddBandMembers.Name = "cmdAddBandMembers"
        Me.cmdAddBandMembers.Size = New System.Drawing.Size(93, 23)
        Me.cmdAddBandMembers.TabIndex = 3
        Me.cmdAddBandMembers.Text = "Add Members"
        Me.cmdAddBandMembers.UseVisualStyleBackColor = True
        '
        'txtComment
        '
        Me.txtComment.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtComment.Location = New System.Drawing.Point(273, 288)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(100, 20)
        Me.txtComment.TabIndex = 6
        '
        'txtLengthOfDisc
        '
        Me.txtLengthOfDisc.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtLengthOfDisc.Location = New System.Drawing.Point(647, 289)
        Me.txtLengthOfDisc.Name = "txtLengthOfDisc"
        Me.txtLengthOfDisc.Size = New System.Drawing.Size(98, 20)
        Me.txtLengthOfDisc.TabIndex = 13
        '
        'lblLength
        '
        Me.lblLength.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblLength.AutoSize = True
        Me.lblLength.Location = New System.Drawing.Point(547, 289)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(84, 13)
        Me.lblLength.TabIndex = 15
        Me.lblLength.Text = "Length of Album"
        '
        'lblComment
        '
        Me.lblComment.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblComment.AutoSize = True
        Me.lblComment.Location = New System.Drawing.Point(173, 288)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(51, 13)
        Me.lblComment.TabIndex = 23
        Me.lblComment.Text = "Comment"
        '
        'btnClearAll
        '
        Me.btnClearAll.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnClearAll.Location = New System.Drawing.Point(530, 339)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAll.TabIndex = 15
        Me.btnClearAll.Text = "Clear All"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'btnClearMembers1
        '
        Me.btnClearMembers1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnClearMembers1.Location = New System.Drawing.Point(392, 198)
        Me.btnClearMembers1.Name = "btnClearMembers1"
        Me.btnClearMembers1.Size = New System.Drawing.Size(93, 23)
        Me.btnClearMembers1.TabIndex = 5
        Me.btnClearMembers1.Text = "Clear Members"
        Me.btnClearMembers1.UseVisualStyleBackColor = True
        '
        'btnClearSongs
        '
        Me.btnClearSongs.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnClearSongs.Location = New System.Drawing.Point(768, 199)
        Me.btnClearSongs.Name = "btnClearSongs"
        Me.btnClearSongs.Size = New System.Drawing.Size(93, 23)
        Me.btnClearSongs.TabIndex = 12
        Me.btnClearSongs.Text = "Clear Songs"
        Me.btnClearSongs.UseVisualStyleBackColor = True
        '
        'lbCdList
        '
        Me.lbCdList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbCdList.FormattingEnabled = True
        Me.lbCdList.HorizontalScrollbar = True
        Me.lbCdList.Location = New System.Drawing.Point(10, 33)
        Me.lbCdList.Name = "lbCdList"
        Me.lbCdList.ScrollAlwaysVisible = True
        Me.lbCdList.Size = New System.Drawing.Size(157, 342)
        Me.lbCdList.TabIndex = 24
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDelete.Location = New System.Drawing.Point(427, 339)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 25
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'AddEditMenuStrip
        '
        Me.AddEditMenuStrip.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.AddEditMenuStrip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddEditMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.AddEditMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.AddEditMenuStrip.Name = "AddEditMenuStrip"
        Me.AddEditMenuStrip.Size = New System.Drawing.Size(871, 24)
        Me.AddEditMenuStrip.TabIndex = 26
        Me.AddEditMenuStrip.Text = "MenuStrip"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToWordToolStripMenuItem, Me.ToolStripSeparator1, Me.PrintToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExportToWordToolStripMenuItem
        '
        Me.ExportToWordToolStripMenuItem.Enabled = False
        Me.ExportToWordToolStripMenuItem.Name = "ExportToWordToolStripMenuItem"
        Me.ExportToWordToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExportToWordToolStripMenuItem.Text = "Export To Word"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(158, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Enabled = False
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(158, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddEditCdListToolStripMenuItem, Me.CDListToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'AddEditCdListToolStripMenuItem
        '
        Me.AddEditCdListToolStripMenuItem.Enabled = False
        Me.AddEditCdListToolStripMenuItem.Name = "AddEditCdListToolStripMenuItem"
        Me.AddEditCdListToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AddEditCdListToolStripMenuItem.Text = "Add/Edit Cd List"
        '
        'CDListToolStripMenuItem
        '
        Me.CDListToolStripMenuItem.Name = "CDListToolStripMenuItem"
        Me.CDListToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CDListToolStripMenuItem.Text = "CD List"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramInfoToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.AboutToolStripMenuItem.Text = "About "
        '
        'ProgramInfoToolStripMenuItem
        '
        Me.ProgramInfoToolStripMenuItem.Name = "ProgramInfoToolStripMenuItem"
        Me.ProgramInfoToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ProgramInfoToolStripMenuItem.Text = "Program Info"
        '
        'timerSplash
        '
        Me.timerSplash.Interval = 8000
        '
        'frmAddEditCd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(871, 393)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lbCdList)
        Me.Controls.Add(Me.btnClearSongs)
        Me.Controls.Add(Me.btnClearMembers1)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.lbSongs)
        Me.Controls.Add(Me.txtLengthOfDisc)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.cmdAddBandMembers)
        Me.Controls.Add(Me.txtAlbumName)
        Me.Controls.Add(Me.lblComment)
        Me.Controls.Add(Me.lbBandMembers)
        Me.Controls.Add(Me.lblAlbumName)
        Me.Controls.Add(Me.lblAlbumYear)
        Me.Controls.Add(Me.txtArtistName)
        Me.Controls.Add(Me.txtAlbumYear)
        Me.Controls.Add(Me.txtSongs)
        Me.Controls.Add(Me.cmdAddSong)
        Me.Controls.Add(Me.lblSongs)
        Me.Controls.Add(Me.lblArtistName)
        Me.Controls.Add(Me.lblGenre)
        Me.Controls.Add(Me.cboGenre)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.txtBandMembers)
        Me.Controls.Add(Me.lblBandMembers)
        Me.Controls.Add(Me.AddEditMenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1020, 800)
        Me.MinimumSize = New System.Drawing.Size(879, 427)
        Me.Name = "frmAddEditCd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Edit CD"
        Me.AddEditMenuStrip.ResumeLayout(False)
        Me.AddEditMenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents txtArtistName As System.Windows.Forms.TextBox
    Friend WithEvents txtAlbumName As System.Windows.Forms.TextBox
    Friend WithEvents lblArtistName As System.Windows.Forms.Label
    Friend WithEvents lblAlbumName As System.Windows.Forms.Label
    Friend WithEvents lblAlbumYear As System.Windows.Forms.Label
    Friend WithEvents txtAlbumYear As System.Windows.Forms.TextBox
    Friend WithEvents lblGenre As System.Windows.Forms.Label
    Friend WithEvents lblBandMembers As System.Windows.Forms.Label
    Friend WithEvents lblSongs As System.Windows.Forms.Label
    Friend WithEvents txtBandMembers As System.Windows.Forms.TextBox
    Friend WithEvents txtSongs As System.Windows.Forms.TextBox
    Friend WithEvents cboGenre As System.Windows.Forms.ComboBox
    Friend WithEvents lbBandMembers As System.Windows.Forms.ListBox
    Friend WithEvents lbSongs As System.Windows.Forms.ListBox
    Friend WithEvents cmdAddSong As System.Windows.Forms.Button
    Friend WithEvents cmdAddBandMembers As System.Windows.Forms.Button
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthOfDisc As System.Windows.Forms.TextBox
    Friend WithEvents lblLength As System.Windows.Forms.Label
    Friend WithEvents lblComment As System.Windows.Forms.Label
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents btnClearMembers1 As System.Windows.Forms.Button
    Friend WithEvents btnClearSongs As System.Windows.Forms.Button
    Friend WithEvents lbCdList As System.Windows.Forms.ListBox
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents AddEditMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CDListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddEditCdListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToWordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timerSplash As System.Windows.Forms.Timer

End Class
