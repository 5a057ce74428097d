Imports System.Windows.Forms
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTab
Imports SytaVan.CLSCMUtility
Imports SytaVan.CLSXXERP

Partial Public Class FRMCRLEAD
    Inherits SytaVan.FRM__CHIL

#Region " Windows Form Designer generated code "

    Private Sub InitializeComponentPart4()

        '
        'edLe_webuid
        '
        Me.edLe_webuid.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.edLe_webuid.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_webuid.EditValue = ""
        Me.edLe_webuid.Location = New System.Drawing.Point(8, 86)
        Me.edLe_webuid.Name = "edLe_webuid"
        Me.edLe_webuid.NTSDbField = ""
        Me.edLe_webuid.NTSForzaVisZoom = False
        Me.edLe_webuid.NTSOldValue = ""
        Me.edLe_webuid.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_webuid.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_webuid.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_webuid.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_webuid.Properties.AutoHeight = False
        Me.edLe_webuid.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_webuid.Properties.MaxLength = 65536
        Me.edLe_webuid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_webuid.Size = New System.Drawing.Size(244, 20)
        Me.edLe_webuid.TabIndex = 177
        Me.edLe_webuid.TextStr = ""
        '
        'edLe_website
        '
        Me.edLe_website.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.edLe_website.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_website.EditValue = ""
        Me.edLe_website.Location = New System.Drawing.Point(8, 47)
        Me.edLe_website.Name = "edLe_website"
        Me.edLe_website.NTSDbField = ""
        Me.edLe_website.NTSForzaVisZoom = False
        Me.edLe_website.NTSOldValue = ""
        Me.edLe_website.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_website.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_website.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_website.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_website.Properties.AutoHeight = False
        Me.edLe_website.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_website.Properties.MaxLength = 65536
        Me.edLe_website.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_website.Size = New System.Drawing.Size(244, 20)
        Me.edLe_website.TabIndex = 176
        Me.edLe_website.TextStr = ""
        '
        'lbLe_webpwd
        '
        Me.lbLe_webpwd.AutoSize = True
        Me.lbLe_webpwd.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_webpwd.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_webpwd.Location = New System.Drawing.Point(5, 109)
        Me.lbLe_webpwd.Name = "lbLe_webpwd"
        Me.lbLe_webpwd.NTSDbField = ""
        Me.lbLe_webpwd.Size = New System.Drawing.Size(99, 13)
        Me.lbLe_webpwd.TabIndex = 175
        Me.lbLe_webpwd.Text = "Password Web-site"
        Me.lbLe_webpwd.Tooltip = ""
        Me.lbLe_webpwd.UseMnemonic = False
        '
        'lbLe_webuid
        '
        Me.lbLe_webuid.AutoSize = True
        Me.lbLe_webuid.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_webuid.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_webuid.Location = New System.Drawing.Point(5, 70)
        Me.lbLe_webuid.Name = "lbLe_webuid"
        Me.lbLe_webuid.NTSDbField = ""
        Me.lbLe_webuid.Size = New System.Drawing.Size(86, 13)
        Me.lbLe_webuid.TabIndex = 174
        Me.lbLe_webuid.Text = "UserID Web-site"
        Me.lbLe_webuid.Tooltip = ""
        Me.lbLe_webuid.UseMnemonic = False
        '
        'lbLe_website
        '
        Me.lbLe_website.AutoSize = True
        Me.lbLe_website.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_website.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_website.Location = New System.Drawing.Point(5, 31)
        Me.lbLe_website.Name = "lbLe_website"
        Me.lbLe_website.NTSDbField = ""
        Me.lbLe_website.Size = New System.Drawing.Size(50, 13)
        Me.lbLe_website.TabIndex = 173
        Me.lbLe_website.Text = "Web-site"
        Me.lbLe_website.Tooltip = ""
        Me.lbLe_website.UseMnemonic = False
        '
        'edLe_inlavoraz
        '
        Me.edLe_inlavoraz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_inlavoraz.EditValue = ""
        Me.edLe_inlavoraz.Location = New System.Drawing.Point(102, 9)
        Me.edLe_inlavoraz.Name = "edLe_inlavoraz"
        Me.edLe_inlavoraz.NTSDbField = ""
        Me.edLe_inlavoraz.NTSForzaVisZoom = False
        Me.edLe_inlavoraz.NTSOldValue = ""
        Me.edLe_inlavoraz.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_inlavoraz.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_inlavoraz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_inlavoraz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_inlavoraz.Properties.AutoHeight = False
        Me.edLe_inlavoraz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_inlavoraz.Properties.MaxLength = 65536
        Me.edLe_inlavoraz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_inlavoraz.Size = New System.Drawing.Size(161, 20)
        Me.edLe_inlavoraz.TabIndex = 635
        Me.edLe_inlavoraz.TextStr = ""
        '
        'lbLe_inlavoraz
        '
        Me.lbLe_inlavoraz.AutoSize = True
        Me.lbLe_inlavoraz.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_inlavoraz.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_inlavoraz.Location = New System.Drawing.Point(11, 12)
        Me.lbLe_inlavoraz.Name = "lbLe_inlavoraz"
        Me.lbLe_inlavoraz.NTSDbField = ""
        Me.lbLe_inlavoraz.Size = New System.Drawing.Size(75, 13)
        Me.lbLe_inlavoraz.TabIndex = 634
        Me.lbLe_inlavoraz.Text = "In lavorazione"
        Me.lbLe_inlavoraz.Tooltip = ""
        Me.lbLe_inlavoraz.UseMnemonic = False
        '
        'fmPage2Left
        '
        Me.fmPage2Left.AllowDrop = True
        Me.fmPage2Left.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPage2Left.Appearance.Options.UseBackColor = True
        Me.fmPage2Left.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fmPage2Left.Controls.Add(Me.edLe_capogruppo)
        Me.fmPage2Left.Controls.Add(Me.lbXx_capogruppo)
        Me.fmPage2Left.Controls.Add(Me.lbCapoGruppo)
        Me.fmPage2Left.Controls.Add(Me.edLe_codcamp)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codcamp)
        Me.fmPage2Left.Controls.Add(Me.lbCampagna)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codstco)
        Me.fmPage2Left.Controls.Add(Me.edLe_codstco)
        Me.fmPage2Left.Controls.Add(Me.lbStatusCommerciale)
        Me.fmPage2Left.Controls.Add(Me.edPortoConto)
        Me.fmPage2Left.Controls.Add(Me.lbXxPortoConto)
        Me.fmPage2Left.Controls.Add(Me.lbPortoConto)
        Me.fmPage2Left.Controls.Add(Me.edPagaConto)
        Me.fmPage2Left.Controls.Add(Me.lbXxPagaConto)
        Me.fmPage2Left.Controls.Add(Me.lbPagaConto)
        Me.fmPage2Left.Controls.Add(Me.edLe_clascon)
        Me.fmPage2Left.Controls.Add(Me.lbXx_clascon)
        Me.fmPage2Left.Controls.Add(Me.lbLe_clascon)
        Me.fmPage2Left.Controls.Add(Me.edLe_listino)
        Me.fmPage2Left.Controls.Add(Me.lbXx_listino)
        Me.fmPage2Left.Controls.Add(Me.lbLe_listino)
        Me.fmPage2Left.Controls.Add(Me.edLe_banc2)
        Me.fmPage2Left.Controls.Add(Me.edLe_cab)
        Me.fmPage2Left.Controls.Add(Me.lbLe_cab)
        Me.fmPage2Left.Controls.Add(Me.edLe_banc1)
        Me.fmPage2Left.Controls.Add(Me.edLe_abi)
        Me.fmPage2Left.Controls.Add(Me.lbLe_abi)
        Me.fmPage2Left.Controls.Add(Me.edLe_note)
        Me.fmPage2Left.Controls.Add(Me.lbLe_note)
        Me.fmPage2Left.Controls.Add(Me.edLe_codling)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codling)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codling)
        Me.fmPage2Left.Controls.Add(Me.edLe_codperv)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codperv)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codperv)
        Me.fmPage2Left.Controls.Add(Me.edLe_codpartn)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codpartn)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codpartn)
        Me.fmPage2Left.Controls.Add(Me.edLe_codcptr)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codcptr)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codcptr)
        Me.fmPage2Left.Controls.Add(Me.edLe_codcana)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codcana)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codcana)
        Me.fmPage2Left.Controls.Add(Me.edLe_agente2)
        Me.fmPage2Left.Controls.Add(Me.lbXx_agente2)
        Me.fmPage2Left.Controls.Add(Me.lbLe_agente2)
        Me.fmPage2Left.Controls.Add(Me.edLe_agente)
        Me.fmPage2Left.Controls.Add(Me.lbXx_agente)
        Me.fmPage2Left.Controls.Add(Me.lbLe_agente)
        Me.fmPage2Left.Controls.Add(Me.edLe_categ)
        Me.fmPage2Left.Controls.Add(Me.lbXx_categ)
        Me.fmPage2Left.Controls.Add(Me.lbLe_categ)
        Me.fmPage2Left.Controls.Add(Me.edLe_zona)
        Me.fmPage2Left.Controls.Add(Me.lbXx_zona)
        Me.fmPage2Left.Controls.Add(Me.lbLe_zona)
        Me.fmPage2Left.Controls.Add(Me.lbLe_coddest)
        Me.fmPage2Left.Controls.Add(Me.edLe_coddest)
        Me.fmPage2Left.Controls.Add(Me.lbXx_coddest)
        Me.fmPage2Left.Controls.Add(Me.lbLe_conto)
        Me.fmPage2Left.Controls.Add(Me.edLe_conto)
        Me.fmPage2Left.Controls.Add(Me.lbXx_conto)
        Me.fmPage2Left.Controls.Add(Me.lbLe_status)
        Me.fmPage2Left.Controls.Add(Me.cbLe_status)
        Me.fmPage2Left.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPage2Left.Dock = System.Windows.Forms.DockStyle.Left
        Me.fmPage2Left.Location = New System.Drawing.Point(0, 0)
        Me.fmPage2Left.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.fmPage2Left.LookAndFeel.UseDefaultLookAndFeel = False
        Me.fmPage2Left.Name = "fmPage2Left"
        Me.fmPage2Left.NTSActiveTrasparency = True
        Me.fmPage2Left.Size = New System.Drawing.Size(512, 469)
        Me.fmPage2Left.TabIndex = 107
        Me.fmPage2Left.Text = "NtsPanel1"
        '
        'edLe_capogruppo
        '
        Me.edLe_capogruppo.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_capogruppo.EditValue = "0"
        Me.edLe_capogruppo.Location = New System.Drawing.Point(128, 446)
        Me.edLe_capogruppo.Name = "edLe_capogruppo"
        Me.edLe_capogruppo.NTSDbField = ""
        Me.edLe_capogruppo.NTSFormat = "0"
        Me.edLe_capogruppo.NTSForzaVisZoom = False
        Me.edLe_capogruppo.NTSOldValue = ""
        Me.edLe_capogruppo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_capogruppo.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_capogruppo.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_capogruppo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_capogruppo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_capogruppo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_capogruppo.Properties.AutoHeight = False
        Me.edLe_capogruppo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_capogruppo.Properties.MaxLength = 65536
        Me.edLe_capogruppo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_capogruppo.Size = New System.Drawing.Size(89, 20)
        Me.edLe_capogruppo.TabIndex = 187
        Me.edLe_capogruppo.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_capogruppo.TextInt = 0
        '
        'lbXx_capogruppo
        '
        Me.lbXx_capogruppo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_capogruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_capogruppo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_capogruppo.Location = New System.Drawing.Point(221, 446)
        Me.lbXx_capogruppo.Name = "lbXx_capogruppo"
        Me.lbXx_capogruppo.NTSDbField = ""
        Me.lbXx_capogruppo.Size = New System.Drawing.Size(285, 20)
        Me.lbXx_capogruppo.TabIndex = 186
        Me.lbXx_capogruppo.Tooltip = ""
        Me.lbXx_capogruppo.UseMnemonic = False
        '
        'lbCapoGruppo
        '
        Me.lbCapoGruppo.AutoSize = True
        Me.lbCapoGruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbCapoGruppo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbCapoGruppo.Location = New System.Drawing.Point(9, 449)
        Me.lbCapoGruppo.Name = "lbCapoGruppo"
        Me.lbCapoGruppo.NTSDbField = ""
        Me.lbCapoGruppo.Size = New System.Drawing.Size(90, 13)
        Me.lbCapoGruppo.TabIndex = 188
        Me.lbCapoGruppo.Text = "Lead capogruppo"
        Me.lbCapoGruppo.Tooltip = ""
        Me.lbCapoGruppo.UseMnemonic = False
        '
        'edLe_codcamp
        '
        Me.edLe_codcamp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codcamp.EditValue = "0"
        Me.edLe_codcamp.Location = New System.Drawing.Point(128, 248)
        Me.edLe_codcamp.Name = "edLe_codcamp"
        Me.edLe_codcamp.NTSDbField = ""
        Me.edLe_codcamp.NTSFormat = "0"
        Me.edLe_codcamp.NTSForzaVisZoom = False
        Me.edLe_codcamp.NTSOldValue = ""
        Me.edLe_codcamp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codcamp.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codcamp.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_codcamp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_codcamp.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codcamp.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codcamp.Properties.AutoHeight = False
        Me.edLe_codcamp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_codcamp.Properties.MaxLength = 65536
        Me.edLe_codcamp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codcamp.Size = New System.Drawing.Size(52, 20)
        Me.edLe_codcamp.TabIndex = 184
        Me.edLe_codcamp.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codcamp.TextInt = 0
        '
        'lbXx_codcamp
        '
        Me.lbXx_codcamp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codcamp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codcamp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codcamp.Location = New System.Drawing.Point(184, 248)
        Me.lbXx_codcamp.Name = "lbXx_codcamp"
        Me.lbXx_codcamp.NTSDbField = ""
        Me.lbXx_codcamp.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_codcamp.TabIndex = 183
        Me.lbXx_codcamp.Tooltip = ""
        Me.lbXx_codcamp.UseMnemonic = False
        '
        'lbCampagna
        '
        Me.lbCampagna.AutoSize = True
        Me.lbCampagna.BackColor = System.Drawing.Color.Transparent
        Me.lbCampagna.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbCampagna.Location = New System.Drawing.Point(9, 251)
        Me.lbCampagna.Name = "lbCampagna"
        Me.lbCampagna.NTSDbField = ""
        Me.lbCampagna.Size = New System.Drawing.Size(58, 13)
        Me.lbCampagna.TabIndex = 185
        Me.lbCampagna.Text = "Campagna"
        Me.lbCampagna.Tooltip = ""
        Me.lbCampagna.UseMnemonic = False
        '
        'lbXx_codstco
        '
        Me.lbXx_codstco.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codstco.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codstco.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codstco.Location = New System.Drawing.Point(378, 6)
        Me.lbXx_codstco.Name = "lbXx_codstco"
        Me.lbXx_codstco.NTSDbField = ""
        Me.lbXx_codstco.Size = New System.Drawing.Size(128, 20)
        Me.lbXx_codstco.TabIndex = 182
        Me.lbXx_codstco.Tooltip = ""
        Me.lbXx_codstco.UseMnemonic = False
        '
        'edLe_codstco
        '
        Me.edLe_codstco.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codstco.EditValue = "0"
        Me.edLe_codstco.Location = New System.Drawing.Point(322, 6)
        Me.edLe_codstco.Name = "edLe_codstco"
        Me.edLe_codstco.NTSDbField = ""
        Me.edLe_codstco.NTSFormat = "0"
        Me.edLe_codstco.NTSForzaVisZoom = False
        Me.edLe_codstco.NTSOldValue = ""
        Me.edLe_codstco.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codstco.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codstco.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_codstco.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_codstco.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codstco.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codstco.Properties.AutoHeight = False
        Me.edLe_codstco.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_codstco.Properties.MaxLength = 65536
        Me.edLe_codstco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codstco.Size = New System.Drawing.Size(52, 20)
        Me.edLe_codstco.TabIndex = 181
        Me.edLe_codstco.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codstco.TextInt = 0
        '
        'lbStatusCommerciale
        '
        Me.lbStatusCommerciale.AutoSize = True
        Me.lbStatusCommerciale.BackColor = System.Drawing.Color.Transparent
        Me.lbStatusCommerciale.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbStatusCommerciale.Location = New System.Drawing.Point(220, 9)
        Me.lbStatusCommerciale.Name = "lbStatusCommerciale"
        Me.lbStatusCommerciale.NTSDbField = ""
        Me.lbStatusCommerciale.Size = New System.Drawing.Size(101, 13)
        Me.lbStatusCommerciale.TabIndex = 180
        Me.lbStatusCommerciale.Text = "Status Commerciale"
        Me.lbStatusCommerciale.Tooltip = ""
        Me.lbStatusCommerciale.UseMnemonic = False
        '
        'edPortoConto
        '
        Me.edPortoConto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPortoConto.EditValue = ""
        Me.edPortoConto.Location = New System.Drawing.Point(128, 424)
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
        Me.edPortoConto.TabIndex = 179
        Me.edPortoConto.TextStr = ""
        '
        'lbXxPortoConto
        '
        Me.lbXxPortoConto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXxPortoConto.BackColor = System.Drawing.Color.Transparent
        Me.lbXxPortoConto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXxPortoConto.Location = New System.Drawing.Point(184, 424)
        Me.lbXxPortoConto.Name = "lbXxPortoConto"
        Me.lbXxPortoConto.NTSDbField = ""
        Me.lbXxPortoConto.Size = New System.Drawing.Size(322, 20)
        Me.lbXxPortoConto.TabIndex = 176
        Me.lbXxPortoConto.Tooltip = ""
        Me.lbXxPortoConto.UseMnemonic = False
        '
        'lbPortoConto
        '
        Me.lbPortoConto.AutoSize = True
        Me.lbPortoConto.BackColor = System.Drawing.Color.Transparent
        Me.lbPortoConto.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbPortoConto.Location = New System.Drawing.Point(9, 427)
        Me.lbPortoConto.Name = "lbPortoConto"
        Me.lbPortoConto.NTSDbField = ""
        Me.lbPortoConto.Size = New System.Drawing.Size(65, 13)
        Me.lbPortoConto.TabIndex = 178
        Me.lbPortoConto.Text = "Porto Conto"
        Me.lbPortoConto.Tooltip = ""
        Me.lbPortoConto.UseMnemonic = False
        '
        'edPagaConto
        '
        Me.edPagaConto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPagaConto.EditValue = "0"
        Me.edPagaConto.Location = New System.Drawing.Point(128, 402)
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
        Me.edPagaConto.TabIndex = 174
        Me.edPagaConto.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edPagaConto.TextInt = 0
        '
        'lbXxPagaConto
        '
        Me.lbXxPagaConto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXxPagaConto.BackColor = System.Drawing.Color.Transparent
        Me.lbXxPagaConto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXxPagaConto.Location = New System.Drawing.Point(184, 402)
        Me.lbXxPagaConto.Name = "lbXxPagaConto"
        Me.lbXxPagaConto.NTSDbField = ""
        Me.lbXxPagaConto.Size = New System.Drawing.Size(322, 20)
        Me.lbXxPagaConto.TabIndex = 173
        Me.lbXxPagaConto.Tooltip = ""
        Me.lbXxPagaConto.UseMnemonic = False
        '
        'lbPagaConto
        '
        Me.lbPagaConto.AutoSize = True
        Me.lbPagaConto.BackColor = System.Drawing.Color.Transparent
        Me.lbPagaConto.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbPagaConto.Location = New System.Drawing.Point(9, 405)
        Me.lbPagaConto.Name = "lbPagaConto"
        Me.lbPagaConto.NTSDbField = ""
        Me.lbPagaConto.Size = New System.Drawing.Size(93, 13)
        Me.lbPagaConto.TabIndex = 175
        Me.lbPagaConto.Text = "Pagamento Conto"
        Me.lbPagaConto.Tooltip = ""
        Me.lbPagaConto.UseMnemonic = False
        '
        'edLe_clascon
        '
        Me.edLe_clascon.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.edLe_clascon.EditValue = "0"
        Me.edLe_clascon.Location = New System.Drawing.Point(128, 380)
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
        Me.lbXx_clascon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_clascon.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_clascon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_clascon.Location = New System.Drawing.Point(184, 380)
        Me.lbXx_clascon.Name = "lbXx_clascon"
        Me.lbXx_clascon.NTSDbField = ""
        Me.lbXx_clascon.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_clascon.TabIndex = 170
        Me.lbXx_clascon.Tooltip = ""
        Me.lbXx_clascon.UseMnemonic = False
        '
        'lbLe_clascon
        '
        Me.lbLe_clascon.AutoSize = True
        Me.lbLe_clascon.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_clascon.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_clascon.Location = New System.Drawing.Point(9, 383)
        Me.lbLe_clascon.Name = "lbLe_clascon"
        Me.lbLe_clascon.NTSDbField = ""
        Me.lbLe_clascon.Size = New System.Drawing.Size(84, 13)
        Me.lbLe_clascon.TabIndex = 172
        Me.lbLe_clascon.Text = "Classe di sconto"
        Me.lbLe_clascon.Tooltip = ""
        Me.lbLe_clascon.UseMnemonic = False
        '
        'edLe_listino
        '
        Me.edLe_listino.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_listino.EditValue = "0"
        Me.edLe_listino.Location = New System.Drawing.Point(128, 358)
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
        'lbXx_listino
        '
        Me.lbXx_listino.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_listino.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_listino.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_listino.Location = New System.Drawing.Point(184, 358)
        Me.lbXx_listino.Name = "lbXx_listino"
        Me.lbXx_listino.NTSDbField = ""
        Me.lbXx_listino.Size = New System.Drawing.Size(322, 20)
        Me.lbXx_listino.TabIndex = 167
        Me.lbXx_listino.Tooltip = ""
        Me.lbXx_listino.UseMnemonic = False
        '
        'lbLe_listino
        '
        Me.lbLe_listino.AutoSize = True
        Me.lbLe_listino.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_listino.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_listino.Location = New System.Drawing.Point(9, 362)
        Me.lbLe_listino.Name = "lbLe_listino"
        Me.lbLe_listino.NTSDbField = ""
        Me.lbLe_listino.Size = New System.Drawing.Size(37, 13)
        Me.lbLe_listino.TabIndex = 169
        Me.lbLe_listino.Text = "Listino"
        Me.lbLe_listino.Tooltip = ""
        Me.lbLe_listino.UseMnemonic = False
        '
        'edLe_banc2
        '
        Me.edLe_banc2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_banc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edLe_banc2.EditValue = ""
        Me.edLe_banc2.Location = New System.Drawing.Point(221, 336)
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
        Me.edLe_banc2.Size = New System.Drawing.Size(285, 20)
        Me.edLe_banc2.TabIndex = 166
        Me.edLe_banc2.TextStr = ""
        '
        'edLe_cab
        '
        Me.edLe_cab.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.edLe_cab.EditValue = "0"
        Me.edLe_cab.Location = New System.Drawing.Point(128, 336)
        Me.edLe_cab.Name = "edLe_cab"
        Me.edLe_cab.NTSDbField = ""
        Me.edLe_cab.NTSFormat = "0"
        Me.edLe_cab.NTSForzaVisZoom = False
        Me.edLe_cab.NTSOldValue = ""
        Me.edLe_cab.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_cab.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_cab.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_cab.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLe_cab.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_cab.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_cab.Properties.AutoHeight = False
        Me.edLe_cab.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_cab.Properties.MaxLength = 65536
        Me.edLe_cab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_cab.Size = New System.Drawing.Size(89, 20)
        Me.edLe_cab.TabIndex = 164
        Me.edLe_cab.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_cab.TextInt = 0
        '
        'lbLe_cab
        '
        Me.lbLe_cab.AutoSize = True
        Me.lbLe_cab.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_cab.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_cab.Location = New System.Drawing.Point(9, 339)
        Me.lbLe_cab.Name = "lbLe_cab"
        Me.lbLe_cab.NTSDbField = ""
        Me.lbLe_cab.Size = New System.Drawing.Size(56, 13)
        Me.lbLe_cab.TabIndex = 165
        Me.lbLe_cab.Text = "CAB Filiale"
        Me.lbLe_cab.Tooltip = ""
        Me.lbLe_cab.UseMnemonic = False
        '
        'edLe_banc1
        '
        Me.edLe_banc1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_banc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_banc1.EditValue = ""
    End Sub


#End Region

End Class
