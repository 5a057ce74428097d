Partial Class FRMCRLEAD_T
    Inherits SytaVan.FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificare nell'editor del codice.
    Private Sub InitializeComponentPart5()
        Me.edLe_codfis.Properties.AutoHeight = False
        Me.edLe_codfis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_codfis.Properties.MaxLength = 65536
        Me.edLe_codfis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codfis.Size = New System.Drawing.Size(338, 20)
        Me.edLe_codfis.TabIndex = 106
        Me.edLe_codfis.TextStr = ""
        '
        'edLe_citta
        '
        Me.edLe_citta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_citta.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_citta.EditValue = ""
        Me.edLe_citta.Location = New System.Drawing.Point(184, 109)
        Me.edLe_citta.Name = "edLe_citta"
        Me.edLe_citta.NTSDbField = ""
        Me.edLe_citta.NTSForzaVisZoom = False
        Me.edLe_citta.NTSOldValue = ""
        Me.edLe_citta.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_citta.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_citta.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_citta.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_citta.Properties.AutoHeight = False
        Me.edLe_citta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_citta.Properties.MaxLength = 65536
        Me.edLe_citta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_citta.Size = New System.Drawing.Size(236, 20)
        Me.edLe_citta.TabIndex = 102
        Me.edLe_citta.TextStr = ""
        '
        'edLe_cap
        '
        Me.edLe_cap.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_cap.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_cap.EditValue = ""
        Me.edLe_cap.Location = New System.Drawing.Point(117, 109)
        Me.edLe_cap.Name = "edLe_cap"
        Me.edLe_cap.NTSDbField = ""
        Me.edLe_cap.NTSForzaVisZoom = False
        Me.edLe_cap.NTSOldValue = ""
        Me.edLe_cap.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_cap.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_cap.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_cap.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_cap.Properties.AutoHeight = False
        Me.edLe_cap.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_cap.Properties.MaxLength = 65536
        Me.edLe_cap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_cap.Size = New System.Drawing.Size(61, 20)
        Me.edLe_cap.TabIndex = 101
        Me.edLe_cap.TextStr = ""
        '
        'lbLe_indir
        '
        Me.lbLe_indir.AutoSize = True
        Me.lbLe_indir.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_indir.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_indir.Location = New System.Drawing.Point(6, 86)
        Me.lbLe_indir.Name = "lbLe_indir"
        Me.lbLe_indir.NTSDbField = ""
        Me.lbLe_indir.Size = New System.Drawing.Size(47, 13)
        Me.lbLe_indir.TabIndex = 83
        Me.lbLe_indir.Text = "Indirizzo"
        Me.lbLe_indir.Tooltip = ""
        Me.lbLe_indir.UseMnemonic = False
        '
        'lbLe_cap
        '
        Me.lbLe_cap.AutoSize = True
        Me.lbLe_cap.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_cap.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_cap.Location = New System.Drawing.Point(6, 112)
        Me.lbLe_cap.Name = "lbLe_cap"
        Me.lbLe_cap.NTSDbField = ""
        Me.lbLe_cap.Size = New System.Drawing.Size(96, 13)
        Me.lbLe_cap.TabIndex = 80
        Me.lbLe_cap.Text = "C.A.P./Città/Prov."
        Me.lbLe_cap.Tooltip = ""
        Me.lbLe_cap.UseMnemonic = False
        '
        'lbXx_stato
        '
        Me.lbXx_stato.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_stato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_stato.Location = New System.Drawing.Point(184, 135)
        Me.lbXx_stato.Name = "lbXx_stato"
        Me.lbXx_stato.NTSDbField = ""
        Me.lbXx_stato.Size = New System.Drawing.Size(271, 20)
        Me.lbXx_stato.TabIndex = 79
        Me.lbXx_stato.Tooltip = ""
        Me.lbXx_stato.UseMnemonic = False
        '
        'edLe_stato
        '
        Me.edLe_stato.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_stato.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_stato.EditValue = ""
        Me.edLe_stato.Location = New System.Drawing.Point(117, 135)
        Me.edLe_stato.Name = "edLe_stato"
        Me.edLe_stato.NTSDbField = ""
        Me.edLe_stato.NTSForzaVisZoom = False
        Me.edLe_stato.NTSOldValue = ""
        Me.edLe_stato.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_stato.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_stato.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_stato.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_stato.Properties.AutoHeight = False
        Me.edLe_stato.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_stato.Properties.MaxLength = 65536
        Me.edLe_stato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_stato.Size = New System.Drawing.Size(61, 20)
        Me.edLe_stato.TabIndex = 104
        Me.edLe_stato.TextStr = ""
        '
        'TabPage3
        '
        Me.TabPage3.AllowDrop = True
        Me.TabPage3.Controls.Add(Me.pnPage2)
        Me.TabPage3.Enable = True
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(771, 493)
        Me.TabPage3.Text = "&3 - Note"
        '
        'pnPage2
        '
        Me.pnPage2.AllowDrop = True
        Me.pnPage2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPage2.Appearance.Options.UseBackColor = True
        Me.pnPage2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPage2.Controls.Add(Me.edLe_note2)
        Me.pnPage2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPage2.Location = New System.Drawing.Point(0, 0)
        Me.pnPage2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPage2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPage2.Name = "pnPage2"
        Me.pnPage2.NTSActiveTrasparency = True
        Me.pnPage2.Size = New System.Drawing.Size(771, 493)
        Me.pnPage2.TabIndex = 0
        '
        'edLe_note2
        '
        Me.edLe_note2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_note2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.edLe_note2.Location = New System.Drawing.Point(0, 0)
        Me.edLe_note2.Name = "edLe_note2"
        Me.edLe_note2.NTSDbField = ""
        Me.edLe_note2.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.edLe_note2.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_note2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_note2.Size = New System.Drawing.Size(771, 493)
        Me.edLe_note2.TabIndex = 1
        '
        'tsPage4
        '
        Me.tsPage4.AllowDrop = True
        Me.tsPage4.Controls.Add(Me.pnContatti)
        Me.tsPage4.Enable = True
        Me.tsPage4.Name = "tsPage4"
        Me.tsPage4.Size = New System.Drawing.Size(771, 493)
        Me.tsPage4.Text = "&4 - Contatti"
        '
        'pnContatti
        '
        Me.pnContatti.AllowDrop = True
        Me.pnContatti.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnContatti.Appearance.Options.UseBackColor = True
        Me.pnContatti.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnContatti.Controls.Add(Me.pnContattiGrid)
        Me.pnContatti.Controls.Add(Me.pnContattiTop)
        Me.pnContatti.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnContatti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnContatti.Location = New System.Drawing.Point(0, 0)
        Me.pnContatti.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnContatti.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnContatti.Name = "pnContatti"
        Me.pnContatti.NTSActiveTrasparency = True
        Me.pnContatti.Size = New System.Drawing.Size(771, 493)
        Me.pnContatti.TabIndex = 0
        Me.pnContatti.Text = "NtsPanel1"
        '
        'pnContattiGrid
        '
        Me.pnContattiGrid.AllowDrop = True
        Me.pnContattiGrid.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnContattiGrid.Appearance.Options.UseBackColor = True
        Me.pnContattiGrid.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnContattiGrid.Controls.Add(Me.grOrga)
        Me.pnContattiGrid.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnContattiGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnContattiGrid.Location = New System.Drawing.Point(0, 41)
        Me.pnContattiGrid.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnContattiGrid.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnContattiGrid.Name = "pnContattiGrid"
        Me.pnContattiGrid.NTSActiveTrasparency = True
        Me.pnContattiGrid.Size = New System.Drawing.Size(771, 452)
        Me.pnContattiGrid.TabIndex = 2
        Me.pnContattiGrid.Text = "NtsPanel1"
        '
        'grOrga
        '
        Me.grOrga.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grOrga.EmbeddedNavigator.Name = ""
        Me.grOrga.Location = New System.Drawing.Point(0, 0)
        Me.grOrga.MainView = Me.grvOrga
        Me.grOrga.Name = "grOrga"
        Me.grOrga.Size = New System.Drawing.Size(771, 452)
        Me.grOrga.TabIndex = 0
        Me.grOrga.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvOrga})
        '
        'grvOrga
        '
        Me.grvOrga.ActiveFilterEnabled = False
        Me.grvOrga.Appearance.FocusedCell.BackColor = System.Drawing.Color.FloralWhite
        Me.grvOrga.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grvOrga.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.og_progr, Me.og_titolo, Me.og_descont, Me.og_descont2, Me.og_telef, Me.og_cell, Me.og_fax, Me.og_email, Me.og_codruaz, Me.xx_codruaz, Me.og_mansioni, Me.og_sede, Me.og_divis, Me.og_rep, Me.og_coddest, Me.xx_coddest, Me.og_indir, Me.og_cap, Me.og_citta, Me.og_prov, Me.og_stato, Me.xx_stato, Me.og_datnasc, Me.og_sesso, Me.og_dtiniz, Me.og_dtfine, Me.og_codcont, Me.og_usaem})
        Me.grvOrga.Enabled = True
        Me.grvOrga.GridControl = Me.grOrga
        Me.grvOrga.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.grvOrga.GroupPanelText = "Per raggruppare: Tasto DX sulla colonna -> Group by this column *** Per totali pa" & _
                    "rziali/generali: sul piede di gruppo della colonna tasto DX -> SUM "
        Me.grvOrga.MinRowHeight = 14
        Me.grvOrga.Name = "grvOrga"
        Me.grvOrga.NTSAllowDelete = False
        Me.grvOrga.NTSAllowInsert = False
        Me.grvOrga.NTSAllowUpdate = False
        Me.grvOrga.NTSMenuContext = Nothing
        Me.grvOrga.OptionsCustomization.AllowRowSizing = True
        Me.grvOrga.OptionsFilter.AllowFilterEditor = False
        Me.grvOrga.OptionsNavigation.EnterMoveNextColumn = True
        Me.grvOrga.OptionsNavigation.UseTabKey = False
        Me.grvOrga.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grvOrga.OptionsView.ColumnAutoWidth = False
        Me.grvOrga.OptionsView.ShowGroupPanel = False
        Me.grvOrga.RowHeight = 14
        '
        'og_progr
        '
        Me.og_progr.AppearanceCell.Options.UseBackColor = True
        Me.og_progr.AppearanceCell.Options.UseTextOptions = True
        Me.og_progr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_progr.Caption = "Progr."
        Me.og_progr.Enabled = True
        Me.og_progr.FieldName = "og_progr"
        Me.og_progr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_progr.Name = "og_progr"
        Me.og_progr.NTSRepositoryComboBox = Nothing
        Me.og_progr.NTSRepositoryItemCheck = Nothing
        Me.og_progr.NTSRepositoryItemMemo = Nothing
        Me.og_progr.NTSRepositoryItemText = Nothing
        Me.og_progr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_progr.Visible = True
        Me.og_progr.VisibleIndex = 0
        '
        'og_titolo
        '
        Me.og_titolo.AppearanceCell.Options.UseBackColor = True
        Me.og_titolo.AppearanceCell.Options.UseTextOptions = True
        Me.og_titolo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_titolo.Caption = "Titolo"
        Me.og_titolo.Enabled = True
        Me.og_titolo.FieldName = "og_titolo"
        Me.og_titolo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_titolo.Name = "og_titolo"
        Me.og_titolo.NTSRepositoryComboBox = Nothing
        Me.og_titolo.NTSRepositoryItemCheck = Nothing
        Me.og_titolo.NTSRepositoryItemMemo = Nothing
        Me.og_titolo.NTSRepositoryItemText = Nothing
        Me.og_titolo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_titolo.Visible = True
        Me.og_titolo.VisibleIndex = 1
        '
        'og_descont
        '
        Me.og_descont.AppearanceCell.Options.UseBackColor = True
        Me.og_descont.AppearanceCell.Options.UseTextOptions = True
        Me.og_descont.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_descont.Caption = "Cognome"
        Me.og_descont.Enabled = True
        Me.og_descont.FieldName = "og_descont"
        Me.og_descont.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_descont.Name = "og_descont"
        Me.og_descont.NTSRepositoryComboBox = Nothing
        Me.og_descont.NTSRepositoryItemCheck = Nothing
        Me.og_descont.NTSRepositoryItemMemo = Nothing
        Me.og_descont.NTSRepositoryItemText = Nothing
        Me.og_descont.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_descont.Visible = True
        Me.og_descont.VisibleIndex = 2
        '
        'og_descont2
        '
        Me.og_descont2.AppearanceCell.Options.UseBackColor = True
        Me.og_descont2.AppearanceCell.Options.UseTextOptions = True
        Me.og_descont2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_descont2.Caption = "Nome"
        Me.og_descont2.Enabled = True
        Me.og_descont2.FieldName = "og_descont2"
        Me.og_descont2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_descont2.Name = "og_descont2"
        Me.og_descont2.NTSRepositoryComboBox = Nothing
        Me.og_descont2.NTSRepositoryItemCheck = Nothing
        Me.og_descont2.NTSRepositoryItemMemo = Nothing
        Me.og_descont2.NTSRepositoryItemText = Nothing
        Me.og_descont2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_descont2.Visible = True
        Me.og_descont2.VisibleIndex = 3
        '
        'og_telef
        '
        Me.og_telef.AppearanceCell.Options.UseBackColor = True
        Me.og_telef.AppearanceCell.Options.UseTextOptions = True
        Me.og_telef.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_telef.Caption = "Telefono"
        Me.og_telef.Enabled = True
        Me.og_telef.FieldName = "og_telef"
        Me.og_telef.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_telef.Name = "og_telef"
        Me.og_telef.NTSRepositoryComboBox = Nothing
        Me.og_telef.NTSRepositoryItemCheck = Nothing
        Me.og_telef.NTSRepositoryItemMemo = Nothing
        Me.og_telef.NTSRepositoryItemText = Nothing
        Me.og_telef.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_telef.Visible = True
        Me.og_telef.VisibleIndex = 4
        '
        'og_cell
        '
        Me.og_cell.AppearanceCell.Options.UseBackColor = True
        Me.og_cell.AppearanceCell.Options.UseTextOptions = True
        Me.og_cell.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_cell.Caption = "Cellulare"
        Me.og_cell.Enabled = True
        Me.og_cell.FieldName = "og_cell"
        Me.og_cell.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_cell.Name = "og_cell"
        Me.og_cell.NTSRepositoryComboBox = Nothing
        Me.og_cell.NTSRepositoryItemCheck = Nothing
        Me.og_cell.NTSRepositoryItemMemo = Nothing
        Me.og_cell.NTSRepositoryItemText = Nothing
        Me.og_cell.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_cell.Visible = True
        Me.og_cell.VisibleIndex = 5
        '
        'og_fax
        '
        Me.og_fax.AppearanceCell.Options.UseBackColor = True
        Me.og_fax.AppearanceCell.Options.UseTextOptions = True
        Me.og_fax.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_fax.Caption = "Fax"
        Me.og_fax.Enabled = True
        Me.og_fax.FieldName = "og_fax"
        Me.og_fax.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_fax.Name = "og_fax"
        Me.og_fax.NTSRepositoryComboBox = Nothing
        Me.og_fax.NTSRepositoryItemCheck = Nothing
        Me.og_fax.NTSRepositoryItemMemo = Nothing
        Me.og_fax.NTSRepositoryItemText = Nothing
        Me.og_fax.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_fax.Visible = True
        Me.og_fax.VisibleIndex = 6
        '
        'og_email
        '
        Me.og_email.AppearanceCell.Options.UseBackColor = True
        Me.og_email.AppearanceCell.Options.UseTextOptions = True
        Me.og_email.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_email.Caption = "E-mail"
        Me.og_email.Enabled = True
        Me.og_email.FieldName = "og_email"
        Me.og_email.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_email.Name = "og_email"
        Me.og_email.NTSRepositoryComboBox = Nothing
        Me.og_email.NTSRepositoryItemCheck = Nothing
        Me.og_email.NTSRepositoryItemMemo = Nothing
        Me.og_email.NTSRepositoryItemText = Nothing
        Me.og_email.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_email.Visible = True
        Me.og_email.VisibleIndex = 7
        '
        'og_codruaz
        '
        Me.og_codruaz.AppearanceCell.Options.UseBackColor = True
        Me.og_codruaz.AppearanceCell.Options.UseTextOptions = True
        Me.og_codruaz.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_codruaz.Caption = "Ruolo"
        Me.og_codruaz.Enabled = True
        Me.og_codruaz.FieldName = "og_codruaz"
        Me.og_codruaz.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_codruaz.Name = "og_codruaz"
        Me.og_codruaz.NTSRepositoryComboBox = Nothing
        Me.og_codruaz.NTSRepositoryItemCheck = Nothing
        Me.og_codruaz.NTSRepositoryItemMemo = Nothing
        Me.og_codruaz.NTSRepositoryItemText = Nothing
        Me.og_codruaz.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_codruaz.Visible = True
        Me.og_codruaz.VisibleIndex = 8
        '
        'xx_codruaz
        '
        Me.xx_codruaz.AppearanceCell.Options.UseBackColor = True
        Me.xx_codruaz.AppearanceCell.Options.UseTextOptions = True
        Me.xx_codruaz.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.xx_codruaz.Caption = "Des. ruolo"
        Me.xx_codruaz.Enabled = True
        Me.xx_codruaz.FieldName = "xx_codruaz"
        Me.xx_codruaz.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.xx_codruaz.Name = "xx_codruaz"
        Me.xx_codruaz.NTSRepositoryComboBox = Nothing
        Me.xx_codruaz.NTSRepositoryItemCheck = Nothing
        Me.xx_codruaz.NTSRepositoryItemMemo = Nothing
        Me.xx_codruaz.NTSRepositoryItemText = Nothing
        Me.xx_codruaz.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.xx_codruaz.Visible = True
        Me.xx_codruaz.VisibleIndex = 9
        '
        'og_mansioni
        '
        Me.og_mansioni.AppearanceCell.Options.UseBackColor = True
        Me.og_mansioni.AppearanceCell.Options.UseTextOptions = True
        Me.og_mansioni.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_mansioni.Caption = "Mansioni"
        Me.og_mansioni.Enabled = True
        Me.og_mansioni.FieldName = "og_mansioni"
        Me.og_mansioni.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_mansioni.Name = "og_mansioni"
        Me.og_mansioni.NTSRepositoryComboBox = Nothing
        Me.og_mansioni.NTSRepositoryItemCheck = Nothing
        Me.og_mansioni.NTSRepositoryItemMemo = Nothing
        Me.og_mansioni.NTSRepositoryItemText = Nothing
        Me.og_mansioni.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_mansioni.Visible = True
        Me.og_mansioni.VisibleIndex = 10
        '
        'og_sede
        '
        Me.og_sede.AppearanceCell.Options.UseBackColor = True
        Me.og_sede.AppearanceCell.Options.UseTextOptions = True
        Me.og_sede.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_sede.Caption = "Sede"
        Me.og_sede.Enabled = True
        Me.og_sede.FieldName = "og_sede"
        Me.og_sede.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_sede.Name = "og_sede"
        Me.og_sede.NTSRepositoryComboBox = Nothing
        Me.og_sede.NTSRepositoryItemCheck = Nothing
        Me.og_sede.NTSRepositoryItemMemo = Nothing
        Me.og_sede.NTSRepositoryItemText = Nothing
        Me.og_sede.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_sede.Visible = True
        Me.og_sede.VisibleIndex = 11
        '
        'og_divis
        '
        Me.og_divis.AppearanceCell.Options.UseBackColor = True
        Me.og_divis.AppearanceCell.Options.UseTextOptions = True
        Me.og_divis.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_divis.Caption = "Divisione"
        Me.og_divis.Enabled = True
        Me.og_divis.FieldName = "og_divis"
        Me.og_divis.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_divis.Name = "og_divis"
        Me.og_divis.NTSRepositoryComboBox = Nothing
        Me.og_divis.NTSRepositoryItemCheck = Nothing
        Me.og_divis.NTSRepositoryItemMemo = Nothing
        Me.og_divis.NTSRepositoryItemText = Nothing
        Me.og_divis.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_divis.Visible = True
        Me.og_divis.VisibleIndex = 12
        '
        'og_rep
        '
        Me.og_rep.AppearanceCell.Options.UseBackColor = True
        Me.og_rep.AppearanceCell.Options.UseTextOptions = True
        Me.og_rep.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_rep.Caption = "Reparto"
        Me.og_rep.Enabled = True
        Me.og_rep.FieldName = "og_rep"
        Me.og_rep.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_rep.Name = "og_rep"
        Me.og_rep.NTSRepositoryComboBox = Nothing
        Me.og_rep.NTSRepositoryItemCheck = Nothing
        Me.og_rep.NTSRepositoryItemMemo = Nothing
        Me.og_rep.NTSRepositoryItemText = Nothing
        Me.og_rep.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_rep.Visible = True
        Me.og_rep.VisibleIndex = 13
        '
        'og_coddest
        '
        Me.og_coddest.AppearanceCell.Options.UseBackColor = True
        Me.og_coddest.AppearanceCell.Options.UseTextOptions = True
        Me.og_coddest.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_coddest.Caption = "Destinazione"
        Me.og_coddest.Enabled = True
        Me.og_coddest.FieldName = "og_coddest"
        Me.og_coddest.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_coddest.Name = "og_coddest"
        Me.og_coddest.NTSRepositoryComboBox = Nothing
        Me.og_coddest.NTSRepositoryItemCheck = Nothing
        Me.og_coddest.NTSRepositoryItemMemo = Nothing
        Me.og_coddest.NTSRepositoryItemText = Nothing
        Me.og_coddest.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_coddest.Visible = True
        Me.og_coddest.VisibleIndex = 14
        '
        'xx_coddest
        '
        Me.xx_coddest.AppearanceCell.Options.UseBackColor = True
        Me.xx_coddest.AppearanceCell.Options.UseTextOptions = True
        Me.xx_coddest.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.xx_coddest.Caption = "Des. destinazione"
        Me.xx_coddest.Enabled = True
        Me.xx_coddest.FieldName = "xx_coddest"
        Me.xx_coddest.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.xx_coddest.Name = "xx_coddest"
        Me.xx_coddest.NTSRepositoryComboBox = Nothing
        Me.xx_coddest.NTSRepositoryItemCheck = Nothing
        Me.xx_coddest.NTSRepositoryItemMemo = Nothing
        Me.xx_coddest.NTSRepositoryItemText = Nothing
        Me.xx_coddest.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.xx_coddest.Visible = True
        Me.xx_coddest.VisibleIndex = 15
        '
        'og_indir
        '
        Me.og_indir.AppearanceCell.Options.UseBackColor = True
        Me.og_indir.AppearanceCell.Options.UseTextOptions = True
        Me.og_indir.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_indir.Caption = "Indirizzo"
        Me.og_indir.Enabled = True
        Me.og_indir.FieldName = "og_indir"
        Me.og_indir.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_indir.Name = "og_indir"
        Me.og_indir.NTSRepositoryComboBox = Nothing
        Me.og_indir.NTSRepositoryItemCheck = Nothing
        Me.og_indir.NTSRepositoryItemMemo = Nothing
        Me.og_indir.NTSRepositoryItemText = Nothing
        Me.og_indir.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_indir.Visible = True
        Me.og_indir.VisibleIndex = 16
        '
        'og_cap
        '
        Me.og_cap.AppearanceCell.Options.UseBackColor = True
        Me.og_cap.AppearanceCell.Options.UseTextOptions = True
        Me.og_cap.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_cap.Caption = "C.A.P."
        Me.og_cap.Enabled = True
        Me.og_cap.FieldName = "og_cap"
        Me.og_cap.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_cap.Name = "og_cap"
        Me.og_cap.NTSRepositoryComboBox = Nothing
        Me.og_cap.NTSRepositoryItemCheck = Nothing
        Me.og_cap.NTSRepositoryItemMemo = Nothing
        Me.og_cap.NTSRepositoryItemText = Nothing
        Me.og_cap.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_cap.Visible = True
        Me.og_cap.VisibleIndex = 17
        '
        'og_citta
        '
        Me.og_citta.AppearanceCell.Options.UseBackColor = True
        Me.og_citta.AppearanceCell.Options.UseTextOptions = True
        Me.og_citta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_citta.Caption = "Città"
        Me.og_citta.Enabled = True
        Me.og_citta.FieldName = "og_citta"
        Me.og_citta.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_citta.Name = "og_citta"
        Me.og_citta.NTSRepositoryComboBox = Nothing
        Me.og_citta.NTSRepositoryItemCheck = Nothing
        Me.og_citta.NTSRepositoryItemMemo = Nothing
        Me.og_citta.NTSRepositoryItemText = Nothing
        Me.og_citta.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_citta.Visible = True
        Me.og_citta.VisibleIndex = 18
        '
        'og_prov
        '
        Me.og_prov.AppearanceCell.Options.UseBackColor = True
        Me.og_prov.AppearanceCell.Options.UseTextOptions = True
        Me.og_prov.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_prov.Caption = "Prov."
        Me.og_prov.Enabled = True
        Me.og_prov.FieldName = "og_prov"
        Me.og_prov.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_prov.Name = "og_prov"
        Me.og_prov.NTSRepositoryComboBox = Nothing
        Me.og_prov.NTSRepositoryItemCheck = Nothing
        Me.og_prov.NTSRepositoryItemMemo = Nothing
        Me.og_prov.NTSRepositoryItemText = Nothing
        Me.og_prov.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_prov.Visible = True
        Me.og_prov.VisibleIndex = 19
        '
        'og_stato
        '
        Me.og_stato.AppearanceCell.Options.UseBackColor = True
        Me.og_stato.AppearanceCell.Options.UseTextOptions = True
        Me.og_stato.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_stato.Caption = "Stato"
        Me.og_stato.Enabled = True
        Me.og_stato.FieldName = "og_stato"
        Me.og_stato.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_stato.Name = "og_stato"
        Me.og_stato.NTSRepositoryComboBox = Nothing
        Me.og_stato.NTSRepositoryItemCheck = Nothing
        Me.og_stato.NTSRepositoryItemMemo = Nothing
        Me.og_stato.NTSRepositoryItemText = Nothing
        Me.og_stato.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_stato.Visible = True
        Me.og_stato.VisibleIndex = 20
        '
        'xx_stato
        '
        Me.xx_stato.AppearanceCell.Options.UseBackColor = True
        Me.xx_stato.AppearanceCell.Options.UseTextOptions = True
        Me.xx_stato.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.xx_stato.Caption = "Des. stato"
        Me.xx_stato.Enabled = True
        Me.xx_stato.FieldName = "xx_stato"
        Me.xx_stato.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.xx_stato.Name = "xx_stato"
        Me.xx_stato.NTSRepositoryComboBox = Nothing
        Me.xx_stato.NTSRepositoryItemCheck = Nothing
        Me.xx_stato.NTSRepositoryItemMemo = Nothing
        Me.xx_stato.NTSRepositoryItemText = Nothing
        Me.xx_stato.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.xx_stato.Visible = True
        Me.xx_stato.VisibleIndex = 21
        '
        'og_datnasc
        '
        Me.og_datnasc.AppearanceCell.Options.UseBackColor = True
        Me.og_datnasc.AppearanceCell.Options.UseTextOptions = True
        Me.og_datnasc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_datnasc.Caption = "Data nascita"
        Me.og_datnasc.Enabled = True
        Me.og_datnasc.FieldName = "og_datnasc"
        Me.og_datnasc.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_datnasc.Name = "og_datnasc"
        Me.og_datnasc.NTSRepositoryComboBox = Nothing
        Me.og_datnasc.NTSRepositoryItemCheck = Nothing
        Me.og_datnasc.NTSRepositoryItemMemo = Nothing
        Me.og_datnasc.NTSRepositoryItemText = Nothing
        Me.og_datnasc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_datnasc.Visible = True
        Me.og_datnasc.VisibleIndex = 22
        '
        'og_sesso
        '
        Me.og_sesso.AppearanceCell.Options.UseBackColor = True
        Me.og_sesso.AppearanceCell.Options.UseTextOptions = True
        Me.og_sesso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_sesso.Caption = "Sesso"
        Me.og_sesso.Enabled = True
        Me.og_sesso.FieldName = "og_sesso"
        Me.og_sesso.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_sesso.Name = "og_sesso"
        Me.og_sesso.NTSRepositoryComboBox = Nothing
        Me.og_sesso.NTSRepositoryItemCheck = Nothing
        Me.og_sesso.NTSRepositoryItemMemo = Nothing
        Me.og_sesso.NTSRepositoryItemText = Nothing
        Me.og_sesso.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_sesso.Visible = True
        Me.og_sesso.VisibleIndex = 23
        '
        'og_dtiniz
        '
        Me.og_dtiniz.AppearanceCell.Options.UseBackColor = True
        Me.og_dtiniz.AppearanceCell.Options.UseTextOptions = True
        Me.og_dtiniz.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_dtiniz.Caption = "Data in. val."
        Me.og_dtiniz.Enabled = True
        Me.og_dtiniz.FieldName = "og_dtiniz"
        Me.og_dtiniz.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_dtiniz.Name = "og_dtiniz"
        Me.og_dtiniz.NTSRepositoryComboBox = Nothing
        Me.og_dtiniz.NTSRepositoryItemCheck = Nothing
        Me.og_dtiniz.NTSRepositoryItemMemo = Nothing
        Me.og_dtiniz.NTSRepositoryItemText = Nothing
        Me.og_dtiniz.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.og_dtiniz.Visible = True
        Me.og_dtiniz.VisibleIndex = 24
        '
        'og_dtfine
        '
        Me.og_dtfine.AppearanceCell.Options.UseBackColor = True
        Me.og_dtfine.AppearanceCell.Options.UseTextOptions = True
        Me.og_dtfine.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_dtfine.Caption = "Data fi. val."
        Me.og_dtfine.Enabled = True
        Me.og_dtfine.FieldName = "og_dtfine"
        Me.og_dtfine.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_dtfine.Name = "og_dtfine"
        Me.og_dtfine.NTSRepositoryComboBox = Nothing
        Me.og_dtfine.NTSRepositoryItemCheck = Nothing
        Me.og_dtfine.NTSRepositoryItemMemo = Nothing
        Me.og_dtfine.NTSRepositoryItemText = Nothing
    End Sub

End Class
