Partial Public Class FRMCRLEAD
    Inherits FRM__CHIL

#Region " Codice generato da Progettazione Windows Form "
    Private Sub InitializeComponentPart5()
        '
        'edLe_banc1
        '
        Me.edLe_banc1.Location = New System.Drawing.Point(221, 314)
        Me.edLe_banc1.Name = "edLe_banc1"
        Me.edLe_banc1.NTSDbField = ""
        Me.edLe_banc1.NTSForzaVisZoom = False
        Me.edLe_banc1.NTSOldValue = ""
        Me.edLe_banc1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_banc1.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_banc1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_banc1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_banc1.Properties.AutoHeight = False
        Me.edLe_banc1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_banc1.Properties.MaxLength = 65536
        Me.edLe_banc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_banc1.Size = New System.Drawing.Size(285, 20)
        Me.edLe_banc1.TabIndex = 163
        Me.edLe_banc1.TextStr = ""
        '
        'edLe_abi
        '
        Me.edLe_abi.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_abi.EditValue = "0"
        Me.edLe_abi.Location = New System.Drawing.Point(128, 314)
        Me.edLe_abi.Name = "edLe_abi"
        Me.edLe_abi.NTSDbField = ""
        Me.edLe_abi.NTSFormat = "0"
        Me.edLe_abi.NTSForzaVisZoom = False
        Me.edLe_abi.NTSOldValue = ""
        Me.edLe_abi.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_abi.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_abi.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_abi.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_abi.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_abi.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_abi.Properties.AutoHeight = False
        Me.edLe_abi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_abi.Properties.MaxLength = 65536
        Me.edLe_abi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_abi.Size = New System.Drawing.Size(89, 20)
        Me.edLe_abi.TabIndex = 161
        Me.edLe_abi.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_abi.TextInt = 0
        '
        'lbLe_abi
        '
        Me.lbLe_abi.AutoSize = True
        Me.lbLe_abi.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_abi.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_abi.Location = New System.Drawing.Point(9, 317)
        Me.lbLe_abi.Name = "lbLe_abi"
        Me.lbLe_abi.NTSDbField = ""
        Me.lbLe_abi.Size = New System.Drawing.Size(56, 13)
        Me.lbLe_abi.TabIndex = 162
        Me.lbLe_abi.Text = "ABI Banca"
        Me.lbLe_abi.Tooltip = ""
        Me.lbLe_abi.UseMnemonic = False
        '
        'edLe_note
        '
        Me.edLe_note.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_note.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_note.EditValue = ""
        Me.edLe_note.Location = New System.Drawing.Point(128, 292)
        Me.edLe_note.Name = "edLe_note"
        Me.edLe_note.NTSDbField = ""
        Me.edLe_note.NTSForzaVisZoom = False
        Me.edLe_note.NTSOldValue = ""
        Me.edLe_note.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_note.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_note.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_note.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_note.Properties.AutoHeight = False
        Me.edLe_note.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_note.Properties.MaxLength = 65536
        Me.edLe_note.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_note.Size = New System.Drawing.Size(378, 20)
        Me.edLe_note.TabIndex = 160
        Me.edLe_note.TextStr = ""
        '
        'lbLe_note
        '
        Me.lbLe_note.AutoSize = True
        Me.lbLe_note.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_note.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_note.Location = New System.Drawing.Point(9, 296)
        Me.lbLe_note.Name = "lbLe_note"
        Me.lbLe_note.NTSDbField = ""
        Me.lbLe_note.Size = New System.Drawing.Size(30, 13)
        Me.lbLe_note.TabIndex = 159
        Me.lbLe_note.Text = "Note"
        Me.lbLe_note.Tooltip = ""
        Me.lbLe_note.UseMnemonic = False
        '
        'edLe_codling
        '
        Me.edLe_codling.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codling.EditValue = "0"
        Me.edLe_codling.Location = New System.Drawing.Point(128, 270)
        Me.edLe_codling.Name = "edLe_codling"
        Me.edLe_codling.NTSDbField = ""
        Me.edLe_codling.NTSFormat = "0"
        Me.edLe_codling.NTSForzaVisZoom = False
        Me.edLe_codling.NTSOldValue = ""
        Me.edLe_codling.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codling.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codling.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_codling.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_codling.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codling.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codling.Properties.AutoHeight = False
        Me.edLe_codling.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_codling.Properties.MaxLength = 65536
        Me.edLe_codling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codling.Size = New System.Drawing.Size(52, 20)
        Me.edLe_codling.TabIndex = 157
        Me.edLe_codling.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codling.TextInt = 0
        '
        'lbXx_codling
        '
        Me.lbXx_codling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codling.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codling.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codling.Location = New System.Drawing.Point(184, 270)
        Me.lbXx_codling.Name = "lbXx_codling"
        Me.lbXx_codling.NTSDbField = ""
        Me.lbXx_codling.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_codling.TabIndex = 156
        Me.lbXx_codling.Tooltip = ""
        Me.lbXx_codling.UseMnemonic = False
        '
        'lbLe_codling
        '
        Me.lbLe_codling.AutoSize = True
        Me.lbLe_codling.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codling.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codling.Location = New System.Drawing.Point(9, 274)
        Me.lbLe_codling.Name = "lbLe_codling"
        Me.lbLe_codling.NTSDbField = ""
        Me.lbLe_codling.Size = New System.Drawing.Size(38, 13)
        Me.lbLe_codling.TabIndex = 158
        Me.lbLe_codling.Text = "Lingua"
        Me.lbLe_codling.Tooltip = ""
        Me.lbLe_codling.UseMnemonic = False
        '
        'edLe_codperv
        '
        Me.edLe_codperv.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codperv.EditValue = "0"
        Me.edLe_codperv.Location = New System.Drawing.Point(128, 226)
        Me.edLe_codperv.Name = "edLe_codperv"
        Me.edLe_codperv.NTSDbField = ""
        Me.edLe_codperv.NTSFormat = "0"
        Me.edLe_codperv.NTSForzaVisZoom = False
        Me.edLe_codperv.NTSOldValue = ""
        Me.edLe_codperv.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codperv.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codperv.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_codperv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_codperv.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codperv.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codperv.Properties.AutoHeight = False
        Me.edLe_codperv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_codperv.Properties.MaxLength = 65536
        Me.edLe_codperv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codperv.Size = New System.Drawing.Size(52, 20)
        Me.edLe_codperv.TabIndex = 154
        Me.edLe_codperv.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codperv.TextInt = 0
        '
        'lbXx_codperv
        '
        Me.lbXx_codperv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codperv.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codperv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codperv.Location = New System.Drawing.Point(184, 226)
        Me.lbXx_codperv.Name = "lbXx_codperv"
        Me.lbXx_codperv.NTSDbField = ""
        Me.lbXx_codperv.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_codperv.TabIndex = 153
        Me.lbXx_codperv.Tooltip = ""
        Me.lbXx_codperv.UseMnemonic = False
        '
        'lbLe_codperv
        '
        Me.lbLe_codperv.AutoSize = True
        Me.lbLe_codperv.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codperv.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codperv.Location = New System.Drawing.Point(9, 229)
        Me.lbLe_codperv.Name = "lbLe_codperv"
        Me.lbLe_codperv.NTSDbField = ""
        Me.lbLe_codperv.Size = New System.Drawing.Size(118, 13)
        Me.lbLe_codperv.TabIndex = 155
        Me.lbLe_codperv.Text = "Modalità di acquisizione"
        Me.lbLe_codperv.Tooltip = ""
        Me.lbLe_codperv.UseMnemonic = False
        '
        'edLe_codpartn
        '
        Me.edLe_codpartn.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codpartn.EditValue = "0"
        Me.edLe_codpartn.Location = New System.Drawing.Point(128, 204)
        Me.edLe_codpartn.Name = "edLe_codpartn"
        Me.edLe_codpartn.NTSDbField = ""
        Me.edLe_codpartn.NTSFormat = "0"
        Me.edLe_codpartn.NTSForzaVisZoom = False
        Me.edLe_codpartn.NTSOldValue = ""
        Me.edLe_codpartn.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codpartn.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codpartn.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_codpartn.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_codpartn.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codpartn.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codpartn.Properties.AutoHeight = False
        Me.edLe_codpartn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_codpartn.Properties.MaxLength = 65536
        Me.edLe_codpartn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codpartn.Size = New System.Drawing.Size(89, 20)
        Me.edLe_codpartn.TabIndex = 151
        Me.edLe_codpartn.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codpartn.TextInt = 0
        '
        'lbXx_codpartn
        '
        Me.lbXx_codpartn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codpartn.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codpartn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codpartn.Location = New System.Drawing.Point(221, 204)
        Me.lbXx_codpartn.Name = "lbXx_codpartn"
        Me.lbXx_codpartn.NTSDbField = ""
        Me.lbXx_codpartn.Size = New System.Drawing.Size(285, 20)
        Me.lbXx_codpartn.TabIndex = 150
        Me.lbXx_codpartn.Tooltip = ""
        Me.lbXx_codpartn.UseMnemonic = False
        '
        'lbLe_codpartn
        '
        Me.lbLe_codpartn.AutoSize = True
        Me.lbLe_codpartn.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codpartn.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codpartn.Location = New System.Drawing.Point(9, 207)
        Me.lbLe_codpartn.Name = "lbLe_codpartn"
        Me.lbLe_codpartn.NTSDbField = ""
        Me.lbLe_codpartn.Size = New System.Drawing.Size(43, 13)
        Me.lbLe_codpartn.TabIndex = 152
        Me.lbLe_codpartn.Text = "Partner"
        Me.lbLe_codpartn.Tooltip = ""
        Me.lbLe_codpartn.UseMnemonic = False
        '
        'edLe_codcptr
        '
        Me.edLe_codcptr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edLe_codcptr.EditValue = "0"
        Me.edLe_codcptr.Location = New System.Drawing.Point(128, 182)
        Me.edLe_codcptr.Name = "edLe_codcptr"
        Me.edLe_codcptr.NTSDbField = ""
        Me.edLe_codcptr.NTSFormat = "0"
        Me.edLe_codcptr.NTSForzaVisZoom = False
        Me.edLe_codcptr.NTSOldValue = ""
        Me.edLe_codcptr.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codcptr.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codcptr.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_codcptr.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_codcptr.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codcptr.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codcptr.Properties.AutoHeight = False
        Me.edLe_codcptr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_codcptr.Properties.MaxLength = 65536
        Me.edLe_codcptr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codcptr.Size = New System.Drawing.Size(52, 20)
        Me.edLe_codcptr.TabIndex = 148
        Me.edLe_codcptr.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codcptr.TextInt = 0
        '
        'lbXx_codcptr
        '
        Me.lbXx_codcptr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codcptr.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codcptr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codcptr.Location = New System.Drawing.Point(184, 182)
        Me.lbXx_codcptr.Name = "lbXx_codcptr"
        Me.lbXx_codcptr.NTSDbField = ""
        Me.lbXx_codcptr.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_codcptr.TabIndex = 147
        Me.lbXx_codcptr.Tooltip = ""
        Me.lbXx_codcptr.UseMnemonic = False
        '
        'lbLe_codcptr
        '
        Me.lbLe_codcptr.AutoSize = True
        Me.lbLe_codcptr.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codcptr.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codcptr.Location = New System.Drawing.Point(9, 185)
        Me.lbLe_codcptr.Name = "lbLe_codcptr"
        Me.lbLe_codcptr.NTSDbField = ""
        Me.lbLe_codcptr.Size = New System.Drawing.Size(115, 13)
        Me.lbLe_codcptr.TabIndex = 149
        Me.lbLe_codcptr.Text = "Concorrente principale"
        Me.lbLe_codcptr.Tooltip = ""
        Me.lbLe_codcptr.UseMnemonic = False
        '
        'edLe_codcana
        '
        Me.edLe_codcana.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codcana.EditValue = "0"
        Me.edLe_codcana.Location = New System.Drawing.Point(128, 160)
        Me.edLe_codcana.Name = "edLe_codcana"
        Me.edLe_codcana.NTSDbField = ""
        Me.edLe_codcana.NTSFormat = "0"
        Me.edLe_codcana.NTSForzaVisZoom = False
        Me.edLe_codcana.NTSOldValue = ""
        Me.edLe_codcana.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codcana.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codcana.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_codcana.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_codcana.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codcana.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codcana.Properties.AutoHeight = False
        Me.edLe_codcana.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_codcana.Properties.MaxLength = 65536
        Me.edLe_codcana.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codcana.Size = New System.Drawing.Size(52, 20)
        Me.edLe_codcana.TabIndex = 145
        Me.edLe_codcana.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codcana.TextInt = 0
        '
        'lbXx_codcana
        '
        Me.lbXx_codcana.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codcana.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codcana.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codcana.Location = New System.Drawing.Point(184, 160)
        Me.lbXx_codcana.Name = "lbXx_codcana"
        Me.lbXx_codcana.NTSDbField = ""
        Me.lbXx_codcana.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_codcana.TabIndex = 144
        Me.lbXx_codcana.Tooltip = ""
        Me.lbXx_codcana.UseMnemonic = False
        '
        'lbLe_codcana
        '
        Me.lbLe_codcana.AutoSize = True
        Me.lbLe_codcana.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codcana.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codcana.Location = New System.Drawing.Point(9, 163)
        Me.lbLe_codcana.Name = "lbLe_codcana"
        Me.lbLe_codcana.NTSDbField = ""
        Me.lbLe_codcana.Size = New System.Drawing.Size(90, 13)
        Me.lbLe_codcana.TabIndex = 146
        Me.lbLe_codcana.Text = "Canale di vendita"
        Me.lbLe_codcana.Tooltip = ""
        Me.lbLe_codcana.UseMnemonic = False
        '
        'edLe_agente2
        '
        Me.edLe_agente2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_agente2.EditValue = "0"
        Me.edLe_agente2.Location = New System.Drawing.Point(128, 138)
        Me.edLe_agente2.Name = "edLe_agente2"
        Me.edLe_agente2.NTSDbField = ""
        Me.edLe_agente2.NTSFormat = "0"
        Me.edLe_agente2.NTSForzaVisZoom = False
        Me.edLe_agente2.NTSOldValue = ""
        Me.edLe_agente2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_agente2.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_agente2.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_agente2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_agente2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_agente2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_agente2.Properties.AutoHeight = False
        Me.edLe_agente2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_agente2.Properties.MaxLength = 65536
        Me.edLe_agente2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_agente2.Size = New System.Drawing.Size(52, 20)
        Me.edLe_agente2.TabIndex = 142
        Me.edLe_agente2.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_agente2.TextInt = 0
        '
        'lbXx_agente2
        '
        Me.lbXx_agente2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_agente2.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_agente2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_agente2.Location = New System.Drawing.Point(184, 138)
        Me.lbXx_agente2.Name = "lbXx_agente2"
        Me.lbXx_agente2.NTSDbField = ""
        Me.lbXx_agente2.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_agente2.TabIndex = 141
        Me.lbXx_agente2.Tooltip = ""
        Me.lbXx_agente2.UseMnemonic = False
        '
        'lbLe_agente2
        '
        Me.lbLe_agente2.AutoSize = True
        Me.lbLe_agente2.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_agente2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_agente2.Location = New System.Drawing.Point(9, 141)
        Me.lbLe_agente2.Name = "lbLe_agente2"
        Me.lbLe_agente2.NTSDbField = ""
        Me.lbLe_agente2.Size = New System.Drawing.Size(51, 13)
        Me.lbLe_agente2.TabIndex = 143
        Me.lbLe_agente2.Text = "Agente 2"
        Me.lbLe_agente2.Tooltip = ""
        Me.lbLe_agente2.UseMnemonic = False
        '
        'edLe_agente
        '
        Me.edLe_agente.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_agente.EditValue = "0"
        Me.edLe_agente.Location = New System.Drawing.Point(128, 116)
        Me.edLe_agente.Name = "edLe_agente"
        Me.edLe_agente.NTSDbField = ""
        Me.edLe_agente.NTSFormat = "0"
        Me.edLe_agente.NTSForzaVisZoom = False
        Me.edLe_agente.NTSOldValue = ""
        Me.edLe_agente.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_agente.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_agente.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_agente.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_agente.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_agente.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_agente.Properties.AutoHeight = False
        Me.edLe_agente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_agente.Properties.MaxLength = 65536
        Me.edLe_agente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_agente.Size = New System.Drawing.Size(52, 20)
        Me.edLe_agente.TabIndex = 139
        Me.edLe_agente.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_agente.TextInt = 0
        '
        'lbXx_agente
        '
        Me.lbXx_agente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_agente.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_agente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_agente.Location = New System.Drawing.Point(184, 116)
        Me.lbXx_agente.Name = "lbXx_agente"
        Me.lbXx_agente.NTSDbField = ""
        Me.lbXx_agente.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_agente.TabIndex = 138
        Me.lbXx_agente.Tooltip = ""
        Me.lbXx_agente.UseMnemonic = False
        '
        'lbLe_agente
        '
        Me.lbLe_agente.AutoSize = True
        Me.lbLe_agente.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_agente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_agente.Location = New System.Drawing.Point(9, 119)
        Me.lbLe_agente.Name = "lbLe_agente"
        Me.lbLe_agente.NTSDbField = ""
        Me.lbLe_agente.Size = New System.Drawing.Size(51, 13)
        Me.lbLe_agente.TabIndex = 140
        Me.lbLe_agente.Text = "Agente 1"
        Me.lbLe_agente.Tooltip = ""
        Me.lbLe_agente.UseMnemonic = False
        '
        'edLe_categ
        '
        Me.edLe_categ.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_categ.EditValue = "0"
        Me.edLe_categ.Location = New System.Drawing.Point(128, 94)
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
        Me.edLe_categ.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_categ.Properties.MaxLength = 65536
        Me.edLe_categ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_categ.Size = New System.Drawing.Size(52, 20)
        Me.edLe_categ.TabIndex = 136
        Me.edLe_categ.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_categ.TextInt = 0
        '
        'lbXx_categ
        '
        Me.lbXx_categ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_categ.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_categ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_categ.Location = New System.Drawing.Point(184, 94)
        Me.lbXx_categ.Name = "lbXx_categ"
        Me.lbXx_categ.NTSDbField = ""
        Me.lbXx_categ.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_categ.TabIndex = 135
        Me.lbXx_categ.Tooltip = ""
        Me.lbXx_categ.UseMnemonic = False
        '
        'lbLe_categ
        '
        Me.lbLe_categ.AutoSize = True
        Me.lbLe_categ.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_categ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_categ.Location = New System.Drawing.Point(9, 97)
        Me.lbLe_categ.Name = "lbLe_categ"
        Me.lbLe_categ.NTSDbField = ""
        Me.lbLe_categ.Size = New System.Drawing.Size(54, 13)
        Me.lbLe_categ.TabIndex = 137
        Me.lbLe_categ.Text = "Categoria"
        Me.lbLe_categ.Tooltip = ""
        Me.lbLe_categ.UseMnemonic = False
        '
        'edLe_zona
        '
        Me.edLe_zona.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_zona.EditValue = "0"
        Me.edLe_zona.Location = New System.Drawing.Point(128, 72)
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
        Me.edLe_zona.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_zona.Properties.MaxLength = 65536
        Me.edLe_zona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_zona.Size = New System.Drawing.Size(52, 20)
        Me.edLe_zona.TabIndex = 133
        Me.edLe_zona.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_zona.TextInt = 0
        '
        'lbXx_zona
        '
        Me.lbXx_zona.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_zona.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_zona.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_zona.Location = New System.Drawing.Point(184, 72)
        Me.lbXx_zona.Name = "lbXx_zona"
        Me.lbXx_zona.NTSDbField = ""
        Me.lbXx_zona.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_zona.TabIndex = 132
        Me.lbXx_zona.Tooltip = ""
        Me.lbXx_zona.UseMnemonic = False
        '
        'lbLe_zona
        '
        Me.lbLe_zona.AutoSize = True
        Me.lbLe_zona.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_zona.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_zona.Location = New System.Drawing.Point(9, 76)
        Me.lbLe_zona.Name = "lbLe_zona"
        Me.lbLe_zona.NTSDbField = ""
        Me.lbLe_zona.Size = New System.Drawing.Size(31, 13)
        Me.lbLe_zona.TabIndex = 134
        Me.lbLe_zona.Text = "Zona"
        Me.lbLe_zona.Tooltip = ""
        Me.lbLe_zona.UseMnemonic = False
        '
        'lbLe_coddest
        '
        Me.lbLe_coddest.AutoSize = True
        Me.lbLe_coddest.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_coddest.Location = New System.Drawing.Point(9, 53)
        Me.lbLe_coddest.Name = "lbLe_coddest"
        Me.lbLe_coddest.NTSDbField = ""
        Me.lbLe_coddest.Size = New System.Drawing.Size(106, 13)
        Me.lbLe_coddest.TabIndex = 129
        Me.lbLe_coddest.Text = "Destinazione diversa"
        Me.lbLe_coddest.Tooltip = ""
        Me.lbLe_coddest.UseMnemonic = False
        '
        'edLe_coddest
        '
        Me.edLe_coddest.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_coddest.EditValue = "0"
        Me.edLe_coddest.Enabled = False
        Me.edLe_coddest.Location = New System.Drawing.Point(128, 50)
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
        Me.edLe_coddest.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_coddest.Properties.MaxLength = 65536
        Me.edLe_coddest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_coddest.Size = New System.Drawing.Size(89, 20)
        Me.edLe_coddest.TabIndex = 130
        Me.edLe_coddest.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_coddest.TextInt = 0
        '
        'lbXx_coddest
        '
        Me.lbXx_coddest.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_coddest.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_coddest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_coddest.Location = New System.Drawing.Point(221, 50)
        Me.lbXx_coddest.Name = "lbXx_coddest"
        Me.lbXx_coddest.NTSDbField = ""
        Me.lbXx_coddest.Size = New System.Drawing.Size(285, 20)
        Me.lbXx_coddest.TabIndex = 131
        Me.lbXx_coddest.Tooltip = ""
        Me.lbXx_coddest.UseMnemonic = False
        '
        'lbLe_conto
        '
        Me.lbLe_conto.AutoSize = True
        Me.lbLe_conto.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_conto.Location = New System.Drawing.Point(9, 31)
        Me.lbLe_conto.Name = "lbLe_conto"
        Me.lbLe_conto.NTSDbField = ""
        Me.lbLe_conto.Size = New System.Drawing.Size(36, 13)
        Me.lbLe_conto.TabIndex = 126
        Me.lbLe_conto.Text = "Conto"
        Me.lbLe_conto.Tooltip = ""
        Me.lbLe_conto.UseMnemonic = False
        '
        'edLe_conto
        '
        Me.edLe_conto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_conto.EditValue = "0"
        Me.edLe_conto.Enabled = False
        Me.edLe_conto.Location = New System.Drawing.Point(128, 28)
        Me.edLe_conto.Name = "edLe_conto"
        Me.edLe_conto.NTSDbField = ""
        Me.edLe_conto.NTSFormat = "0"
        Me.edLe_conto.NTSForzaVisZoom = False
        Me.edLe_conto.NTSOldValue = ""
        Me.edLe_conto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_conto.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_conto.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_conto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    End Sub
#End Region


End Class
