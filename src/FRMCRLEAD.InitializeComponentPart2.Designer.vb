Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Xml.Serialization
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Design
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Design
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Registrator
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports DevExpress.XtraPrinting
Imports NTSStampe
Imports SytaVan.CDC
Imports SytaVan.CLN__STD
Imports SytaVan.History
Imports SytaVan.Origini


Partial Public Class FRMCRLEAD
    Inherits FRM__CHIL

#Region " Origini Dati: Wizard-Designer "

    Private Sub InitializeComponentPart2()

        'xx_codruaz
        Me.xx_codruaz.NTSRepositoryItemMemo = Nothing
        Me.xx_codruaz.NTSRepositoryItemText = Nothing
        Me.xx_codruaz.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.xx_codruaz.Visible = True
        Me.xx_codruaz.VisibleIndex = 9
        'og_mansioni
        Me.og_mansioni.AppearanceCell.Options.UseBackColor = True
        Me.og_mansioni.AppearanceCell.Options.UseTextOptions = True
        Me.og_mansioni.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_mansioni.Caption = "Mansioni"
        Me.og_mansioni.Enabled = True
        Me.og_mansioni.FieldName = "og_mansioni"
        Me.og_mansioni.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_mansioni.Name = "og_mansioni"
        Me.og_mansioni.NTSRepositoryComboBox = Nothing
        Me.og_mansioni.NTSRepositoryItemCheck = Nothing
        Me.og_mansioni.NTSRepositoryItemMemo = Nothing
        Me.og_mansioni.NTSRepositoryItemText = Nothing
        Me.og_mansioni.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_mansioni.Visible = True
        Me.og_mansioni.VisibleIndex = 10
        'og_sede
        Me.og_sede.AppearanceCell.Options.UseBackColor = True
        Me.og_sede.AppearanceCell.Options.UseTextOptions = True
        Me.og_sede.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_sede.Caption = "Sede"
        Me.og_sede.Enabled = True
        Me.og_sede.FieldName = "og_sede"
        Me.og_sede.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_sede.Name = "og_sede"
        Me.og_sede.NTSRepositoryComboBox = Nothing
        Me.og_sede.NTSRepositoryItemCheck = Nothing
        Me.og_sede.NTSRepositoryItemMemo = Nothing
        Me.og_sede.NTSRepositoryItemText = Nothing
        Me.og_sede.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_sede.Visible = True
        Me.og_sede.VisibleIndex = 11
        'og_divis
        Me.og_divis.AppearanceCell.Options.UseBackColor = True
        Me.og_divis.AppearanceCell.Options.UseTextOptions = True
        Me.og_divis.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_divis.Caption = "Divisione"
        Me.og_divis.Enabled = True
        Me.og_divis.FieldName = "og_divis"
        Me.og_divis.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_divis.Name = "og_divis"
        Me.og_divis.NTSRepositoryComboBox = Nothing
        Me.og_divis.NTSRepositoryItemCheck = Nothing
        Me.og_divis.NTSRepositoryItemMemo = Nothing
        Me.og_divis.NTSRepositoryItemText = Nothing
        Me.og_divis.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_divis.Visible = True
        Me.og_divis.VisibleIndex = 12
        'og_rep
        Me.og_rep.AppearanceCell.Options.UseBackColor = True
        Me.og_rep.AppearanceCell.Options.UseTextOptions = True
        Me.og_rep.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_rep.Caption = "Reparto"
        Me.og_rep.Enabled = True
        Me.og_rep.FieldName = "og_rep"
        Me.og_rep.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_rep.Name = "og_rep"
        Me.og_rep.NTSRepositoryComboBox = Nothing
        Me.og_rep.NTSRepositoryItemCheck = Nothing
        Me.og_rep.NTSRepositoryItemMemo = Nothing
        Me.og_rep.NTSRepositoryItemText = Nothing
        Me.og_rep.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_rep.Visible = True
        Me.og_rep.VisibleIndex = 13
        'og_coddest
        Me.og_coddest.AppearanceCell.Options.UseBackColor = True
        Me.og_coddest.AppearanceCell.Options.UseTextOptions = True
        Me.og_coddest.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_coddest.Caption = "Destinazione"
        Me.og_coddest.Enabled = True
        Me.og_coddest.FieldName = "og_coddest"
        Me.og_coddest.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_coddest.Name = "og_coddest"
        Me.og_coddest.NTSRepositoryComboBox = Nothing
        Me.og_coddest.NTSRepositoryItemCheck = Nothing
        Me.og_coddest.NTSRepositoryItemMemo = Nothing
        Me.og_coddest.NTSRepositoryItemText = Nothing
        Me.og_coddest.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_coddest.Visible = True
        Me.og_coddest.VisibleIndex = 14
        'xx_coddest
        Me.xx_coddest.AppearanceCell.Options.UseBackColor = True
        Me.xx_coddest.AppearanceCell.Options.UseTextOptions = True
        Me.xx_coddest.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.xx_coddest.Caption = "Des. destinazione"
        Me.xx_coddest.Enabled = True
        Me.xx_coddest.FieldName = "xx_coddest"
        Me.xx_coddest.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.xx_coddest.Name = "xx_coddest"
        Me.xx_coddest.NTSRepositoryComboBox = Nothing
        Me.xx_coddest.NTSRepositoryItemCheck = Nothing
        Me.xx_coddest.NTSRepositoryItemMemo = Nothing
        Me.xx_coddest.NTSRepositoryItemText = Nothing
        Me.xx_coddest.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.xx_coddest.Visible = True
        Me.xx_coddest.VisibleIndex = 15
        'og_indir
        Me.og_indir.AppearanceCell.Options.UseBackColor = True
        Me.og_indir.AppearanceCell.Options.UseTextOptions = True
        Me.og_indir.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_indir.Caption = "Indirizzo"
        Me.og_indir.Enabled = True
        Me.og_indir.FieldName = "og_indir"
        Me.og_indir.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_indir.Name = "og_indir"
        Me.og_indir.NTSRepositoryComboBox = Nothing
        Me.og_indir.NTSRepositoryItemCheck = Nothing
        Me.og_indir.NTSRepositoryItemMemo = Nothing
        Me.og_indir.NTSRepositoryItemText = Nothing
        Me.og_indir.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_indir.Visible = True
        Me.og_indir.VisibleIndex = 16
        'og_cap
        Me.og_cap.AppearanceCell.Options.UseBackColor = True
        Me.og_cap.AppearanceCell.Options.UseTextOptions = True
        Me.og_cap.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_cap.Caption = "C.A.P."
        Me.og_cap.Enabled = True
        Me.og_cap.FieldName = "og_cap"
        Me.og_cap.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_cap.Name = "og_cap"
        Me.og_cap.NTSRepositoryComboBox = Nothing
        Me.og_cap.NTSRepositoryItemCheck = Nothing
        Me.og_cap.NTSRepositoryItemMemo = Nothing
        Me.og_cap.NTSRepositoryItemText = Nothing
        Me.og_cap.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_cap.Visible = True
        Me.og_cap.VisibleIndex = 17
        'og_citta
        Me.og_citta.AppearanceCell.Options.UseBackColor = True
        Me.og_citta.AppearanceCell.Options.UseTextOptions = True
        Me.og_citta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_citta.Caption = "Città"
        Me.og_citta.Enabled = True
        Me.og_citta.FieldName = "og_citta"
        Me.og_citta.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_citta.Name = "og_citta"
        Me.og_citta.NTSRepositoryComboBox = Nothing
        Me.og_citta.NTSRepositoryItemCheck = Nothing
        Me.og_citta.NTSRepositoryItemMemo = Nothing
        Me.og_citta.NTSRepositoryItemText = Nothing
        Me.og_citta.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_citta.Visible = True
        Me.og_citta.VisibleIndex = 18
        'og_prov
        Me.og_prov.AppearanceCell.Options.UseBackColor = True
        Me.og_prov.AppearanceCell.Options.UseTextOptions = True
        Me.og_prov.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_prov.Caption = "Prov."
        Me.og_prov.Enabled = True
        Me.og_prov.FieldName = "og_prov"
        Me.og_prov.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_prov.Name = "og_prov"
        Me.og_prov.NTSRepositoryComboBox = Nothing
        Me.og_prov.NTSRepositoryItemCheck = Nothing
        Me.og_prov.NTSRepositoryItemMemo = Nothing
        Me.og_prov.NTSRepositoryItemText = Nothing
        Me.og_prov.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_prov.Visible = True
        Me.og_prov.VisibleIndex = 19
        'og_stato
        Me.og_stato.AppearanceCell.Options.UseBackColor = True
        Me.og_stato.AppearanceCell.Options.UseTextOptions = True
        Me.og_stato.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_stato.Caption = "Stato"
        Me.og_stato.Enabled = True
        Me.og_stato.FieldName = "og_stato"
        Me.og_stato.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_stato.Name = "og_stato"
        Me.og_stato.NTSRepositoryComboBox = Nothing
        Me.og_stato.NTSRepositoryItemCheck = Nothing
        Me.og_stato.NTSRepositoryItemMemo = Nothing
        Me.og_stato.NTSRepositoryItemText = Nothing
        Me.og_stato.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_stato.Visible = True
        Me.og_stato.VisibleIndex = 20
        'xx_stato
        Me.xx_stato.AppearanceCell.Options.UseBackColor = True
        Me.xx_stato.AppearanceCell.Options.UseTextOptions = True
        Me.xx_stato.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.xx_stato.Caption = "Des. stato"
        Me.xx_stato.Enabled = True
        Me.xx_stato.FieldName = "xx_stato"
        Me.xx_stato.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.xx_stato.Name = "xx_stato"
        Me.xx_stato.NTSRepositoryComboBox = Nothing
        Me.xx_stato.NTSRepositoryItemCheck = Nothing
        Me.xx_stato.NTSRepositoryItemMemo = Nothing
        Me.xx_stato.NTSRepositoryItemText = Nothing
        Me.xx_stato.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.xx_stato.Visible = True
        Me.xx_stato.VisibleIndex = 21
        'og_datnasc
        Me.og_datnasc.AppearanceCell.Options.UseBackColor = True
        Me.og_datnasc.AppearanceCell.Options.UseTextOptions = True
        Me.og_datnasc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_datnasc.Caption = "Data nascita"
        Me.og_datnasc.Enabled = True
        Me.og_datnasc.FieldName = "og_datnasc"
        Me.og_datnasc.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_datnasc.Name = "og_datnasc"
        Me.og_datnasc.NTSRepositoryComboBox = Nothing
        Me.og_datnasc.NTSRepositoryItemCheck = Nothing
        Me.og_datnasc.NTSRepositoryItemMemo = Nothing
        Me.og_datnasc.NTSRepositoryItemText = Nothing
        Me.og_datnasc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_datnasc.Visible = True
        Me.og_datnasc.VisibleIndex = 22
        'og_sesso
        Me.og_sesso.AppearanceCell.Options.UseBackColor = True
        Me.og_sesso.AppearanceCell.Options.UseTextOptions = True
        Me.og_sesso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_sesso.Caption = "Sesso"
        Me.og_sesso.Enabled = True
        Me.og_sesso.FieldName = "og_sesso"
        Me.og_sesso.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_sesso.Name = "og_sesso"
        Me.og_sesso.NTSRepositoryComboBox = Nothing
        Me.og_sesso.NTSRepositoryItemCheck = Nothing
        Me.og_sesso.NTSRepositoryItemMemo = Nothing
        Me.og_sesso.NTSRepositoryItemText = Nothing
        Me.og_sesso.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_sesso.Visible = True
        Me.og_sesso.VisibleIndex = 23
        'og_dtiniz
        Me.og_dtiniz.AppearanceCell.Options.UseBackColor = True
        Me.og_dtiniz.AppearanceCell.Options.UseTextOptions = True
        Me.og_dtiniz.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_dtiniz.Caption = "Data in. val."
        Me.og_dtiniz.Enabled = True
        Me.og_dtiniz.FieldName = "og_dtiniz"
        Me.og_dtiniz.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_dtiniz.Name = "og_dtiniz"
        Me.og_dtiniz.NTSRepositoryComboBox = Nothing
        Me.og_dtiniz.NTSRepositoryItemCheck = Nothing
        Me.og_dtiniz.NTSRepositoryItemMemo = Nothing
        Me.og_dtiniz.NTSRepositoryItemText = Nothing
        Me.og_dtiniz.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_dtiniz.Visible = True
        Me.og_dtiniz.VisibleIndex = 24
        'og_dtfine
        Me.og_dtfine.AppearanceCell.Options.UseBackColor = True
        Me.og_dtfine.AppearanceCell.Options.UseTextOptions = True
        Me.og_dtfine.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_dtfine.Caption = "Data fi. val."
        Me.og_dtfine.Enabled = True
        Me.og_dtfine.FieldName = "og_dtfine"
        Me.og_dtfine.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_dtfine.Name = "og_dtfine"
        Me.og_dtfine.NTSRepositoryComboBox = Nothing
        Me.og_dtfine.NTSRepositoryItemCheck = Nothing
        Me.og_dtfine.NTSRepositoryItemMemo = Nothing
        Me.og_dtfine.NTSRepositoryItemText = Nothing
        Me.og_dtfine.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_dtfine.Visible = True
        Me.og_dtfine.VisibleIndex = 25
        'og_codcont
        Me.og_codcont.AppearanceCell.Options.UseBackColor = True
        Me.og_codcont.AppearanceCell.Options.UseTextOptions = True
        Me.og_codcont.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_codcont.Caption = "Risorsa"
        Me.og_codcont.Enabled = True
        Me.og_codcont.FieldName = "og_codcont"
        Me.og_codcont.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_codcont.Name = "og_codcont"
        Me.og_codcont.NTSRepositoryComboBox = Nothing
        Me.og_codcont.NTSRepositoryItemCheck = Nothing
        Me.og_codcont.NTSRepositoryItemMemo = Nothing
        Me.og_codcont.NTSRepositoryItemText = Nothing
        Me.og_codcont.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_codcont.Visible = True
        Me.og_codcont.VisibleIndex = 26
        'og_usaem
        Me.og_usaem.AppearanceCell.Options.UseBackColor = True
        Me.og_usaem.AppearanceCell.Options.UseTextOptions = True
        Me.og_usaem.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.og_usaem.Caption = "Mod. corr."
        Me.og_usaem.Enabled = True
        Me.og_usaem.FieldName = "og_usaem"
        Me.og_usaem.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_usaem.Name = "og_usaem"
        Me.og_usaem.NTSRepositoryComboBox = Nothing
        Me.og_usaem.NTSRepositoryItemCheck = Nothing
        Me.og_usaem.NTSRepositoryItemMemo = Nothing
        Me.og_usaem.NTSRepositoryItemText = Nothing
        Me.og_usaem.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_usaem.Visible = True
        Me.og_usaem.VisibleIndex = 27

        '
        'fmPage1Top
        '
        Me.fmPage1Top.AllowDrop = True
        Me.fmPage1Top.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPage1Top.Appearance.Options.UseBackColor = True
        Me.fmPage1Top.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.fmPage1Top.Controls.Add(Me.fmPage1TopLeft)
        Me.fmPage1Top.Controls.Add(Me.fmPage1TopRight)
        Me.fmPage1Top.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPage1Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.fmPage1Top.Location = New System.Drawing.Point(0, 0)
        Me.fmPage1Top.Name = "fmPage1Top"
        Me.fmPage1Top.NTSActiveTrasparency = True
        Me.fmPage1Top.Size = New System.Drawing.Size(781, 209)
        Me.fmPage1Top.TabIndex = 110
        Me.fmPage1Top.Text = "SolnonexPanel1"
        '
        'fmPage1TopLeft
        '
        Me.fmPage1TopLeft.AllowDrop = True
        Me.fmPage1TopLeft.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPage1TopLeft.Appearance.Options.UseBackColor = True
        Me.fmPage1TopLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.fmPage1TopLeft.Controls.Add(Me.cmdAcclead)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_acclead)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_acclead)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_pariva)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_pariva)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_codfis)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_codfis)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_codlead)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_stato)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_descr1)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_prov)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_codlead)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_citta)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_descr1)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_cap)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_titolo)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_indir)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_titolo)
        Me.fmPage1TopLeft.Controls.Add(Me.edLe_descr2)
        Me.fmPage1TopLeft.Controls.Add(Me.lbXx_stato)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_cap)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_indir)
        Me.fmPage1TopLeft.Controls.Add(Me.lbLe_stato)
        Me.fmPage1TopLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPage1TopLeft.Location = New System.Drawing.Point(3, 0)
        Me.fmPage1TopLeft.Name = "fmPage1TopLeft"
        Me.fmPage1TopLeft.NTSActiveTrasparency = True
        Me.fmPage1TopLeft.Size = New System.Drawing.Size(438, 208)
        Me.fmPage1TopLeft.TabIndex = 105
        Me.fmPage1TopLeft.Text = "SolnonexPanel1"
        '
        'cmdAcclead
        '
        Me.cmdAcclead.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAcclead.ImageText = ""
        Me.cmdAcclead.Location = New System.Drawing.Point(117, 182)
        Me.cmdAcclead.Name = "cmdAcclead"
        Me.cmdAcclead.NTSContextMenu = Nothing
        Me.cmdAcclead.Size = New System.Drawing.Size(312, 22)
        Me.cmdAcclead.TabIndex = 111
        Me.cmdAcclead.Text = "&Operatori associati al Lead..."
        '
        'edLe_acclead
        '
        Me.edLe_acclead.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_acclead.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.edLe_acclead.EditValue = ""
        Me.edLe_acclead.Location = New System.Drawing.Point(117, 183)
        Me.edLe_acclead.Name = "edLe_acclead"
        Me.edLe_acclead.NTSDbField = ""
        Me.edLe_acclead.NTSForzaVisZoom = False
        Me.edLe_acclead.NTSOldValue = ""
        Me.edLe_acclead.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_acclead.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_acclead.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_acclead.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_acclead.Properties.AutoHeight = False
        Me.edLe_acclead.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_acclead.Properties.MaxLength = 65536
        Me.edLe_acclead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_acclead.Size = New System.Drawing.Size(312, 20)
        Me.edLe_acclead.TabIndex = 110
        Me.edLe_acclead.TextStr = ""
        '
        'lbLe_acclead
        '
        Me.lbLe_acclead.AutoSize = True
        Me.lbLe_acclead.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_acclead.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbLe_acclead.Location = New System.Drawing.Point(5, 186)
        Me.lbLe_acclead.Name = "lbLe_acclead"
        Me.lbLe_acclead.NTSDbField = ""
        Me.lbLe_acclead.Size = New System.Drawing.Size(106, 13)
        Me.lbLe_acclead.TabIndex = 109
        Me.lbLe_acclead.Text = "Operat. associato"
        Me.lbLe_acclead.Tooltip = ""
        Me.lbLe_acclead.UseMnemonic = False
        '
        'edLe_pariva
        '
        Me.edLe_pariva.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_pariva.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_pariva.EditValue = ""
        Me.edLe_pariva.Location = New System.Drawing.Point(117, 160)
        Me.edLe_pariva.Name = "edLe_pariva"
        Me.edLe_pariva.NTSDbField = ""
        Me.edLe_pariva.NTSForzaVisZoom = False
        Me.edLe_pariva.NTSOldValue = ""
        Me.edLe_pariva.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_pariva.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_pariva.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_pariva.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_pariva.Properties.AutoHeight = False
        Me.edLe_pariva.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_pariva.Properties.MaxLength = 65536
        Me.edLe_pariva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_pariva.Size = New System.Drawing.Size(312, 20)
        Me.edLe_pariva.TabIndex = 108
        Me.edLe_pariva.TextStr = ""
        '
        'lbLe_pariva
        '
        Me.lbLe_pariva.AutoSize = True
        Me.lbLe_pariva.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_pariva.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_pariva.Location = New System.Drawing.Point(6, 163)
        Me.lbLe_pariva.Name = "lbLe_pariva"
        Me.lbLe_pariva.NTSDbField = ""
        Me.lbLe_pariva.Size = New System.Drawing.Size(58, 13)
        Me.lbLe_pariva.TabIndex = 107
        Me.lbLe_pariva.Text = "Partita Iva"
        Me.lbLe_pariva.Tooltip = ""
        Me.lbLe_pariva.UseMnemonic = False
        '
        'edLe_codfis
        '
        Me.edLe_codfis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_codfis.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codfis.EditValue = ""
        Me.edLe_codfis.Location = New System.Drawing.Point(117, 138)
        Me.edLe_codfis.Name = "edLe_codfis"
        Me.edLe_codfis.NTSDbField = ""
        Me.edLe_codfis.NTSForzaVisZoom = False
        Me.edLe_codfis.NTSOldValue = ""
        Me.edLe_codfis.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codfis.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codfis.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_codfis.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_codfis.Properties.AutoHeight = False
        Me.edLe_codfis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_codfis.Properties.MaxLength = 65536
        Me.edLe_codfis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codfis.Size = New System.Drawing.Size(312, 20)
        Me.edLe_codfis.TabIndex = 106
        Me.edLe_codfis.TextStr = ""
        '
        'lbLe_codfis
        '
        Me.lbLe_codfis.AutoSize = True
        Me.lbLe_codfis.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_codfis.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_codfis.Location = New System.Drawing.Point(6, 141)
        Me.lbLe_codfis.Name = "lbLe_codfis"
        Me.lbLe_codfis.NTSDbField = ""
        Me.lbLe_codfis.Size = New System.Drawing.Size(74, 13)
        Me.lbLe_codfis.TabIndex = 105
        Me.lbLe_codfis.Text = "Codice Fiscale"
        Me.lbLe_codfis.Tooltip = ""
        Me.lbLe_codfis.UseMnemonic = False
        '
        'lbLe_codlead
        '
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
        '
        'edLe_stato
        '
        Me.edLe_stato.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_stato.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_stato.EditValue = ""
        Me.edLe_stato.Location = New System.Drawing.Point(117, 116)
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
        'lbLe_descr1
        '
        Me.lbLe_descr1.AutoSize = True
        Me.lbLe_descr1.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_descr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbLe_descr1.Location = New System.Drawing.Point(5, 31)
        Me.lbLe_descr1.Name = "lbLe_descr1"
        Me.lbLe_descr1.NTSDbField = ""
        Me.lbLe_descr1.Size = New System.Drawing.Size(95, 13)
        Me.lbLe_descr1.TabIndex = 4
        Me.lbLe_descr1.Text = "Ragione sociale"
        Me.lbLe_descr1.Tooltip = ""
        Me.lbLe_descr1.UseMnemonic = False
        '
        'edLe_prov
        '
        Me.edLe_prov.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_prov.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_prov.EditValue = ""
        Me.edLe_prov.Location = New System.Drawing.Point(398, 94)
        Me.edLe_prov.Name = "edLe_prov"
        Me.edLe_prov.NTSDbField = ""
        Me.edLe_prov.NTSForzaVisZoom = False
        Me.edLe_prov.NTSOldValue = ""
        Me.edLe_prov.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_prov.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_prov.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_prov.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_prov.Properties.AutoHeight = False
        Me.edLe_prov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_prov.Properties.MaxLength = 65536
        Me.edLe_prov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_prov.Size = New System.Drawing.Size(31, 20)
        Me.edLe_prov.TabIndex = 103
        Me.edLe_prov.TextStr = ""
        '
        'edLe_codlead
        '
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
        Me.edLe_codlead.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_codlead.Properties.MaxLength = 65536
        Me.edLe_codlead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_codlead.Size = New System.Drawing.Size(89, 20)
        Me.edLe_codlead.TabIndex = 48
        Me.edLe_codlead.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codlead.TextInt = 0
        '
        'edLe_citta
        '
        Me.edLe_citta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_citta.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_citta.EditValue = ""
        Me.edLe_citta.Location = New System.Drawing.Point(184, 94)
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
        Me.edLe_citta.Size = New System.Drawing.Size(210, 20)
        Me.edLe_citta.TabIndex = 102
        Me.edLe_citta.TextStr = ""
        '
        'edLe_descr1
        '
        Me.edLe_descr1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_descr1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_descr1.EditValue = ""
        Me.edLe_descr1.Location = New System.Drawing.Point(117, 28)
        Me.edLe_descr1.Name = "edLe_descr1"
        Me.edLe_descr1.NTSDbField = ""
        Me.edLe_descr1.NTSForzaVisZoom = False
        Me.edLe_descr1.NTSOldValue = ""
        Me.edLe_descr1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_descr1.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_descr1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_descr1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_descr1.Properties.AutoHeight = False
        Me.edLe_descr1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_descr1.Properties.MaxLength = 65536
        Me.edLe_descr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_descr1.Size = New System.Drawing.Size(312, 20)
        Me.edLe_descr1.TabIndex = 57
        Me.edLe_descr1.TextStr = ""
        '
        'edLe_cap
        '
        Me.edLe_cap.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edLe_cap.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_cap.EditValue = ""
        Me.edLe_cap.Location = New System.Drawing.Point(117, 94)
        Me.edLe_cap.Name = "edLe_cap"
        Me.edLe_cap.NTSDbField = ""
        Me.edLe_cap.NTSForzaVisZoom = False
        Me.edLe_cap.NTSOldValue = ""
        Me.edLe_cap.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_cap.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_cap.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_cap.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_cap.Properties.AutoHeight = False
    End Sub

#End Region

End Class
