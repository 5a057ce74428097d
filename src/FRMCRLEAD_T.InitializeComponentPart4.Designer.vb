Partial Class FRMCRLEAD_T
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart4()

        'edLe_acclead
        Me.edLe_acclead.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_acclead.Properties.AutoHeight = False
        Me.edLe_acclead.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_acclead.Properties.MaxLength = 65536
        Me.edLe_acclead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_acclead.Size = New System.Drawing.Size(158, 20)
        Me.edLe_acclead.TabIndex = 110
        Me.edLe_acclead.TextStr = ""
        'cmdAcclead
        Me.cmdAcclead.ImageText = ""
        Me.cmdAcclead.Location = New System.Drawing.Point(473, 57)
        Me.cmdAcclead.Name = "cmdAcclead"
        Me.cmdAcclead.NTSContextMenu = Nothing
        Me.cmdAcclead.Size = New System.Drawing.Size(194, 28)
        Me.cmdAcclead.TabIndex = 111
        Me.cmdAcclead.Text = "&Operatori associati al Lead..."
        'ckLe_contattato
        Me.ckLe_contattato.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLe_contattato.Location = New System.Drawing.Point(470, 7)
        Me.ckLe_contattato.Name = "ckLe_contattato"
        Me.ckLe_contattato.NTSCheckValue = "S"
        Me.ckLe_contattato.NTSUnCheckValue = "N"
        Me.ckLe_contattato.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLe_contattato.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ckLe_contattato.Properties.Appearance.Options.UseBackColor = True
        Me.ckLe_contattato.Properties.Appearance.Options.UseFont = True
        Me.ckLe_contattato.Properties.AutoHeight = False
        Me.ckLe_contattato.Properties.Caption = "Già contattato"
        Me.ckLe_contattato.Size = New System.Drawing.Size(126, 19)
        Me.ckLe_contattato.TabIndex = 124
        'fmPage1TopLeft
        Me.fmPage1TopLeft.AllowDrop = True
        Me.fmPage1TopLeft.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPage1TopLeft.Appearance.Options.UseBackColor = True
        Me.fmPage1TopLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_fax)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_codlead)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_descr1)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_prov)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_codlead)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_pariva)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_privacy)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_descr1)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_contatt)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_stato)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_usaem)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_pariva)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_email)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_cell)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_telef)
        Me.fmPage1TopLeft.Controls.Add(Me.cbLe_privacy)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_titolo)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_contatt)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_siglaric)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_titolo)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_descr2)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_telef)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_email)
        Me.fmPage1TopLeft.Controls.Add(Me.cbLe_usaem)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_faxtlx)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_siglaric)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_codfis)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_indir)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_cell)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_codfis)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_citta)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_cap)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_indir)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_cap)
        Me.fmPage1TopLeft.Controls.Add(Me.lbXx_stato)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_stato)
        Me.fmPage1TopLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPage1TopLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.fmPage1TopLeft.Location = New System.Drawing.Point(0, 0)
        Me.fmPage1TopLeft.Name = "fmPage1TopLeft"
        Me.fmPage1TopLeft.NTSActiveTrasparency = True
        Me.fmPage1TopLeft.Size = New System.Drawing.Size(464, 493)
        Me.fmPage1TopLeft.TabIndex = 105
        Me.fmPage1TopLeft.Text = "NtsPanel1"
        'lbLe_fax
        Me.lbLe_fax.AutoSize = True
        Me.lbLe_fax.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_fax.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_fax.Location = New System.Drawing.Point(6, 270)
        Me.lbLe_fax.Name = "lbLe_fax"
        Me.lbLe_fax.NTSDbField = ""
        Me.lbLe_fax.Size = New System.Drawing.Size(25, 13)
        Me.lbLe_fax.TabIndex = 113
        Me.lbLe_fax.Text = "Fax"
        Me.lbLe_fax.Tooltip = ""
        Me.lbLe_fax.UseMnemonic = False
        'lbLe_codlead
        Me.lbLe_codlead.AutoSize = True
        Me.lbLe_codlead.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codlead.Location = New System.Drawing.Point(6, 9)
        Me.lbLe_codlead.Name = "lbLe_codlead"
        Me.lbLe_codlead.NTSDbField = ""
        Me.lbLe_codlead.Size = New System.Drawing.Size(44, 13)
        Me.lbLe_codlead.TabIndex = 1
        Me.lbLe_codlead.Text = "ID Lead"
        Me.lbLe_codlead.Tooltip = ""
        Me.lbLe_codlead.UseMnemonic = False
        'lbLe_descr1
        Me.lbLe_descr1.AutoSize = True
        Me.lbLe_descr1.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_descr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbLe_descr1.Location = New System.Drawing.Point(6, 34)
        Me.lbLe_descr1.Name = "lbLe_descr1"
        Me.lbLe_descr1.NTSDbField = ""
        Me.lbLe_descr1.Size = New System.Drawing.Size(95, 13)
        Me.lbLe_descr1.TabIndex = 4
        Me.lbLe_descr1.Text = "Ragione sociale"
        Me.lbLe_descr1.Tooltip = ""
        Me.lbLe_descr1.UseMnemonic = False
        'edLe_prov
        Me.edLe_prov.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_prov.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edLe_prov.EditValue = ""
        Me.edLe_prov.Location = New System.Drawing.Point(424, 109)
        Me.edLe_prov.Name = "edLe_prov"
        Me.edLe_prov.NTSDbField = ""
        Me.edLe_prov.NTSForzaVisZoom = False
        Me.edLe_prov.NTSOldValue = ""
        Me.edLe_prov.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_prov.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_prov.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_prov.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_prov.Properties.AutoHeight = False
        Me.edLe_prov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_prov.Properties.MaxLength = 65536
        Me.edLe_prov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_prov.Size = New System.Drawing.Size(31, 20)
        Me.edLe_prov.TabIndex = 103
        Me.edLe_prov.TextStr = ""
        'edLe_codlead
        Me.edLe_codlead.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codlead.EditValue = "0"
        Me.edLe_codlead.Enabled = False
        Me.edLe_codlead.Location = New System.Drawing.Point(117, 6)
        Me.edLe_codlead.Name = "edLe_codlead"
        Me.edLe_codlead.NTSDbField = ""
        Me.edLe_codlead.NTSFormat = "0"
        Me.edLe_codlead.NTSForzaVisZoom = False
        Me.edLe_codlead.NTSOldValue = ""
        Me.edLe_codlead.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codlead.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codlead.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_codlead.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_codlead.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codlead.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codlead.Properties.AutoHeight = False
        Me.edLe_codlead.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_codlead.Properties.MaxLength = 65536
        Me.edLe_codlead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codlead.Size = New System.Drawing.Size(89, 20)
        Me.edLe_codlead.TabIndex = 48
        Me.edLe_codlead.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codlead.TextInt = 0
        'edLe_pariva
        Me.edLe_pariva.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_pariva.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_pariva.EditValue = ""
        Me.edLe_pariva.Location = New System.Drawing.Point(117, 187)
        Me.edLe_pariva.Name = "edLe_pariva"
        Me.edLe_pariva.NTSDbField = ""
        Me.edLe_pariva.NTSForzaVisZoom = False
        Me.edLe_pariva.NTSOldValue = ""
        Me.edLe_pariva.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_pariva.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_pariva.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_pariva.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_pariva.Properties.AutoHeight = False
        Me.edLe_pariva.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_pariva.Properties.MaxLength = 65536
        Me.edLe_pariva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_pariva.Size = New System.Drawing.Size(338, 20)
        Me.edLe_pariva.TabIndex = 108
        Me.edLe_pariva.TextStr = ""
        'lbLe_privacy
        Me.lbLe_privacy.AutoSize = True
        Me.lbLe_privacy.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_privacy.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_privacy.Location = New System.Drawing.Point(6, 400)
        Me.lbLe_privacy.Name = "lbLe_privacy"
        Me.lbLe_privacy.NTSDbField = ""
        Me.lbLe_privacy.Size = New System.Drawing.Size(66, 13)
        Me.lbLe_privacy.TabIndex = 123
        Me.lbLe_privacy.Text = "Aut. privacy"
        Me.lbLe_privacy.Tooltip = ""
        Me.lbLe_privacy.UseMnemonic = False
        'edLe_descr1
        Me.edLe_descr1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_descr1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_descr1.EditValue = ""
        Me.edLe_descr1.Location = New System.Drawing.Point(117, 31)
        Me.edLe_descr1.Name = "edLe_descr1"
        Me.edLe_descr1.NTSDbField = ""
        Me.edLe_descr1.NTSForzaVisZoom = False
        Me.edLe_descr1.NTSOldValue = ""
        Me.edLe_descr1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_descr1.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_descr1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_descr1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_descr1.Properties.AutoHeight = False
        Me.edLe_descr1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_descr1.Properties.MaxLength = 65536
        Me.edLe_descr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_descr1.Size = New System.Drawing.Size(338, 20)
        Me.edLe_descr1.TabIndex = 57
        Me.edLe_descr1.TextStr = ""
        'lbLe_contatt
        Me.lbLe_contatt.AutoSize = True
        Me.lbLe_contatt.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_contatt.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_contatt.Location = New System.Drawing.Point(6, 374)
        Me.lbLe_contatt.Name = "lbLe_contatt"
        Me.lbLe_contatt.NTSDbField = ""
        Me.lbLe_contatt.Size = New System.Drawing.Size(50, 13)
        Me.lbLe_contatt.TabIndex = 120
        Me.lbLe_contatt.Text = "Contatto"
        Me.lbLe_contatt.Tooltip = ""
        Me.lbLe_contatt.UseMnemonic = False
        'lbLe_stato
        Me.lbLe_stato.AutoSize = True
        Me.lbLe_stato.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_stato.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_stato.Location = New System.Drawing.Point(6, 138)
        Me.lbLe_stato.Name = "lbLe_stato"
        Me.lbLe_stato.NTSDbField = ""
        Me.lbLe_stato.Size = New System.Drawing.Size(33, 13)
        Me.lbLe_stato.TabIndex = 86
        Me.lbLe_stato.Text = "Stato"
        Me.lbLe_stato.Tooltip = ""
        Me.lbLe_stato.UseMnemonic = False
        'lbLe_usaem
        Me.lbLe_usaem.AutoSize = True
        Me.lbLe_usaem.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_usaem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_usaem.Location = New System.Drawing.Point(6, 348)
        Me.lbLe_usaem.Name = "lbLe_usaem"
        Me.lbLe_usaem.NTSDbField = ""
        Me.lbLe_usaem.Size = New System.Drawing.Size(70, 13)
        Me.lbLe_usaem.TabIndex = 119
        Me.lbLe_usaem.Text = "Mod. corrisp."
        Me.lbLe_usaem.Tooltip = ""
        Me.lbLe_usaem.UseMnemonic = False
        'lbLe_pariva
        Me.lbLe_pariva.AutoSize = True
        Me.lbLe_pariva.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_pariva.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_pariva.Location = New System.Drawing.Point(6, 190)
        Me.lbLe_pariva.Name = "lbLe_pariva"
        Me.lbLe_pariva.NTSDbField = ""
        Me.lbLe_pariva.Size = New System.Drawing.Size(58, 13)
        Me.lbLe_pariva.TabIndex = 107
        Me.lbLe_pariva.Text = "Partita Iva"
        Me.lbLe_pariva.Tooltip = ""
        Me.lbLe_pariva.UseMnemonic = False
        'lbLe_email
        Me.lbLe_email.AutoSize = True
        Me.lbLe_email.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_email.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_email.Location = New System.Drawing.Point(6, 322)
        Me.lbLe_email.Name = "lbLe_email"
        Me.lbLe_email.NTSDbField = ""
        Me.lbLe_email.Size = New System.Drawing.Size(35, 13)
        Me.lbLe_email.TabIndex = 117
        Me.lbLe_email.Text = "E-mail"
        Me.lbLe_email.Tooltip = ""
        Me.lbLe_email.UseMnemonic = False
        'lbLe_cell
        Me.lbLe_cell.AutoSize = True
        Me.lbLe_cell.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_cell.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_cell.Location = New System.Drawing.Point(6, 296)
        Me.lbLe_cell.Name = "lbLe_cell"
        Me.lbLe_cell.NTSDbField = ""
        Me.lbLe_cell.Size = New System.Drawing.Size(48, 13)
        Me.lbLe_cell.TabIndex = 115
        Me.lbLe_cell.Text = "Cellulare"
        Me.lbLe_cell.Tooltip = ""
        Me.lbLe_cell.UseMnemonic = False
        'lbLe_telef
        Me.lbLe_telef.AutoSize = True
        Me.lbLe_telef.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_telef.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_telef.Location = New System.Drawing.Point(6, 244)
        Me.lbLe_telef.Name = "lbLe_telef"
        Me.lbLe_telef.NTSDbField = ""
        Me.lbLe_telef.Size = New System.Drawing.Size(49, 13)
        Me.lbLe_telef.TabIndex = 111
        Me.lbLe_telef.Text = "Telefono"
        Me.lbLe_telef.Tooltip = ""
        Me.lbLe_telef.UseMnemonic = False
        'cbLe_privacy
        Me.cbLe_privacy.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbLe_privacy.DataSource = Nothing
        Me.cbLe_privacy.DisplayMember = ""
        Me.cbLe_privacy.Location = New System.Drawing.Point(117, 397)
        Me.cbLe_privacy.Name = "cbLe_privacy"
        Me.cbLe_privacy.NTSDbField = ""
        Me.cbLe_privacy.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbLe_privacy.Properties.Appearance.Options.UseBackColor = True
        Me.cbLe_privacy.Properties.AutoHeight = False
        Me.cbLe_privacy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLe_privacy.Properties.DropDownRows = 30
        Me.cbLe_privacy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbLe_privacy.SelectedValue = ""
        Me.cbLe_privacy.Size = New System.Drawing.Size(338, 20)
        Me.cbLe_privacy.TabIndex = 122
        Me.cbLe_privacy.ValueMember = ""
        'lbLe_titolo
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
        'edLe_contatt
        Me.edLe_contatt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_contatt.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_contatt.EditValue = ""
        Me.edLe_contatt.Location = New System.Drawing.Point(117, 371)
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
        Me.edLe_contatt.Size = New System.Drawing.Size(338, 20)
        Me.edLe_contatt.TabIndex = 121
        Me.edLe_contatt.TextStr = ""
        'lbLe_siglaric
        Me.lbLe_siglaric.AutoSize = True
        Me.lbLe_siglaric.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_siglaric.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_siglaric.Location = New System.Drawing.Point(6, 216)
        Me.lbLe_siglaric.Name = "lbLe_siglaric"
        Me.lbLe_siglaric.NTSDbField = ""
        Me.lbLe_siglaric.Size = New System.Drawing.Size(75, 13)
        Me.lbLe_siglaric.TabIndex = 109
        Me.lbLe_siglaric.Text = "Sigla di ricerca"
        Me.lbLe_siglaric.Tooltip = ""
        Me.lbLe_siglaric.UseMnemonic = False
        'edLe_titolo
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
        Me.edLe_titolo.Size = New System.Drawing.Size(123, 20)
        Me.edLe_titolo.TabIndex = 64
        Me.edLe_titolo.TextStr = ""
        'edLe_descr2
        Me.edLe_descr2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_descr2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_descr2.EditValue = ""
        Me.edLe_descr2.Location = New System.Drawing.Point(117, 57)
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
        Me.edLe_descr2.Size = New System.Drawing.Size(338, 20)
        Me.edLe_descr2.TabIndex = 99
        Me.edLe_descr2.TextStr = ""
        'edLe_telef
        Me.edLe_telef.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_telef.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_telef.EditValue = ""
        Me.edLe_telef.Location = New System.Drawing.Point(117, 241)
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
        Me.edLe_telef.Size = New System.Drawing.Size(338, 20)
        Me.edLe_telef.TabIndex = 112
        Me.edLe_telef.TextStr = ""
        'edLe_email
        Me.edLe_email.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_email.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_email.EditValue = ""
        Me.edLe_email.Location = New System.Drawing.Point(117, 319)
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
        Me.edLe_email.Size = New System.Drawing.Size(338, 20)
        Me.edLe_email.TabIndex = 118
        Me.edLe_email.TextStr = ""
        'cbLe_usaem
        Me.cbLe_usaem.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbLe_usaem.DataSource = Nothing
        Me.cbLe_usaem.DisplayMember = ""
        Me.cbLe_usaem.Location = New System.Drawing.Point(117, 345)
        Me.cbLe_usaem.Name = "cbLe_usaem"
        Me.cbLe_usaem.NTSDbField = ""
        Me.cbLe_usaem.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbLe_usaem.Properties.Appearance.Options.UseBackColor = True
        Me.cbLe_usaem.Properties.AutoHeight = False
        Me.cbLe_usaem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLe_usaem.Properties.DropDownRows = 30
        Me.cbLe_usaem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbLe_usaem.SelectedValue = ""
        Me.cbLe_usaem.Size = New System.Drawing.Size(338, 20)
        Me.cbLe_usaem.TabIndex = 77
        Me.cbLe_usaem.ValueMember = ""
        'edLe_faxtlx
        Me.edLe_faxtlx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_faxtlx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edLe_faxtlx.EditValue = ""
        Me.edLe_faxtlx.Location = New System.Drawing.Point(117, 267)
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
        Me.edLe_faxtlx.Size = New System.Drawing.Size(338, 20)
        Me.edLe_faxtlx.TabIndex = 114
        Me.edLe_faxtlx.TextStr = ""
        'edLe_siglaric
        Me.edLe_siglaric.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_siglaric.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_siglaric.EditValue = ""
        Me.edLe_siglaric.Location = New System.Drawing.Point(117, 213)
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
        Me.edLe_siglaric.Size = New System.Drawing.Size(338, 20)
        Me.edLe_siglaric.TabIndex = 110
        Me.edLe_siglaric.TextStr = ""
        'lbLe_codfis
        Me.lbLe_codfis.AutoSize = True
        Me.lbLe_codfis.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codfis.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codfis.Location = New System.Drawing.Point(6, 164)
        Me.lbLe_codfis.Name = "lbLe_codfis"
        Me.lbLe_codfis.NTSDbField = ""
        Me.lbLe_codfis.Size = New System.Drawing.Size(74, 13)
        Me.lbLe_codfis.TabIndex = 105
        Me.lbLe_codfis.Text = "Codice Fiscale"
        Me.lbLe_codfis.Tooltip = ""
        Me.lbLe_codfis.UseMnemonic = False
        'edLe_indir
        Me.edLe_indir.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_indir.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_indir.EditValue = ""
        Me.edLe_indir.Location = New System.Drawing.Point(117, 83)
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
        Me.edLe_indir.Size = New System.Drawing.Size(338, 20)
        Me.edLe_indir.TabIndex = 100
        Me.edLe_indir.TextStr = ""
        'edLe_cell
        Me.edLe_cell.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_cell.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_cell.EditValue = ""
        Me.edLe_cell.Location = New System.Drawing.Point(117, 293)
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
        Me.edLe_cell.Size = New System.Drawing.Size(338, 20)
        Me.edLe_cell.TabIndex = 116
        Me.edLe_cell.TextStr = ""
        'edLe_codfis
        Me.edLe_codfis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_codfis.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codfis.EditValue = ""
        Me.edLe_codfis.Location = New System.Drawing.Point(117, 161)
        Me.edLe_codfis.Name = "edLe_codfis"
        Me.edLe_codfis.NTSDbField = ""
        Me.edLe_codfis.NTSForzaVisZoom = False
        Me.edLe_codfis.NTSOldValue = ""
        Me.edLe_codfis.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codfis.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codfis.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codfis.Properties.AppearanceDisabled.Options.UseForeColor = True
    End Sub
End Class
