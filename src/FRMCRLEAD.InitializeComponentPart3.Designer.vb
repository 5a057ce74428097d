Partial Class FRMCRLEAD
    Inherits FRM__CHIL
    Private Sub InitializeComponentPart3()
        Me.edLe_cap.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_cap.Properties.MaxLength = 65536
        Me.edLe_cap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_cap.Size = New System.Drawing.Size(61, 20)
        Me.edLe_cap.TabIndex = 101
        Me.edLe_cap.TextStr = ""
        '
        'lbLe_titolo
        '
        Me.lbLe_titolo.AutoSize = True
        Me.lbLe_titolo.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_titolo.Location = New System.Drawing.Point(282, 9)
        Me.lbLe_titolo.Name = "lbLe_titolo"
        Me.lbLe_titolo.NTSDbField = ""
        Me.lbLe_titolo.Size = New System.Drawing.Size(33, 13)
        Me.lbLe_titolo.TabIndex = 58
        Me.lbLe_titolo.Text = "Titolo"
        Me.lbLe_titolo.Tooltip = ""
        Me.lbLe_titolo.UseMnemonic = False
        '
        'edLe_indir
        '
        Me.edLe_indir.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_indir.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_indir.EditValue = ""
        Me.edLe_indir.Location = New System.Drawing.Point(117, 72)
        Me.edLe_indir.Name = "edLe_indir"
        Me.edLe_indir.NTSDbField = ""
        Me.edLe_indir.NTSForzaVisZoom = False
        Me.edLe_indir.NTSOldValue = ""
        Me.edLe_indir.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_indir.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_indir.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_indir.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_indir.Properties.AutoHeight = False
        Me.edLe_indir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_indir.Properties.MaxLength = 65536
        Me.edLe_indir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_indir.Size = New System.Drawing.Size(312, 20)
        Me.edLe_indir.TabIndex = 100
        Me.edLe_indir.TextStr = ""
        '
        'edLe_titolo
        '
        Me.edLe_titolo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_titolo.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_titolo.EditValue = ""
        Me.edLe_titolo.Location = New System.Drawing.Point(332, 6)
        Me.edLe_titolo.Name = "edLe_titolo"
        Me.edLe_titolo.NTSDbField = ""
        Me.edLe_titolo.NTSForzaVisZoom = False
        Me.edLe_titolo.NTSOldValue = ""
        Me.edLe_titolo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_titolo.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_titolo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_titolo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_titolo.Properties.AutoHeight = False
        Me.edLe_titolo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_titolo.Properties.MaxLength = 65536
        Me.edLe_titolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_titolo.Size = New System.Drawing.Size(97, 20)
        Me.edLe_titolo.TabIndex = 64
        Me.edLe_titolo.TextStr = ""
        '
        'edLe_descr2
        '
        Me.edLe_descr2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_descr2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_descr2.EditValue = ""
        Me.edLe_descr2.Location = New System.Drawing.Point(117, 50)
        Me.edLe_descr2.Name = "edLe_descr2"
        Me.edLe_descr2.NTSDbField = ""
        Me.edLe_descr2.NTSForzaVisZoom = False
        Me.edLe_descr2.NTSOldValue = ""
        Me.edLe_descr2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_descr2.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_descr2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_descr2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_descr2.Properties.AutoHeight = False
        Me.edLe_descr2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_descr2.Properties.MaxLength = 65536
        Me.edLe_descr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_descr2.Size = New System.Drawing.Size(312, 20)
        Me.edLe_descr2.TabIndex = 99
        Me.edLe_descr2.TextStr = ""
        '
        'lbXx_stato
        '
        Me.lbXx_stato.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_stato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_stato.Location = New System.Drawing.Point(184, 117)
        Me.lbXx_stato.Name = "lbXx_stato"
        Me.lbXx_stato.NTSDbField = ""
        Me.lbXx_stato.Size = New System.Drawing.Size(245, 19)
        Me.lbXx_stato.TabIndex = 79
        Me.lbXx_stato.Tooltip = ""
        Me.lbXx_stato.UseMnemonic = False
        '
        'lbLe_cap
        '
        Me.lbLe_cap.AutoSize = True
        Me.lbLe_cap.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_cap.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_cap.Location = New System.Drawing.Point(6, 98)
        Me.lbLe_cap.Name = "lbLe_cap"
        Me.lbLe_cap.NTSDbField = ""
        Me.lbLe_cap.Size = New System.Drawing.Size(96, 13)
        Me.lbLe_cap.TabIndex = 80
        Me.lbLe_cap.Text = "C.A.P./Città/Prov."
        Me.lbLe_cap.Tooltip = ""
        Me.lbLe_cap.UseMnemonic = False
        '
        'lbLe_indir
        '
        Me.lbLe_indir.AutoSize = True
        Me.lbLe_indir.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_indir.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_indir.Location = New System.Drawing.Point(5, 75)
        Me.lbLe_indir.Name = "lbLe_indir"
        Me.lbLe_indir.NTSDbField = ""
        Me.lbLe_indir.Size = New System.Drawing.Size(47, 13)
        Me.lbLe_indir.TabIndex = 83
        Me.lbLe_indir.Text = "Indirizzo"
        Me.lbLe_indir.Tooltip = ""
        Me.lbLe_indir.UseMnemonic = False
        '
        'lbLe_stato
        '
        Me.lbLe_stato.AutoSize = True
        Me.lbLe_stato.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_stato.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_stato.Location = New System.Drawing.Point(6, 120)
        Me.lbLe_stato.Name = "lbLe_stato"
        Me.lbLe_stato.NTSDbField = ""
        Me.lbLe_stato.Size = New System.Drawing.Size(33, 13)
        Me.lbLe_stato.TabIndex = 86
        Me.lbLe_stato.Text = "Stato"
        Me.lbLe_stato.Tooltip = ""
        Me.lbLe_stato.UseMnemonic = False
        '
        'fmPage1TopRight
        '
        Me.fmPage1TopRight.AllowDrop = True
        Me.fmPage1TopRight.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPage1TopRight.Appearance.Options.UseBackColor = True
        Me.fmPage1TopRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fmPage1TopRight.Controls.Add(Me.ckLe_nonint)
        Me.fmPage1TopRight.Controls.Add(Me.ckLe_contattato)
        Me.fmPage1TopRight.Controls.Add(Me.lbLe_privacy)
        Me.fmPage1TopRight.Controls.Add(Me.cbLe_privacy)
        Me.fmPage1TopRight.Controls.Add(Me.edLe_contatt)
        Me.fmPage1TopRight.Controls.Add(Me.lbLe_contatt)
        Me.fmPage1TopRight.Controls.Add(Me.lbLe_usaem)
        Me.fmPage1TopRight.Controls.Add(Me.edLe_email)
        Me.fmPage1TopRight.Controls.Add(Me.lbLe_email)
        Me.fmPage1TopRight.Controls.Add(Me.edLe_cell)
        Me.fmPage1TopRight.Controls.Add(Me.cbLe_usaem)
        Me.fmPage1TopRight.Controls.Add(Me.lbLe_cell)
        Me.fmPage1TopRight.Controls.Add(Me.edLe_faxtlx)
        Me.fmPage1TopRight.Controls.Add(Me.lbLe_fax)
        Me.fmPage1TopRight.Controls.Add(Me.edLe_telef)
        Me.fmPage1TopRight.Controls.Add(Me.lbLe_telef)
        Me.fmPage1TopRight.Controls.Add(Me.edLe_siglaric)
        Me.fmPage1TopRight.Controls.Add(Me.lbLe_siglaric)
        Me.fmPage1TopRight.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPage1TopRight.Location = New System.Drawing.Point(442, 0)
        Me.fmPage1TopRight.Name = "fmPage1TopRight"
        Me.fmPage1TopRight.NTSActiveTrasparency = True
        Me.fmPage1TopRight.Size = New System.Drawing.Size(342, 208)
        Me.fmPage1TopRight.TabIndex = 106
        Me.fmPage1TopRight.Text = "NtsPanel1"
        '
        'ckLe_nonint
        '
        Me.ckLe_nonint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ckLe_nonint.Location = New System.Drawing.Point(218, 184)
        Me.ckLe_nonint.Name = "ckLe_nonint"
        Me.ckLe_nonint.NTSCheckValue = "S"
        Me.ckLe_nonint.NTSUnCheckValue = "N"
        Me.ckLe_nonint.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLe_nonint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ckLe_nonint.Properties.Appearance.Options.UseBackColor = True
        Me.ckLe_nonint.Properties.Appearance.Options.UseFont = True
        Me.ckLe_nonint.Properties.AutoHeight = False
        Me.ckLe_nonint.Properties.Caption = "Non interessato"
        Me.ckLe_nonint.Size = New System.Drawing.Size(113, 19)
        Me.ckLe_nonint.TabIndex = 125
        '
        'ckLe_contattato
        '
        Me.ckLe_contattato.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLe_contattato.Location = New System.Drawing.Point(90, 184)
        Me.ckLe_contattato.Name = "ckLe_contattato"
        Me.ckLe_contattato.NTSCheckValue = "S"
        Me.ckLe_contattato.NTSUnCheckValue = "N"
        Me.ckLe_contattato.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLe_contattato.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ckLe_contattato.Properties.Appearance.Options.UseBackColor = True
        Me.ckLe_contattato.Properties.Appearance.Options.UseFont = True
        Me.ckLe_contattato.Properties.AutoHeight = False
        Me.ckLe_contattato.Properties.Caption = "Già contattato"
        Me.ckLe_contattato.Size = New System.Drawing.Size(113, 19)
        Me.ckLe_contattato.TabIndex = 124
        '
        'lbLe_privacy
        '
        Me.lbLe_privacy.AutoSize = True
        Me.lbLe_privacy.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_privacy.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_privacy.Location = New System.Drawing.Point(9, 163)
        Me.lbLe_privacy.Name = "lbLe_privacy"
        Me.lbLe_privacy.NTSDbField = ""
        Me.lbLe_privacy.Size = New System.Drawing.Size(66, 13)
        Me.lbLe_privacy.TabIndex = 123
        Me.lbLe_privacy.Text = "Aut. privacy"
        Me.lbLe_privacy.Tooltip = ""
        Me.lbLe_privacy.UseMnemonic = False
        '
        'cbLe_privacy
        '
        Me.cbLe_privacy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbLe_privacy.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbLe_privacy.DataSource = Nothing
        Me.cbLe_privacy.DisplayMember = ""
        Me.cbLe_privacy.Location = New System.Drawing.Point(90, 160)
        Me.cbLe_privacy.Name = "cbLe_privacy"
        Me.cbLe_privacy.NTSDbField = ""
        Me.cbLe_privacy.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbLe_privacy.Properties.Appearance.Options.UseBackColor = True
        Me.cbLe_privacy.Properties.AutoHeight = False
        Me.cbLe_privacy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLe_privacy.Properties.DropDownRows = 30
        Me.cbLe_privacy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbLe_privacy.SelectedValue = ""
        Me.cbLe_privacy.Size = New System.Drawing.Size(241, 20)
        Me.cbLe_privacy.TabIndex = 122
        Me.cbLe_privacy.ValueMember = ""
        '
        'edLe_contatt
        '
        Me.edLe_contatt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_contatt.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_contatt.EditValue = ""
        Me.edLe_contatt.Location = New System.Drawing.Point(90, 138)
        Me.edLe_contatt.Name = "edLe_contatt"
        Me.edLe_contatt.NTSDbField = ""
        Me.edLe_contatt.NTSForzaVisZoom = False
        Me.edLe_contatt.NTSOldValue = ""
        Me.edLe_contatt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_contatt.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_contatt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_contatt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_contatt.Properties.AutoHeight = False
        Me.edLe_contatt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_contatt.Properties.MaxLength = 65536
        Me.edLe_contatt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_contatt.Size = New System.Drawing.Size(241, 20)
        Me.edLe_contatt.TabIndex = 121
        Me.edLe_contatt.TextStr = ""
        '
        'lbLe_contatt
        '
        Me.lbLe_contatt.AutoSize = True
        Me.lbLe_contatt.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_contatt.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_contatt.Location = New System.Drawing.Point(9, 141)
        Me.lbLe_contatt.Name = "lbLe_contatt"
        Me.lbLe_contatt.NTSDbField = ""
        Me.lbLe_contatt.Size = New System.Drawing.Size(50, 13)
        Me.lbLe_contatt.TabIndex = 120
        Me.lbLe_contatt.Text = "Contatto"
        Me.lbLe_contatt.Tooltip = ""
        Me.lbLe_contatt.UseMnemonic = False
        '
        'lbLe_usaem
        '
        Me.lbLe_usaem.AutoSize = True
        Me.lbLe_usaem.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_usaem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_usaem.Location = New System.Drawing.Point(9, 119)
        Me.lbLe_usaem.Name = "lbLe_usaem"
        Me.lbLe_usaem.NTSDbField = ""
        Me.lbLe_usaem.Size = New System.Drawing.Size(70, 13)
        Me.lbLe_usaem.TabIndex = 119
        Me.lbLe_usaem.Text = "Mod. corrisp."
        Me.lbLe_usaem.Tooltip = ""
        Me.lbLe_usaem.UseMnemonic = False
        '
        'edLe_email
        '
        Me.edLe_email.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_email.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_email.EditValue = ""
        Me.edLe_email.Location = New System.Drawing.Point(90, 94)
        Me.edLe_email.Name = "edLe_email"
        Me.edLe_email.NTSDbField = ""
        Me.edLe_email.NTSForzaVisZoom = False
        Me.edLe_email.NTSOldValue = ""
        Me.edLe_email.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_email.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_email.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_email.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_email.Properties.AutoHeight = False
        Me.edLe_email.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_email.Properties.MaxLength = 65536
        Me.edLe_email.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_email.Size = New System.Drawing.Size(241, 20)
        Me.edLe_email.TabIndex = 118
        Me.edLe_email.TextStr = ""
        '
        'lbLe_email
        '
        Me.lbLe_email.AutoSize = True
        Me.lbLe_email.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_email.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_email.Location = New System.Drawing.Point(9, 97)
        Me.lbLe_email.Name = "lbLe_email"
        Me.lbLe_email.NTSDbField = ""
        Me.lbLe_email.Size = New System.Drawing.Size(35, 13)
        Me.lbLe_email.TabIndex = 117
        Me.lbLe_email.Text = "E-mail"
        Me.lbLe_email.Tooltip = ""
        Me.lbLe_email.UseMnemonic = False
        '
        'edLe_cell
        '
        Me.edLe_cell.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_cell.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_cell.EditValue = ""
        Me.edLe_cell.Location = New System.Drawing.Point(90, 72)
        Me.edLe_cell.Name = "edLe_cell"
        Me.edLe_cell.NTSDbField = ""
        Me.edLe_cell.NTSForzaVisZoom = False
        Me.edLe_cell.NTSOldValue = ""
        Me.edLe_cell.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_cell.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_cell.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_cell.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_cell.Properties.AutoHeight = False
        Me.edLe_cell.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_cell.Properties.MaxLength = 65536
        Me.edLe_cell.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_cell.Size = New System.Drawing.Size(241, 20)
        Me.edLe_cell.TabIndex = 116
        Me.edLe_cell.TextStr = ""
        '
        'cbLe_usaem
        '
        Me.cbLe_usaem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbLe_usaem.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbLe_usaem.DataSource = Nothing
        Me.cbLe_usaem.DisplayMember = ""
        Me.cbLe_usaem.Location = New System.Drawing.Point(90, 116)
        Me.cbLe_usaem.Name = "cbLe_usaem"
        Me.cbLe_usaem.NTSDbField = ""
        Me.cbLe_usaem.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbLe_usaem.Properties.Appearance.Options.UseBackColor = True
        Me.cbLe_usaem.Properties.AutoHeight = False
        Me.cbLe_usaem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLe_usaem.Properties.DropDownRows = 30
        Me.cbLe_usaem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbLe_usaem.SelectedValue = ""
        Me.cbLe_usaem.Size = New System.Drawing.Size(241, 20)
        Me.cbLe_usaem.TabIndex = 77
        Me.cbLe_usaem.ValueMember = ""
        '
        'lbLe_cell
        '
        Me.lbLe_cell.AutoSize = True
        Me.lbLe_cell.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_cell.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_cell.Location = New System.Drawing.Point(9, 75)
        Me.lbLe_cell.Name = "lbLe_cell"
        Me.lbLe_cell.NTSDbField = ""
        Me.lbLe_cell.Size = New System.Drawing.Size(48, 13)
        Me.lbLe_cell.TabIndex = 115
        Me.lbLe_cell.Text = "Cellulare"
        Me.lbLe_cell.Tooltip = ""
        Me.lbLe_cell.UseMnemonic = False
        '
        'edLe_faxtlx
        '
        Me.edLe_faxtlx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_faxtlx.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_faxtlx.EditValue = ""
        Me.edLe_faxtlx.Location = New System.Drawing.Point(90, 50)
        Me.edLe_faxtlx.Name = "edLe_faxtlx"
        Me.edLe_faxtlx.NTSDbField = ""
        Me.edLe_faxtlx.NTSForzaVisZoom = False
        Me.edLe_faxtlx.NTSOldValue = ""
        Me.edLe_faxtlx.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_faxtlx.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_faxtlx.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_faxtlx.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_faxtlx.Properties.AutoHeight = False
        Me.edLe_faxtlx.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_faxtlx.Properties.MaxLength = 65536
        Me.edLe_faxtlx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_faxtlx.Size = New System.Drawing.Size(241, 20)
        Me.edLe_faxtlx.TabIndex = 114
        Me.edLe_faxtlx.TextStr = ""
        '
        'lbLe_fax
        '
        Me.lbLe_fax.AutoSize = True
        Me.lbLe_fax.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_fax.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_fax.Location = New System.Drawing.Point(9, 53)
        Me.lbLe_fax.Name = "lbLe_fax"
        Me.lbLe_fax.NTSDbField = ""
        Me.lbLe_fax.Size = New System.Drawing.Size(25, 13)
        Me.lbLe_fax.TabIndex = 113
        Me.lbLe_fax.Text = "Fax"
        Me.lbLe_fax.Tooltip = ""
        Me.lbLe_fax.UseMnemonic = False
        '
        'edLe_telef
        '
        Me.edLe_telef.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_telef.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_telef.EditValue = ""
        Me.edLe_telef.Location = New System.Drawing.Point(90, 28)
        Me.edLe_telef.Name = "edLe_telef"
        Me.edLe_telef.NTSDbField = ""
        Me.edLe_telef.NTSForzaVisZoom = False
        Me.edLe_telef.NTSOldValue = ""
        Me.edLe_telef.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_telef.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_telef.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_telef.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_telef.Properties.AutoHeight = False
        Me.edLe_telef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_telef.Properties.MaxLength = 65536
        Me.edLe_telef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_telef.Size = New System.Drawing.Size(241, 20)
        Me.edLe_telef.TabIndex = 112
        Me.edLe_telef.TextStr = ""
        '
        'lbLe_telef
        '
        Me.lbLe_telef.AutoSize = True
        Me.lbLe_telef.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_telef.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_telef.Location = New System.Drawing.Point(9, 31)
        Me.lbLe_telef.Name = "lbLe_telef"
        Me.lbLe_telef.NTSDbField = ""
        Me.lbLe_telef.Size = New System.Drawing.Size(49, 13)
        Me.lbLe_telef.TabIndex = 111
        Me.lbLe_telef.Text = "Telefono"
        Me.lbLe_telef.Tooltip = ""
        Me.lbLe_telef.UseMnemonic = False
        '
        'edLe_siglaric
        '
        Me.edLe_siglaric.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_siglaric.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_siglaric.EditValue = ""
        Me.edLe_siglaric.Location = New System.Drawing.Point(90, 6)
        Me.edLe_siglaric.Name = "edLe_siglaric"
        Me.edLe_siglaric.NTSDbField = ""
        Me.edLe_siglaric.NTSForzaVisZoom = False
        Me.edLe_siglaric.NTSOldValue = ""
        Me.edLe_siglaric.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_siglaric.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_siglaric.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_siglaric.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_siglaric.Properties.AutoHeight = False
        Me.edLe_siglaric.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_siglaric.Properties.MaxLength = 65536
        Me.edLe_siglaric.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_siglaric.Size = New System.Drawing.Size(241, 20)
        Me.edLe_siglaric.TabIndex = 110
        Me.edLe_siglaric.TextStr = ""
        '
        'lbLe_siglaric
        '
        Me.lbLe_siglaric.AutoSize = True
        Me.lbLe_siglaric.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_siglaric.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_siglaric.Location = New System.Drawing.Point(9, 9)
        Me.lbLe_siglaric.Name = "lbLe_siglaric"
        Me.lbLe_siglaric.NTSDbField = ""
        Me.lbLe_siglaric.Size = New System.Drawing.Size(75, 13)
        Me.lbLe_siglaric.TabIndex = 109
        Me.lbLe_siglaric.Text = "Sigla di ricerca"
        Me.lbLe_siglaric.Tooltip = ""
        Me.lbLe_siglaric.UseMnemonic = False
        '
        'TabPage2
        '
        Me.TabPage2.AllowDrop = True
        Me.TabPage2.Controls.Add(Me.fmPage2Right)
        Me.TabPage2.Controls.Add(Me.fmPage2Left)
        Me.TabPage2.Enable = True
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(781, 469)
        Me.TabPage2.Text = "&2 - Altri dati Lead"
        '
        'fmPage2Right
        '
        Me.fmPage2Right.AllowDrop = True
        Me.fmPage2Right.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPage2Right.Appearance.Options.UseBackColor = True
        Me.fmPage2Right.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fmPage2Right.Controls.Add(Me.fmPosition)
        Me.fmPage2Right.Controls.Add(Me.cmdConto)
        Me.fmPage2Right.Controls.Add(Me.fmSitoWeb)
        Me.fmPage2Right.Controls.Add(Me.edLe_inlavoraz)
        Me.fmPage2Right.Controls.Add(Me.lbLe_inlavoraz)
        Me.fmPage2Right.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPage2Right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fmPage2Right.Location = New System.Drawing.Point(512, 0)
        Me.fmPage2Right.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.fmPage2Right.LookAndFeel.UseDefaultLookAndFeel = False
        Me.fmPage2Right.Name = "fmPage2Right"
        Me.fmPage2Right.NTSActiveTrasparency = True
        Me.fmPage2Right.Size = New System.Drawing.Size(269, 469)
        Me.fmPage2Right.TabIndex = 637
        Me.fmPage2Right.Text = "NtsPanel1"
        '
        'fmPosition
        '
        Me.fmPosition.AllowDrop = True
        Me.fmPosition.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPosition.Appearance.Options.UseBackColor = True
        Me.fmPosition.Controls.Add(Me.lbLe_latitud)
        Me.fmPosition.Controls.Add(Me.edLe_latitud)
        Me.fmPosition.Controls.Add(Me.lbLe_longitud)
        Me.fmPosition.Controls.Add(Me.edLe_longitud)
        Me.fmPosition.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPosition.Location = New System.Drawing.Point(6, 215)
        Me.fmPosition.Name = "fmPosition"
        Me.fmPosition.Size = New System.Drawing.Size(257, 71)
        Me.fmPosition.TabIndex = 633
        Me.fmPosition.Text = "Coordinate geografiche"
        '
        'lbLe_latitud
        '
        Me.lbLe_latitud.AutoSize = True
        Me.lbLe_latitud.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_latitud.Location = New System.Drawing.Point(5, 26)
        Me.lbLe_latitud.Name = "lbLe_latitud"
        Me.lbLe_latitud.NTSDbField = ""
        Me.lbLe_latitud.Size = New System.Drawing.Size(54, 13)
        Me.lbLe_latitud.TabIndex = 568
        Me.lbLe_latitud.Text = "Latitudine"
        Me.lbLe_latitud.Tooltip = ""
        Me.lbLe_latitud.UseMnemonic = False
        '
        'edLe_latitud
        '
        Me.edLe_latitud.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_latitud.EditValue = ""
        Me.edLe_latitud.Location = New System.Drawing.Point(96, 22)
        Me.edLe_latitud.Name = "edLe_latitud"
        Me.edLe_latitud.NTSDbField = ""
        Me.edLe_latitud.NTSForzaVisZoom = False
        Me.edLe_latitud.NTSOldValue = ""
        Me.edLe_latitud.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_latitud.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_latitud.Properties.AutoHeight = False
        Me.edLe_latitud.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_latitud.Properties.MaxLength = 65536
        Me.edLe_latitud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_latitud.Size = New System.Drawing.Size(156, 20)
        Me.edLe_latitud.TabIndex = 570
        Me.edLe_latitud.TextStr = ""
        '
        'lbLe_longitud
        '
        Me.lbLe_longitud.AutoSize = True
        Me.lbLe_longitud.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_longitud.Location = New System.Drawing.Point(5, 49)
        Me.lbLe_longitud.Name = "lbLe_longitud"
        Me.lbLe_longitud.NTSDbField = ""
        Me.lbLe_longitud.Size = New System.Drawing.Size(62, 13)
        Me.lbLe_longitud.TabIndex = 569
        Me.lbLe_longitud.Text = "Longitudine"
        Me.lbLe_longitud.Tooltip = ""
        Me.lbLe_longitud.UseMnemonic = False
        '
        'edLe_longitud
        '
        Me.edLe_longitud.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_longitud.EditValue = ""
        Me.edLe_longitud.Location = New System.Drawing.Point(96, 46)
        Me.edLe_longitud.Name = "edLe_longitud"
        Me.edLe_longitud.NTSDbField = ""
        Me.edLe_longitud.NTSForzaVisZoom = False
        Me.edLe_longitud.NTSOldValue = ""
        Me.edLe_longitud.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_longitud.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_longitud.Properties.AutoHeight = False
        Me.edLe_longitud.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_longitud.Properties.MaxLength = 65536
        Me.edLe_longitud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_longitud.Size = New System.Drawing.Size(156, 20)
        Me.edLe_longitud.TabIndex = 571
        Me.edLe_longitud.TextStr = ""
        '
        'cmdConto
        '
        Me.cmdConto.ImageText = ""
        Me.cmdConto.Location = New System.Drawing.Point(6, 35)
        Me.cmdConto.Name = "cmdConto"
        Me.cmdConto.NTSContextMenu = Nothing
        Me.cmdConto.Size = New System.Drawing.Size(75, 27)
        Me.cmdConto.TabIndex = 636
        Me.cmdConto.Text = "Conto"
        Me.cmdConto.Visible = False
        '
        'fmSitoWeb
        '
        Me.fmSitoWeb.AllowDrop = True
        Me.fmSitoWeb.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmSitoWeb.Appearance.Options.UseBackColor = True
        Me.fmSitoWeb.Controls.Add(Me.edLe_webpwd)
        Me.fmSitoWeb.Controls.Add(Me.edLe_webuid)
        Me.fmSitoWeb.Controls.Add(Me.edLe_website)
        Me.fmSitoWeb.Controls.Add(Me.lbLe_webpwd)
        Me.fmSitoWeb.Controls.Add(Me.lbLe_webuid)
        Me.fmSitoWeb.Controls.Add(Me.lbLe_website)
        Me.fmSitoWeb.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmSitoWeb.Location = New System.Drawing.Point(6, 292)
        Me.fmSitoWeb.Name = "fmSitoWeb"
        Me.fmSitoWeb.Size = New System.Drawing.Size(257, 153)
        Me.fmSitoWeb.TabIndex = 108
        Me.fmSitoWeb.Text = "Sito Web"
        '
        'edLe_webpwd
        '
        Me.edLe_webpwd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_webpwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_webpwd.EditValue = ""
        Me.edLe_webpwd.Location = New System.Drawing.Point(8, 123)
        Me.edLe_webpwd.Name = "edLe_webpwd"
        Me.edLe_webpwd.NTSDbField = ""
        Me.edLe_webpwd.NTSForzaVisZoom = False
        Me.edLe_webpwd.NTSOldValue = ""
        Me.edLe_webpwd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_webpwd.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_webpwd.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_webpwd.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_webpwd.Properties.AutoHeight = False
        Me.edLe_webpwd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_webpwd.Properties.MaxLength = 65536
        Me.edLe_webpwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_webpwd.Size = New System.Drawing.Size(244, 20)
        Me.edLe_webpwd.TabIndex = 178
        Me.edLe_webpwd.TextStr = ""
    End Sub
End Class
