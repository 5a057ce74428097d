Partial Public Class FRMCRLEAD_T
    Inherits FRM__CHIL

#Region "Designer Init"
    Private Sub InitializeComponentPart3()
        '
        'edLe_agente
        '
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
        'lbLe_codpartn
        '
        Me.lbLe_codpartn.AutoSize = True
        Me.lbLe_codpartn.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codpartn.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codpartn.Location = New System.Drawing.Point(9, 216)
        Me.lbLe_codpartn.Name = "lbLe_codpartn"
        Me.lbLe_codpartn.NTSDbField = ""
        Me.lbLe_codpartn.Size = New System.Drawing.Size(43, 13)
        Me.lbLe_codpartn.TabIndex = 152
        Me.lbLe_codpartn.Text = "Partner"
        Me.lbLe_codpartn.Tooltip = ""
        Me.lbLe_codpartn.UseMnemonic = False
        '
        'edLe_agente2
        '
        Me.edLe_agente2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_agente2.EditValue = "0"
        Me.edLe_agente2.Location = New System.Drawing.Point(129, 144)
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
        'lbLe_codcptr
        '
        Me.lbLe_codcptr.AutoSize = True
        Me.lbLe_codcptr.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codcptr.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codcptr.Location = New System.Drawing.Point(9, 193)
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
        Me.edLe_codcana.Location = New System.Drawing.Point(129, 167)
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
        'edLe_codcptr
        '
        Me.edLe_codcptr.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codcptr.EditValue = "0"
        Me.edLe_codcptr.Location = New System.Drawing.Point(129, 190)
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
        'edLe_codpartn
        '
        Me.edLe_codpartn.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codpartn.EditValue = "0"
        Me.edLe_codpartn.Location = New System.Drawing.Point(129, 213)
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
        'edLe_codperv
        '
        Me.edLe_codperv.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codperv.EditValue = "0"
        Me.edLe_codperv.Location = New System.Drawing.Point(129, 236)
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
        'edLe_cab
        '
        Me.edLe_cab.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_cab.EditValue = "0"
        Me.edLe_cab.Location = New System.Drawing.Point(129, 351)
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
        Me.edLe_cab.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_cab.Properties.MaxLength = 65536
        Me.edLe_cab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_cab.Size = New System.Drawing.Size(89, 20)
        Me.edLe_cab.TabIndex = 164
        Me.edLe_cab.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_cab.TextInt = 0
        '
        'edLe_codling
        '
        Me.edLe_codling.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codling.EditValue = "0"
        Me.edLe_codling.Location = New System.Drawing.Point(129, 282)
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
        'edLe_note
        '
        Me.edLe_note.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_note.EditValue = ""
        Me.edLe_note.Location = New System.Drawing.Point(129, 305)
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
        Me.edLe_note.Size = New System.Drawing.Size(456, 20)
        Me.edLe_note.TabIndex = 160
        Me.edLe_note.TextStr = ""
        '
        'edLe_abi
        '
        Me.edLe_abi.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_abi.EditValue = "0"
        Me.edLe_abi.Location = New System.Drawing.Point(129, 328)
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
        'TabPage1
        '
        Me.TabPage1.AllowDrop = True
        Me.TabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.TabPage1.Appearance.Header.Options.UseFont = True
        Me.TabPage1.Controls.Add(Me.pnPage1)
        Me.TabPage1.Enable = True
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(771, 493)
        Me.TabPage1.Text = "&1 - Lead"
        '
        'pnPage1
        '
        Me.pnPage1.AllowDrop = True
        Me.pnPage1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPage1.Appearance.Options.UseBackColor = True
        Me.pnPage1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPage1.Controls.Add(Me.fmPage1Top)
        Me.pnPage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPage1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPage1.Location = New System.Drawing.Point(0, 0)
        Me.pnPage1.Name = "pnPage1"
        Me.pnPage1.NTSActiveTrasparency = True
        Me.pnPage1.Size = New System.Drawing.Size(771, 493)
        Me.pnPage1.TabIndex = 0
        '
        'fmPage1Top
        '
        Me.fmPage1Top.AllowDrop = True
        Me.fmPage1Top.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPage1Top.Appearance.Options.UseBackColor = True
        Me.fmPage1Top.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fmPage1Top.Controls.Add(Me.ceColl)
        Me.fmPage1Top.Controls.Add(Me.edLe_inlavoraz)
        Me.fmPage1Top.Controls.Add(Me.lbLe_inlavoraz)
        Me.fmPage1Top.Controls.Add(Me.fmPosition)
        Me.fmPage1Top.Controls.Add(Me.fmSitoWeb)
        Me.fmPage1Top.Controls.Add(Me.lbLe_acclead)
        Me.fmPage1Top.Controls.Add(Me.ckLe_nonint)
        Me.fmPage1Top.Controls.Add(Me.edLe_acclead)
        Me.fmPage1Top.Controls.Add(Me.cmdAcclead)
        Me.fmPage1Top.Controls.Add(Me.ckLe_contattato)
        Me.fmPage1Top.Controls.Add(Me.fmPage1TopLeft)
        Me.fmPage1Top.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPage1Top.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fmPage1Top.Location = New System.Drawing.Point(0, 0)
        Me.fmPage1Top.Name = "fmPage1Top"
        Me.fmPage1Top.NTSActiveTrasparency = True
        Me.fmPage1Top.Size = New System.Drawing.Size(771, 493)
        Me.fmPage1Top.TabIndex = 110
        Me.fmPage1Top.Text = "NtsPanel1"
        '
        'edLe_inlavoraz
        '
        Me.edLe_inlavoraz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_inlavoraz.EditValue = ""
        Me.edLe_inlavoraz.Location = New System.Drawing.Point(566, 161)
        Me.edLe_inlavoraz.Name = "edLe_inlavoraz"
        Me.edLe_inlavoraz.NTSDbField = ""
        Me.edLe_inlavoraz.NTSForzaVisZoom = False
        Me.edLe_inlavoraz.NTSOldValue = ""
        Me.edLe_inlavoraz.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_inlavoraz.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_inlavoraz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_inlavoraz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_inlavoraz.Properties.AutoHeight = False
        Me.edLe_inlavoraz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_inlavoraz.Properties.MaxLength = 65536
        Me.edLe_inlavoraz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_inlavoraz.Size = New System.Drawing.Size(192, 20)
        Me.edLe_inlavoraz.TabIndex = 637
        Me.edLe_inlavoraz.TextStr = ""
        '
        'lbLe_inlavoraz
        '
        Me.lbLe_inlavoraz.AutoSize = True
        Me.lbLe_inlavoraz.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_inlavoraz.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_inlavoraz.Location = New System.Drawing.Point(475, 164)
        Me.lbLe_inlavoraz.Name = "lbLe_inlavoraz"
        Me.lbLe_inlavoraz.NTSDbField = ""
        Me.lbLe_inlavoraz.Size = New System.Drawing.Size(75, 13)
        Me.lbLe_inlavoraz.TabIndex = 636
        Me.lbLe_inlavoraz.Text = "In lavorazione"
        Me.lbLe_inlavoraz.Tooltip = ""
        Me.lbLe_inlavoraz.UseMnemonic = False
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
        Me.fmPosition.Location = New System.Drawing.Point(470, 193)
        Me.fmPosition.Name = "fmPosition"
        Me.fmPosition.Size = New System.Drawing.Size(293, 71)
        Me.fmPosition.TabIndex = 634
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
        Me.edLe_latitud.Size = New System.Drawing.Size(192, 20)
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
        Me.edLe_longitud.Size = New System.Drawing.Size(192, 20)
        Me.edLe_longitud.TabIndex = 571
        Me.edLe_longitud.TextStr = ""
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
        Me.fmSitoWeb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fmSitoWeb.Location = New System.Drawing.Point(470, 270)
        Me.fmSitoWeb.Name = "fmSitoWeb"
        Me.fmSitoWeb.Size = New System.Drawing.Size(293, 151)
        Me.fmSitoWeb.TabIndex = 108
        Me.fmSitoWeb.Text = "Sito Web"
        '
        'edLe_webpwd
        '
        Me.edLe_webpwd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_webpwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_webpwd.EditValue = ""
        Me.edLe_webpwd.Location = New System.Drawing.Point(8, 124)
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
        Me.edLe_webpwd.Size = New System.Drawing.Size(280, 20)
        Me.edLe_webpwd.TabIndex = 178
        Me.edLe_webpwd.TextStr = ""
        '
        'edLe_webuid
        '
        Me.edLe_webuid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_webuid.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_webuid.EditValue = ""
        Me.edLe_webuid.Location = New System.Drawing.Point(8, 82)
        Me.edLe_webuid.Name = "edLe_webuid"
        Me.edLe_webuid.NTSDbField = ""
        Me.edLe_webuid.NTSForzaVisZoom = False
        Me.edLe_webuid.NTSOldValue = ""
        Me.edLe_webuid.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_webuid.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_webuid.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_webuid.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_webuid.Properties.AutoHeight = False
        Me.edLe_webuid.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_webuid.Properties.MaxLength = 65536
        Me.edLe_webuid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_webuid.Size = New System.Drawing.Size(280, 20)
        Me.edLe_webuid.TabIndex = 177
        Me.edLe_webuid.TextStr = ""
        '
        'edLe_website
        '
        Me.edLe_website.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_website.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_website.EditValue = ""
        Me.edLe_website.Location = New System.Drawing.Point(8, 43)
        Me.edLe_website.Name = "edLe_website"
        Me.edLe_website.NTSDbField = ""
        Me.edLe_website.NTSForzaVisZoom = False
        Me.edLe_website.NTSOldValue = ""
        Me.edLe_website.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_website.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_website.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_website.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_website.Properties.AutoHeight = False
        Me.edLe_website.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edLe_website.Properties.MaxLength = 65536
        Me.edLe_website.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_website.Size = New System.Drawing.Size(280, 20)
        Me.edLe_website.TabIndex = 176
        Me.edLe_website.TextStr = ""
        '
        'lbLe_webpwd
        '
        Me.lbLe_webpwd.AutoSize = True
        Me.lbLe_webpwd.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_webpwd.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_webpwd.Location = New System.Drawing.Point(5, 108)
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
        Me.lbLe_webuid.Location = New System.Drawing.Point(5, 66)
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
        Me.lbLe_website.Location = New System.Drawing.Point(5, 27)
        Me.lbLe_website.Name = "lbLe_website"
        Me.lbLe_website.NTSDbField = ""
        Me.lbLe_website.Size = New System.Drawing.Size(50, 13)
        Me.lbLe_website.TabIndex = 173
        Me.lbLe_website.Text = "Web-site"
        Me.lbLe_website.Tooltip = ""
        Me.lbLe_website.UseMnemonic = False
        '
        'lbLe_acclead
        '
        Me.lbLe_acclead.AutoSize = True
        Me.lbLe_acclead.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_acclead.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbLe_acclead.Location = New System.Drawing.Point(470, 60)
        Me.lbLe_acclead.Name = "lbLe_acclead"
        Me.lbLe_acclead.NTSDbField = ""
        Me.lbLe_acclead.Size = New System.Drawing.Size(106, 13)
        Me.lbLe_acclead.TabIndex = 109
        Me.lbLe_acclead.Text = "Operat. associato"
        Me.lbLe_acclead.Tooltip = ""
        Me.lbLe_acclead.UseMnemonic = False
        '
        'ckLe_nonint
        '
        Me.ckLe_nonint.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLe_nonint.Location = New System.Drawing.Point(470, 31)
        Me.ckLe_nonint.Name = "ckLe_nonint"
        Me.ckLe_nonint.NTSCheckValue = "S"
        Me.ckLe_nonint.NTSUnCheckValue = "N"
        Me.ckLe_nonint.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLe_nonint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ckLe_nonint.Properties.Appearance.Options.UseBackColor = True
        Me.ckLe_nonint.Properties.Appearance.Options.UseFont = True
        Me.ckLe_nonint.Properties.AutoHeight = False
        Me.ckLe_nonint.Properties.Caption = "Non interessato"
        Me.ckLe_nonint.Size = New System.Drawing.Size(126, 19)
        Me.ckLe_nonint.TabIndex = 125
        '
        'edLe_acclead
        '
        Me.edLe_acclead.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_acclead.EditValue = ""
        Me.edLe_acclead.Location = New System.Drawing.Point(605, 57)
        Me.edLe_acclead.Name = "edLe_acclead"
        Me.edLe_acclead.NTSDbField = ""
        Me.edLe_acclead.NTSForzaVisZoom = False
        Me.edLe_acclead.NTSOldValue = ""
        Me.edLe_acclead.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_acclead.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_acclead.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    End Sub

#End Region

End Class
