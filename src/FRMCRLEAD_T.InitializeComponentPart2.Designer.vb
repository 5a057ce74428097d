Partial Class FRMCRLEAD_T
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart2()
        Me.edLe_codstco.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codstco.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codstco.Properties.AutoHeight = False
        Me.edLe_codstco.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_codstco.Properties.MaxLength = 65536
        Me.edLe_codstco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codstco.Size = New System.Drawing.Size(52, 20)
        Me.edLe_codstco.TabIndex = 187
        Me.edLe_codstco.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codstco.TextInt = 0
        '
        'lbStatusCommerciale
        '
        Me.lbStatusCommerciale.AutoSize = True
        Me.lbStatusCommerciale.BackColor = System.Drawing.Color.Transparent
        Me.lbStatusCommerciale.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbStatusCommerciale.Location = New System.Drawing.Point(224, 10)
        Me.lbStatusCommerciale.Name = "lbStatusCommerciale"
        Me.lbStatusCommerciale.NTSDbField = ""
        Me.lbStatusCommerciale.Size = New System.Drawing.Size(101, 13)
        Me.lbStatusCommerciale.TabIndex = 186
        Me.lbStatusCommerciale.Text = "Status Commerciale"
        Me.lbStatusCommerciale.Tooltip = ""
        Me.lbStatusCommerciale.UseMnemonic = False
        '
        'edPortoConto
        '
        Me.edPortoConto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPortoConto.EditValue = ""
        Me.edPortoConto.Location = New System.Drawing.Point(129, 443)
        Me.edPortoConto.Name = "edPortoConto"
        Me.edPortoConto.NTSDbField = ""
        Me.edPortoConto.NTSForzaVisZoom = False
        Me.edPortoConto.NTSOldValue = ""
        Me.edPortoConto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPortoConto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPortoConto.Properties.AutoHeight = False
        Me.edPortoConto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPortoConto.Properties.MaxLength = 65536
        Me.edPortoConto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPortoConto.Size = New System.Drawing.Size(52, 20)
        Me.edPortoConto.TabIndex = 185
        Me.edPortoConto.TextStr = ""
        '
        'lbXxPortoConto
        '
        Me.lbXxPortoConto.BackColor = System.Drawing.Color.Transparent
        Me.lbXxPortoConto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXxPortoConto.Location = New System.Drawing.Point(187, 443)
        Me.lbXxPortoConto.Name = "lbXxPortoConto"
        Me.lbXxPortoConto.NTSDbField = ""
        Me.lbXxPortoConto.Size = New System.Drawing.Size(398, 20)
        Me.lbXxPortoConto.TabIndex = 182
        Me.lbXxPortoConto.Tooltip = ""
        Me.lbXxPortoConto.UseMnemonic = False
        '
        'lbPortoConto
        '
        Me.lbPortoConto.AutoSize = True
        Me.lbPortoConto.BackColor = System.Drawing.Color.Transparent
        Me.lbPortoConto.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbPortoConto.Location = New System.Drawing.Point(9, 446)
        Me.lbPortoConto.Name = "lbPortoConto"
        Me.lbPortoConto.NTSDbField = ""
        Me.lbPortoConto.Size = New System.Drawing.Size(65, 13)
        Me.lbPortoConto.TabIndex = 184
        Me.lbPortoConto.Text = "Porto Conto"
        Me.lbPortoConto.Tooltip = ""
        Me.lbPortoConto.UseMnemonic = False
        '
        'edPagaConto
        '
        Me.edPagaConto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPagaConto.EditValue = "0"
        Me.edPagaConto.Location = New System.Drawing.Point(129, 420)
        Me.edPagaConto.Name = "edPagaConto"
        Me.edPagaConto.NTSDbField = ""
        Me.edPagaConto.NTSFormat = "0"
        Me.edPagaConto.NTSForzaVisZoom = False
        Me.edPagaConto.NTSOldValue = ""
        Me.edPagaConto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edPagaConto.Properties.Appearance.Options.UseBackColor = True
        Me.edPagaConto.Properties.Appearance.Options.UseTextOptions = True
        Me.edPagaConto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edPagaConto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPagaConto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPagaConto.Properties.AutoHeight = False
        Me.edPagaConto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPagaConto.Properties.MaxLength = 65536
        Me.edPagaConto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPagaConto.Size = New System.Drawing.Size(52, 20)
        Me.edPagaConto.TabIndex = 180
        Me.edPagaConto.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edPagaConto.TextInt = 0
        '
        'lbXxPagaConto
        '
        Me.lbXxPagaConto.BackColor = System.Drawing.Color.Transparent
        Me.lbXxPagaConto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXxPagaConto.Location = New System.Drawing.Point(187, 420)
        Me.lbXxPagaConto.Name = "lbXxPagaConto"
        Me.lbXxPagaConto.NTSDbField = ""
        Me.lbXxPagaConto.Size = New System.Drawing.Size(398, 20)
        Me.lbXxPagaConto.TabIndex = 179
        Me.lbXxPagaConto.Tooltip = ""
        Me.lbXxPagaConto.UseMnemonic = False
        '
        'lbPagaConto
        '
        Me.lbPagaConto.AutoSize = True
        Me.lbPagaConto.BackColor = System.Drawing.Color.Transparent
        Me.lbPagaConto.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbPagaConto.Location = New System.Drawing.Point(9, 423)
        Me.lbPagaConto.Name = "lbPagaConto"
        Me.lbPagaConto.NTSDbField = ""
        Me.lbPagaConto.Size = New System.Drawing.Size(93, 13)
        Me.lbPagaConto.TabIndex = 181
        Me.lbPagaConto.Text = "Pagamento Conto"
        Me.lbPagaConto.Tooltip = ""
        Me.lbPagaConto.UseMnemonic = False
        '
        'edLe_clascon
        '
        Me.edLe_clascon.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_clascon.EditValue = "0"
        Me.edLe_clascon.Location = New System.Drawing.Point(129, 397)
        Me.edLe_clascon.Name = "edLe_clascon"
        Me.edLe_clascon.NTSDbField = ""
        Me.edLe_clascon.NTSFormat = "0"
        Me.edLe_clascon.NTSForzaVisZoom = False
        Me.edLe_clascon.NTSOldValue = ""
        Me.edLe_clascon.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_clascon.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_clascon.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_clascon.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_clascon.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_clascon.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_clascon.Properties.AutoHeight = False
        Me.edLe_clascon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_clascon.Properties.MaxLength = 65536
        Me.edLe_clascon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_clascon.Size = New System.Drawing.Size(52, 20)
        Me.edLe_clascon.TabIndex = 171
        Me.edLe_clascon.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_clascon.TextInt = 0
        '
        'lbXx_clascon
        '
        Me.lbXx_clascon.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_clascon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_clascon.Location = New System.Drawing.Point(187, 397)
        Me.lbXx_clascon.Name = "lbXx_clascon"
        Me.lbXx_clascon.NTSDbField = ""
        Me.lbXx_clascon.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_clascon.TabIndex = 170
        Me.lbXx_clascon.Tooltip = ""
        Me.lbXx_clascon.UseMnemonic = False
        '
        'lbLe_status
        '
        Me.lbLe_status.AutoSize = True
        Me.lbLe_status.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_status.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_status.Location = New System.Drawing.Point(9, 9)
        Me.lbLe_status.Name = "lbLe_status"
        Me.lbLe_status.NTSDbField = ""
        Me.lbLe_status.Size = New System.Drawing.Size(38, 13)
        Me.lbLe_status.TabIndex = 125
        Me.lbLe_status.Text = "Status"
        Me.lbLe_status.Tooltip = ""
        Me.lbLe_status.UseMnemonic = False
        '
        'lbXx_listino
        '
        Me.lbXx_listino.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_listino.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_listino.Location = New System.Drawing.Point(187, 374)
        Me.lbXx_listino.Name = "lbXx_listino"
        Me.lbXx_listino.NTSDbField = ""
        Me.lbXx_listino.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_listino.TabIndex = 167
        Me.lbXx_listino.Tooltip = ""
        Me.lbXx_listino.UseMnemonic = False
        '
        'lbLe_clascon
        '
        Me.lbLe_clascon.AutoSize = True
        Me.lbLe_clascon.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_clascon.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_clascon.Location = New System.Drawing.Point(9, 400)
        Me.lbLe_clascon.Name = "lbLe_clascon"
        Me.lbLe_clascon.NTSDbField = ""
        Me.lbLe_clascon.Size = New System.Drawing.Size(84, 13)
        Me.lbLe_clascon.TabIndex = 172
        Me.lbLe_clascon.Text = "Classe di sconto"
        Me.lbLe_clascon.Tooltip = ""
        Me.lbLe_clascon.UseMnemonic = False
        '
        'edLe_banc2
        '
        Me.edLe_banc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_banc2.EditValue = ""
        Me.edLe_banc2.Location = New System.Drawing.Point(224, 351)
        Me.edLe_banc2.Name = "edLe_banc2"
        Me.edLe_banc2.NTSDbField = ""
        Me.edLe_banc2.NTSForzaVisZoom = False
        Me.edLe_banc2.NTSOldValue = ""
        Me.edLe_banc2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_banc2.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_banc2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_banc2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_banc2.Properties.AutoHeight = False
        Me.edLe_banc2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_banc2.Properties.MaxLength = 65536
        Me.edLe_banc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_banc2.Size = New System.Drawing.Size(361, 20)
        Me.edLe_banc2.TabIndex = 166
        Me.edLe_banc2.TextStr = ""
        '
        'lbXx_conto
        '
        Me.lbXx_conto.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conto.Location = New System.Drawing.Point(224, 29)
        Me.lbXx_conto.Name = "lbXx_conto"
        Me.lbXx_conto.NTSDbField = ""
        Me.lbXx_conto.Size = New System.Drawing.Size(361, 20)
        Me.lbXx_conto.TabIndex = 128
        Me.lbXx_conto.Tooltip = ""
        Me.lbXx_conto.UseMnemonic = False
        '
        'edLe_banc1
        '
        Me.edLe_banc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_banc1.EditValue = ""
        Me.edLe_banc1.Location = New System.Drawing.Point(224, 328)
        Me.edLe_banc1.Name = "edLe_banc1"
        Me.edLe_banc1.NTSDbField = ""
        Me.edLe_banc1.NTSForzaVisZoom = False
        Me.edLe_banc1.NTSOldValue = ""
        Me.edLe_banc1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_banc1.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_banc1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_banc1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_banc1.Properties.AutoHeight = False
        Me.edLe_banc1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_banc1.Properties.MaxLength = 65536
        Me.edLe_banc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_banc1.Size = New System.Drawing.Size(361, 20)
        Me.edLe_banc1.TabIndex = 163
        Me.edLe_banc1.TextStr = ""
        '
        'cbLe_status
        '
        Me.cbLe_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbLe_status.DataSource = Nothing
        Me.cbLe_status.DisplayMember = ""
        Me.cbLe_status.Enabled = False
        Me.cbLe_status.Location = New System.Drawing.Point(129, 6)
        Me.cbLe_status.Name = "cbLe_status"
        Me.cbLe_status.NTSDbField = ""
        Me.cbLe_status.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbLe_status.Properties.Appearance.Options.UseBackColor = True
        Me.cbLe_status.Properties.AutoHeight = False
        Me.cbLe_status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLe_status.Properties.DropDownRows = 30
        Me.cbLe_status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbLe_status.SelectedValue = ""
        Me.cbLe_status.Size = New System.Drawing.Size(89, 20)
        Me.cbLe_status.TabIndex = 124
        Me.cbLe_status.ValueMember = ""
        '
        'lbXx_codling
        '
        Me.lbXx_codling.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codling.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codling.Location = New System.Drawing.Point(187, 282)
        Me.lbXx_codling.Name = "lbXx_codling"
        Me.lbXx_codling.NTSDbField = ""
        Me.lbXx_codling.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_codling.TabIndex = 156
        Me.lbXx_codling.Tooltip = ""
        Me.lbXx_codling.UseMnemonic = False
        '
        'lbXx_agente
        '
        Me.lbXx_agente.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_agente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_agente.Location = New System.Drawing.Point(187, 121)
        Me.lbXx_agente.Name = "lbXx_agente"
        Me.lbXx_agente.NTSDbField = ""
        Me.lbXx_agente.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_agente.TabIndex = 138
        Me.lbXx_agente.Tooltip = ""
        Me.lbXx_agente.UseMnemonic = False
        '
        'lbXx_codperv
        '
        Me.lbXx_codperv.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codperv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codperv.Location = New System.Drawing.Point(187, 236)
        Me.lbXx_codperv.Name = "lbXx_codperv"
        Me.lbXx_codperv.NTSDbField = ""
        Me.lbXx_codperv.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_codperv.TabIndex = 153
        Me.lbXx_codperv.Tooltip = ""
        Me.lbXx_codperv.UseMnemonic = False
        '
        'lbXx_agente2
        '
        Me.lbXx_agente2.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_agente2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_agente2.Location = New System.Drawing.Point(187, 144)
        Me.lbXx_agente2.Name = "lbXx_agente2"
        Me.lbXx_agente2.NTSDbField = ""
        Me.lbXx_agente2.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_agente2.TabIndex = 141
        Me.lbXx_agente2.Tooltip = ""
        Me.lbXx_agente2.UseMnemonic = False
        '
        'lbXx_codpartn
        '
        Me.lbXx_codpartn.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codpartn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codpartn.Location = New System.Drawing.Point(224, 213)
        Me.lbXx_codpartn.Name = "lbXx_codpartn"
        Me.lbXx_codpartn.NTSDbField = ""
        Me.lbXx_codpartn.Size = New System.Drawing.Size(361, 20)
        Me.lbXx_codpartn.TabIndex = 150
        Me.lbXx_codpartn.Tooltip = ""
        Me.lbXx_codpartn.UseMnemonic = False
        '
        'lbXx_codcana
        '
        Me.lbXx_codcana.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codcana.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codcana.Location = New System.Drawing.Point(187, 167)
        Me.lbXx_codcana.Name = "lbXx_codcana"
        Me.lbXx_codcana.NTSDbField = ""
        Me.lbXx_codcana.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_codcana.TabIndex = 144
        Me.lbXx_codcana.Tooltip = ""
        Me.lbXx_codcana.UseMnemonic = False
        '
        'lbXx_codcptr
        '
        Me.lbXx_codcptr.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codcptr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codcptr.Location = New System.Drawing.Point(187, 190)
        Me.lbXx_codcptr.Name = "lbXx_codcptr"
        Me.lbXx_codcptr.NTSDbField = ""
        Me.lbXx_codcptr.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_codcptr.TabIndex = 147
        Me.lbXx_codcptr.Tooltip = ""
        Me.lbXx_codcptr.UseMnemonic = False
        '
        'lbXx_categ
        '
        Me.lbXx_categ.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_categ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_categ.Location = New System.Drawing.Point(187, 98)
        Me.lbXx_categ.Name = "lbXx_categ"
        Me.lbXx_categ.NTSDbField = ""
        Me.lbXx_categ.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_categ.TabIndex = 135
        Me.lbXx_categ.Tooltip = ""
        Me.lbXx_categ.UseMnemonic = False
        '
        'lbLe_listino
        '
        Me.lbLe_listino.AutoSize = True
        Me.lbLe_listino.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_listino.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_listino.Location = New System.Drawing.Point(9, 377)
        Me.lbLe_listino.Name = "lbLe_listino"
        Me.lbLe_listino.NTSDbField = ""
        Me.lbLe_listino.Size = New System.Drawing.Size(37, 13)
        Me.lbLe_listino.TabIndex = 169
        Me.lbLe_listino.Text = "Listino"
        Me.lbLe_listino.Tooltip = ""
        Me.lbLe_listino.UseMnemonic = False
        '
        'lbXx_coddest
        '
        Me.lbXx_coddest.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_coddest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_coddest.Location = New System.Drawing.Point(224, 52)
        Me.lbXx_coddest.Name = "lbXx_coddest"
        Me.lbXx_coddest.NTSDbField = ""
        Me.lbXx_coddest.Size = New System.Drawing.Size(361, 20)
        Me.lbXx_coddest.TabIndex = 131
        Me.lbXx_coddest.Tooltip = ""
        Me.lbXx_coddest.UseMnemonic = False
        '
        'edLe_conto
        '
        Me.edLe_conto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_conto.EditValue = "0"
        Me.edLe_conto.Enabled = False
        Me.edLe_conto.Location = New System.Drawing.Point(129, 29)
        Me.edLe_conto.Name = "edLe_conto"
        Me.edLe_conto.NTSDbField = ""
        Me.edLe_conto.NTSFormat = "0"
        Me.edLe_conto.NTSForzaVisZoom = False
        Me.edLe_conto.NTSOldValue = ""
        Me.edLe_conto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_conto.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_conto.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_conto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_conto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_conto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_conto.Properties.AutoHeight = False
        Me.edLe_conto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_conto.Properties.MaxLength = 65536
        Me.edLe_conto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_conto.Size = New System.Drawing.Size(89, 20)
        Me.edLe_conto.TabIndex = 127
        Me.edLe_conto.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_conto.TextInt = 0
        '
        'lbLe_cab
        '
        Me.lbLe_cab.AutoSize = True
        Me.lbLe_cab.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_cab.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_cab.Location = New System.Drawing.Point(9, 354)
        Me.lbLe_cab.Name = "lbLe_cab"
        Me.lbLe_cab.NTSDbField = ""
        Me.lbLe_cab.Size = New System.Drawing.Size(56, 13)
        Me.lbLe_cab.TabIndex = 165
        Me.lbLe_cab.Text = "CAB Filiale"
        Me.lbLe_cab.Tooltip = ""
        Me.lbLe_cab.UseMnemonic = False
        '
        'lbLe_conto
        '
        Me.lbLe_conto.AutoSize = True
        Me.lbLe_conto.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_conto.Location = New System.Drawing.Point(9, 32)
        Me.lbLe_conto.Name = "lbLe_conto"
        Me.lbLe_conto.NTSDbField = ""
        Me.lbLe_conto.Size = New System.Drawing.Size(36, 13)
        Me.lbLe_conto.TabIndex = 126
        Me.lbLe_conto.Text = "Conto"
        Me.lbLe_conto.Tooltip = ""
        Me.lbLe_conto.UseMnemonic = False
        '
        'lbXx_zona
        '
        Me.lbXx_zona.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_zona.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_zona.Location = New System.Drawing.Point(187, 75)
        Me.lbXx_zona.Name = "lbXx_zona"
        Me.lbXx_zona.NTSDbField = ""
        Me.lbXx_zona.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_zona.TabIndex = 132
        Me.lbXx_zona.Tooltip = ""
        Me.lbXx_zona.UseMnemonic = False
        '
        'lbLe_abi
        '
        Me.lbLe_abi.AutoSize = True
        Me.lbLe_abi.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_abi.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_abi.Location = New System.Drawing.Point(9, 331)
        Me.lbLe_abi.Name = "lbLe_abi"
        Me.lbLe_abi.NTSDbField = ""
        Me.lbLe_abi.Size = New System.Drawing.Size(56, 13)
        Me.lbLe_abi.TabIndex = 162
        Me.lbLe_abi.Text = "ABI Banca"
        Me.lbLe_abi.Tooltip = ""
        Me.lbLe_abi.UseMnemonic = False
        '
        'lbLe_categ
        '
        Me.lbLe_categ.AutoSize = True
        Me.lbLe_categ.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_categ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_categ.Location = New System.Drawing.Point(9, 102)
        Me.lbLe_categ.Name = "lbLe_categ"
        Me.lbLe_categ.NTSDbField = ""
        Me.lbLe_categ.Size = New System.Drawing.Size(54, 13)
        Me.lbLe_categ.TabIndex = 137
        Me.lbLe_categ.Text = "Categoria"
        Me.lbLe_categ.Tooltip = ""
        Me.lbLe_categ.UseMnemonic = False
        '
        'edLe_coddest
        '
        Me.edLe_coddest.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_coddest.EditValue = "0"
        Me.edLe_coddest.Enabled = False
        Me.edLe_coddest.Location = New System.Drawing.Point(129, 52)
        Me.edLe_coddest.Name = "edLe_coddest"
        Me.edLe_coddest.NTSDbField = ""
        Me.edLe_coddest.NTSFormat = "0"
        Me.edLe_coddest.NTSForzaVisZoom = False
        Me.edLe_coddest.NTSOldValue = ""
        Me.edLe_coddest.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_coddest.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_coddest.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_coddest.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_coddest.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_coddest.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_coddest.Properties.AutoHeight = False
        Me.edLe_coddest.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_coddest.Properties.MaxLength = 65536
        Me.edLe_coddest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_coddest.Size = New System.Drawing.Size(89, 20)
        Me.edLe_coddest.TabIndex = 130
        Me.edLe_coddest.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_coddest.TextInt = 0
        '
        'lbLe_note
        '
        Me.lbLe_note.AutoSize = True
        Me.lbLe_note.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_note.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_note.Location = New System.Drawing.Point(9, 308)
        Me.lbLe_note.Name = "lbLe_note"
        Me.lbLe_note.NTSDbField = ""
        Me.lbLe_note.Size = New System.Drawing.Size(30, 13)
        Me.lbLe_note.TabIndex = 159
        Me.lbLe_note.Text = "Note"
        Me.lbLe_note.Tooltip = ""
        Me.lbLe_note.UseMnemonic = False
        '
        'edLe_zona
        '
        Me.edLe_zona.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_zona.EditValue = "0"
        Me.edLe_zona.Location = New System.Drawing.Point(129, 75)
        Me.edLe_zona.Name = "edLe_zona"
        Me.edLe_zona.NTSDbField = ""
        Me.edLe_zona.NTSFormat = "0"
        Me.edLe_zona.NTSForzaVisZoom = False
        Me.edLe_zona.NTSOldValue = ""
        Me.edLe_zona.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_zona.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_zona.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_zona.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_zona.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_zona.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_zona.Properties.AutoHeight = False
        Me.edLe_zona.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_zona.Properties.MaxLength = 65536
        Me.edLe_zona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_zona.Size = New System.Drawing.Size(52, 20)
        Me.edLe_zona.TabIndex = 133
        Me.edLe_zona.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_zona.TextInt = 0
        '
        'lbLe_agente
        '
        Me.lbLe_agente.AutoSize = True
        Me.lbLe_agente.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_agente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_agente.Location = New System.Drawing.Point(9, 124)
        Me.lbLe_agente.Name = "lbLe_agente"
        Me.lbLe_agente.NTSDbField = ""
        Me.lbLe_agente.Size = New System.Drawing.Size(51, 13)
        Me.lbLe_agente.TabIndex = 140
        Me.lbLe_agente.Text = "Agente 1"
        Me.lbLe_agente.Tooltip = ""
        Me.lbLe_agente.UseMnemonic = False
        '
        'edLe_listino
        '
        Me.edLe_listino.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_listino.EditValue = "0"
        Me.edLe_listino.Location = New System.Drawing.Point(129, 374)
        Me.edLe_listino.Name = "edLe_listino"
        Me.edLe_listino.NTSDbField = ""
        Me.edLe_listino.NTSFormat = "0"
        Me.edLe_listino.NTSForzaVisZoom = False
        Me.edLe_listino.NTSOldValue = ""
        Me.edLe_listino.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_listino.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_listino.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_listino.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_listino.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_listino.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_listino.Properties.AutoHeight = False
        Me.edLe_listino.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_listino.Properties.MaxLength = 65536
        Me.edLe_listino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_listino.Size = New System.Drawing.Size(52, 20)
        Me.edLe_listino.TabIndex = 168
        Me.edLe_listino.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_listino.TextInt = 0
        '
        'lbLe_codling
        '
        Me.lbLe_codling.AutoSize = True
        Me.lbLe_codling.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codling.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codling.Location = New System.Drawing.Point(9, 284)
        Me.lbLe_codling.Name = "lbLe_codling"
        Me.lbLe_codling.NTSDbField = ""
        Me.lbLe_codling.Size = New System.Drawing.Size(38, 13)
        Me.lbLe_codling.TabIndex = 158
        Me.lbLe_codling.Text = "Lingua"
        Me.lbLe_codling.Tooltip = ""
        Me.lbLe_codling.UseMnemonic = False
        '
        'lbLe_zona
        '
        Me.lbLe_zona.AutoSize = True
        Me.lbLe_zona.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_zona.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_zona.Location = New System.Drawing.Point(9, 78)
        Me.lbLe_zona.Name = "lbLe_zona"
        Me.lbLe_zona.NTSDbField = ""
        Me.lbLe_zona.Size = New System.Drawing.Size(31, 13)
        Me.lbLe_zona.TabIndex = 134
        Me.lbLe_zona.Text = "Zona"
        Me.lbLe_zona.Tooltip = ""
        Me.lbLe_zona.UseMnemonic = False
        '
        'lbLe_agente2
        '
        Me.lbLe_agente2.AutoSize = True
        Me.lbLe_agente2.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_agente2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_agente2.Location = New System.Drawing.Point(9, 147)
        Me.lbLe_agente2.Name = "lbLe_agente2"
        Me.lbLe_agente2.NTSDbField = ""
        Me.lbLe_agente2.Size = New System.Drawing.Size(51, 13)
        Me.lbLe_agente2.TabIndex = 143
        Me.lbLe_agente2.Text = "Agente 2"
        Me.lbLe_agente2.Tooltip = ""
        Me.lbLe_agente2.UseMnemonic = False
        '
        'lbLe_coddest
        '
        Me.lbLe_coddest.AutoSize = True
        Me.lbLe_coddest.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_coddest.Location = New System.Drawing.Point(9, 55)
        Me.lbLe_coddest.Name = "lbLe_coddest"
        Me.lbLe_coddest.NTSDbField = ""
        Me.lbLe_coddest.Size = New System.Drawing.Size(106, 13)
        Me.lbLe_coddest.TabIndex = 129
        Me.lbLe_coddest.Text = "Destinazione diversa"
        Me.lbLe_coddest.Tooltip = ""
        Me.lbLe_coddest.UseMnemonic = False
        '
        'lbLe_codperv
        '
        Me.lbLe_codperv.AutoSize = True
        Me.lbLe_codperv.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codperv.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codperv.Location = New System.Drawing.Point(9, 239)
        Me.lbLe_codperv.Name = "lbLe_codperv"
        Me.lbLe_codperv.NTSDbField = ""
        Me.lbLe_codperv.Size = New System.Drawing.Size(118, 13)
        Me.lbLe_codperv.TabIndex = 155
        Me.lbLe_codperv.Text = "Modalità di acquisizione"
        Me.lbLe_codperv.Tooltip = ""
        Me.lbLe_codperv.UseMnemonic = False
        '
        'edLe_categ
        '
        Me.edLe_categ.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_categ.EditValue = "0"
        Me.edLe_categ.Location = New System.Drawing.Point(129, 98)
        Me.edLe_categ.Name = "edLe_categ"
        Me.edLe_categ.NTSDbField = ""
        Me.edLe_categ.NTSFormat = "0"
        Me.edLe_categ.NTSForzaVisZoom = False
        Me.edLe_categ.NTSOldValue = ""
        Me.edLe_categ.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_categ.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_categ.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_categ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_categ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_categ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_categ.Properties.AutoHeight = False
        Me.edLe_categ.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_categ.Properties.MaxLength = 65536
        Me.edLe_categ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_categ.Size = New System.Drawing.Size(52, 20)
        Me.edLe_categ.TabIndex = 136
        Me.edLe_categ.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_categ.TextInt = 0
        '
        'lbLe_codcana
        '
        Me.lbLe_codcana.AutoSize = True
        Me.lbLe_codcana.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codcana.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codcana.Location = New System.Drawing.Point(9, 170)
        Me.lbLe_codcana.Name = "lbLe_codcana"
        Me.lbLe_codcana.NTSDbField = ""
        Me.lbLe_codcana.Size = New System.Drawing.Size(90, 13)
        Me.lbLe_codcana.TabIndex = 146
        Me.lbLe_codcana.Text = "Canale di vendita"
        Me.lbLe_codcana.Tooltip = ""
        Me.lbLe_codcana.UseMnemonic = False
        '
        'edLe_agente
        '
        Me.edLe_agente.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_agente.EditValue = "0"
        Me.edLe_agente.Location = New System.Drawing.Point(129, 121)
        Me.edLe_agente.Name = "edLe_agente"
        Me.edLe_agente.NTSDbField = ""
        Me.edLe_agente.NTSFormat = "0"
        Me.edLe_agente.NTSForzaVisZoom = False
        Me.edLe_agente.NTSOldValue = ""
        Me.edLe_agente.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_agente.Properties.Appearance.Options.UseBackColor = True
    End Sub

End Class
