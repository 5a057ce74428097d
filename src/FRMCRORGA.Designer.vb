Partial Public Class FRMCRORGA
    Inherits FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    Public Overridable Sub InitializeComponent()
        Me.NtsBarManager1 = New SytaVan.NTSBarManager
        Me.tlbMain = New SytaVan.NTSBar
        Me.tlbSalvaNuovo = New SytaVan.NTSBarButtonItem
        Me.tlbSalva = New SytaVan.NTSBarButtonItem
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem
        Me.tlbCancella = New SytaVan.NTSBarButtonItem
        Me.tlbZoom = New SytaVan.NTSBarButtonItem
        Me.tlbStrumenti = New SytaVan.NTSBarSubItem
        Me.tlbEmail = New SytaVan.NTSBarButtonItem
        Me.tlbRuoliMultipli = New SytaVan.NTSBarButtonItem
        Me.tlbGuida = New SytaVan.NTSBarButtonItem
        Me.tlbEsci = New SytaVan.NTSBarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.pnPanelLeft = New SytaVan.NTSPanel
        Me.lbXx_codlead = New SytaVan.NTSLabel
        Me.lbOg_progr = New SytaVan.NTSLabel
        Me.edOg_progr = New SytaVan.NTSTextBoxNum
        Me.lbOg_conto = New SytaVan.NTSLabel
        Me.edOg_conto = New SytaVan.NTSTextBoxNum
        Me.lbXx_conto = New SytaVan.NTSLabel
        Me.lbOg_coddest = New SytaVan.NTSLabel
        Me.edOg_coddest = New SytaVan.NTSTextBoxNum
        Me.lbXx_coddest = New SytaVan.NTSLabel
        Me.lbOg_sede = New SytaVan.NTSLabel
        Me.edOg_sede = New SytaVan.NTSTextBoxStr
        Me.lbOg_divis = New SytaVan.NTSLabel
        Me.edOg_divis = New SytaVan.NTSTextBoxStr
        Me.lbOg_rep = New SytaVan.NTSLabel
        Me.edOg_rep = New SytaVan.NTSTextBoxStr
        Me.lbOg_codruaz = New SytaVan.NTSLabel
        Me.edOg_codruaz = New SytaVan.NTSTextBoxStr
        Me.lbXx_codruaz = New SytaVan.NTSLabel
        Me.lbOg_codcont = New SytaVan.NTSLabel
        Me.edOg_codcont = New SytaVan.NTSTextBoxNum
        Me.lbXx_codcont = New SytaVan.NTSLabel
        Me.lbOg_titolo = New SytaVan.NTSLabel
        Me.edOg_titolo = New SytaVan.NTSTextBoxStr
        Me.lbOg_descont = New SytaVan.NTSLabel
        Me.edOg_descont = New SytaVan.NTSTextBoxStr
        Me.lbOg_descont2 = New SytaVan.NTSLabel
        Me.edOg_descont2 = New SytaVan.NTSTextBoxStr
        Me.lbOg_indir = New SytaVan.NTSLabel
        Me.edOg_indir = New SytaVan.NTSTextBoxStr
        Me.lbOg_cap = New SytaVan.NTSLabel
        Me.edOg_cap = New SytaVan.NTSTextBoxStr
        Me.edOg_citta = New SytaVan.NTSTextBoxStr
        Me.edOg_prov = New SytaVan.NTSTextBoxStr
        Me.lbOg_stato = New SytaVan.NTSLabel
        Me.edOg_stato = New SytaVan.NTSTextBoxStr
        Me.lbXx_stato = New SytaVan.NTSLabel
        Me.pnPanelRight = New SytaVan.NTSPanel
        Me.lbOg_telef = New SytaVan.NTSLabel
        Me.edOg_telef = New SytaVan.NTSTextBoxStr
        Me.lbOg_cell = New SytaVan.NTSLabel
        Me.edOg_cell = New SytaVan.NTSTextBoxStr
        Me.lbOg_fax = New SytaVan.NTSLabel
        Me.edOg_fax = New SytaVan.NTSTextBoxStr
        Me.lbOg_email = New SytaVan.NTSLabel
        Me.edOg_email = New SytaVan.NTSTextBoxStr
        Me.lbOg_sesso = New SytaVan.NTSLabel
        Me.cbOg_sesso = New SytaVan.NTSComboBox
        Me.lbOg_datnasc = New SytaVan.NTSLabel
        Me.edOg_datnasc = New SytaVan.NTSTextBoxData
        Me.lbOg_dtiniz = New SytaVan.NTSLabel
        Me.edOg_dtiniz = New SytaVan.NTSTextBoxData
        Me.lbOg_dtfine = New SytaVan.NTSLabel
        Me.edOg_dtfine = New SytaVan.NTSTextBoxData
        Me.lbOg_usaem = New SytaVan.NTSLabel
        Me.cbOg_usaem = New SytaVan.NTSComboBox
        Me.lbOg_mansioni = New SytaVan.NTSLabel
        Me.edOg_mansioni = New SytaVan.NTSMemoBox
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnPanelLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPanelLeft.SuspendLayout()
        CType(Me.edOg_progr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_conto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_coddest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_sede.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_divis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_rep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_codruaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_codcont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_titolo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_descont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_descont2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_indir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_cap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_citta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_prov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_stato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnPanelRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPanelRight.SuspendLayout()
        CType(Me.edOg_telef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_cell.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_fax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_email.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbOg_sesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_datnasc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_dtiniz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_dtfine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbOg_usaem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edOg_mansioni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'NtsBarManager1
        '
        Me.NtsBarManager1.AllowCustomization = False
        Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.NtsBarManager1.Form = Me
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbSalvaNuovo, Me.tlbSalva, Me.tlbRipristina, Me.tlbCancella, Me.tlbZoom, Me.tlbStrumenti, Me.tlbEmail, Me.tlbRuoliMultipli, Me.tlbGuida, Me.tlbEsci})
        Me.NtsBarManager1.MaxItemId = 10
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalvaNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStrumenti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbSalvaNuovo
        '
        Me.tlbSalvaNuovo.Caption = "Salva e Nuovo"
        Me.tlbSalvaNuovo.Id = 0
        Me.tlbSalvaNuovo.Name = "tlbSalvaNuovo"
        Me.tlbSalvaNuovo.Visible = True
        '
        'tlbSalva
        '
        Me.tlbSalva.Caption = "Salva"
        Me.tlbSalva.Id = 1
        Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.tlbSalva.Name = "tlbSalva"
        Me.tlbSalva.Visible = True
        '
        'tlbRipristina
        '
        Me.tlbRipristina.Caption = "Ripristina"
        Me.tlbRipristina.Id = 2
        Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.tlbRipristina.Name = "tlbRipristina"
        Me.tlbRipristina.Visible = True
        '
        'tlbCancella
        '
        Me.tlbCancella.Caption = "Cancella"
        Me.tlbCancella.Id = 3
        Me.tlbCancella.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.tlbCancella.Name = "tlbCancella"
        Me.tlbCancella.Visible = True
        '
        'tlbZoom
        '
        Me.tlbZoom.Caption = "Zoom"
        Me.tlbZoom.Id = 4
        Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.tlbZoom.Name = "tlbZoom"
        Me.tlbZoom.Visible = True
        '
        'tlbStrumenti
        '
        Me.tlbStrumenti.Caption = "Strumenti"
        Me.tlbStrumenti.Id = 5
        Me.tlbStrumenti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRuoliMultipli)})
        Me.tlbStrumenti.Name = "tlbStrumenti"
        Me.tlbStrumenti.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.tlbStrumenti.Visible = True
        '
        'tlbEmail
        '
        Me.tlbEmail.Caption = "Spedisci e-mail"
        Me.tlbEmail.Id = 6
        Me.tlbEmail.Name = "tlbEmail"
        Me.tlbEmail.Visible = True
        '
        'tlbRuoliMultipli
        '
        Me.tlbRuoliMultipli.Caption = "Apri ruoli collegati"
        Me.tlbRuoliMultipli.Id = 7
        Me.tlbRuoliMultipli.Name = "tlbRuoliMultipli"
        Me.tlbRuoliMultipli.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Id = 8
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Id = 9
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'pnPanelLeft
        '
        Me.pnPanelLeft.AllowDrop = True
        Me.pnPanelLeft.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPanelLeft.Appearance.Options.UseBackColor = True
        Me.pnPanelLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPanelLeft.Controls.Add(Me.lbXx_stato)
        Me.pnPanelLeft.Controls.Add(Me.edOg_stato)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_stato)
        Me.pnPanelLeft.Controls.Add(Me.edOg_prov)
        Me.pnPanelLeft.Controls.Add(Me.edOg_citta)
        Me.pnPanelLeft.Controls.Add(Me.edOg_cap)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_cap)
        Me.pnPanelLeft.Controls.Add(Me.edOg_indir)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_indir)
        Me.pnPanelLeft.Controls.Add(Me.edOg_descont2)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_descont2)
        Me.pnPanelLeft.Controls.Add(Me.edOg_descont)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_descont)
        Me.pnPanelLeft.Controls.Add(Me.edOg_titolo)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_titolo)
        Me.pnPanelLeft.Controls.Add(Me.lbXx_codcont)
        Me.pnPanelLeft.Controls.Add(Me.edOg_codcont)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_codcont)
        Me.pnPanelLeft.Controls.Add(Me.lbXx_codruaz)
        Me.pnPanelLeft.Controls.Add(Me.edOg_codruaz)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_codruaz)
        Me.pnPanelLeft.Controls.Add(Me.edOg_rep)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_rep)
        Me.pnPanelLeft.Controls.Add(Me.edOg_divis)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_divis)
        Me.pnPanelLeft.Controls.Add(Me.edOg_sede)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_sede)
        Me.pnPanelLeft.Controls.Add(Me.lbXx_coddest)
        Me.pnPanelLeft.Controls.Add(Me.edOg_coddest)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_coddest)
        Me.pnPanelLeft.Controls.Add(Me.lbXx_conto)
        Me.pnPanelLeft.Controls.Add(Me.edOg_conto)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_conto)
        Me.pnPanelLeft.Controls.Add(Me.edOg_progr)
        Me.pnPanelLeft.Controls.Add(Me.lbOg_progr)
        Me.pnPanelLeft.Controls.Add(Me.lbXx_codlead)
        Me.pnPanelLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPanelLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnPanelLeft.Location = New System.Drawing.Point(0, 30)
        Me.pnPanelLeft.Name = "pnPanelLeft"
        Me.pnPanelLeft.NTSActiveTrasparency = True
        Me.pnPanelLeft.Size = New System.Drawing.Size(380, 450)
        Me.pnPanelLeft.TabIndex = 0
        Me.pnPanelLeft.Text = "pnPanelLeft"
        '
        'lbXx_codlead
        '
        Me.lbXx_codlead.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codlead.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codlead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codlead.Location = New System.Drawing.Point(6, 8)
        Me.lbXx_codlead.Name = "lbXx_codlead"
        Me.lbXx_codlead.NTSDbField = ""
        Me.lbXx_codlead.Size = New System.Drawing.Size(366, 20)
        Me.lbXx_codlead.TabIndex = 0
        Me.lbXx_codlead.Tooltip = ""
        Me.lbXx_codlead.UseMnemonic = False
        '
        'lbOg_progr
        '
        Me.lbOg_progr.AutoSize = True
        Me.lbOg_progr.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_progr.Location = New System.Drawing.Point(6, 35)
        Me.lbOg_progr.Name = "lbOg_progr"
        Me.lbOg_progr.NTSDbField = ""
        Me.lbOg_progr.Size = New System.Drawing.Size(66, 13)
        Me.lbOg_progr.TabIndex = 1
        Me.lbOg_progr.Text = "ID Contatto"
        Me.lbOg_progr.Tooltip = ""
        Me.lbOg_progr.UseMnemonic = False
        '
        'edOg_progr
        '
        Me.edOg_progr.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_progr.EditValue = "0"
        Me.edOg_progr.Location = New System.Drawing.Point(118, 32)
        Me.edOg_progr.Name = "edOg_progr"
        Me.edOg_progr.NTSDbField = ""
        Me.edOg_progr.NTSFormat = "0"
        Me.edOg_progr.NTSForzaVisZoom = False
        Me.edOg_progr.NTSOldValue = ""
        Me.edOg_progr.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_progr.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_progr.Properties.Appearance.Options.UseTextOptions = True
        Me.edOg_progr.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edOg_progr.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_progr.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_progr.Properties.AutoHeight = False
        Me.edOg_progr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_progr.Properties.MaxLength = 65536
        Me.edOg_progr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_progr.Size = New System.Drawing.Size(80, 20)
        Me.edOg_progr.TabIndex = 2
        Me.edOg_progr.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edOg_progr.TextInt = 0
        '
        'lbOg_conto
        '
        Me.lbOg_conto.AutoSize = True
        Me.lbOg_conto.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_conto.Location = New System.Drawing.Point(6, 59)
        Me.lbOg_conto.Name = "lbOg_conto"
        Me.lbOg_conto.NTSDbField = ""
        Me.lbOg_conto.Size = New System.Drawing.Size(32, 13)
        Me.lbOg_conto.TabIndex = 3
        Me.lbOg_conto.Text = "Conto"
        Me.lbOg_conto.Tooltip = ""
        Me.lbOg_conto.UseMnemonic = False
        '
        'edOg_conto
        '
        Me.edOg_conto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_conto.EditValue = "0"
        Me.edOg_conto.Location = New System.Drawing.Point(118, 56)
        Me.edOg_conto.Name = "edOg_conto"
        Me.edOg_conto.NTSDbField = ""
        Me.edOg_conto.NTSFormat = "0"
        Me.edOg_conto.NTSForzaVisZoom = False
        Me.edOg_conto.NTSOldValue = ""
        Me.edOg_conto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_conto.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_conto.Properties.Appearance.Options.UseTextOptions = True
        Me.edOg_conto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edOg_conto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_conto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_conto.Properties.AutoHeight = False
        Me.edOg_conto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_conto.Properties.MaxLength = 65536
        Me.edOg_conto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_conto.Size = New System.Drawing.Size(80, 20)
        Me.edOg_conto.TabIndex = 4
        Me.edOg_conto.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edOg_conto.TextInt = 0
        '
        'lbXx_conto
        '
        Me.lbXx_conto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_conto.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conto.Location = New System.Drawing.Point(202, 56)
        Me.lbXx_conto.Name = "lbXx_conto"
        Me.lbXx_conto.NTSDbField = ""
        Me.lbXx_conto.Size = New System.Drawing.Size(170, 20)
        Me.lbXx_conto.TabIndex = 5
        Me.lbXx_conto.Tooltip = ""
        Me.lbXx_conto.UseMnemonic = False
        '
        'lbOg_coddest
        '
        Me.lbOg_coddest.AutoSize = True
        Me.lbOg_coddest.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_coddest.Location = New System.Drawing.Point(6, 83)
        Me.lbOg_coddest.Name = "lbOg_coddest"
        Me.lbOg_coddest.NTSDbField = ""
        Me.lbOg_coddest.Size = New System.Drawing.Size(71, 13)
        Me.lbOg_coddest.TabIndex = 6
        Me.lbOg_coddest.Text = "Destinazione"
        Me.lbOg_coddest.Tooltip = ""
        Me.lbOg_coddest.UseMnemonic = False
        '
        'edOg_coddest
        '
        Me.edOg_coddest.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_coddest.EditValue = "0"
        Me.edOg_coddest.Location = New System.Drawing.Point(118, 80)
        Me.edOg_coddest.Name = "edOg_coddest"
        Me.edOg_coddest.NTSDbField = ""
        Me.edOg_coddest.NTSFormat = "0"
        Me.edOg_coddest.NTSForzaVisZoom = False
        Me.edOg_coddest.NTSOldValue = ""
        Me.edOg_coddest.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_coddest.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_coddest.Properties.Appearance.Options.UseTextOptions = True
        Me.edOg_coddest.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edOg_coddest.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_coddest.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_coddest.Properties.AutoHeight = False
        Me.edOg_coddest.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_coddest.Properties.MaxLength = 65536
        Me.edOg_coddest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_coddest.Size = New System.Drawing.Size(80, 20)
        Me.edOg_coddest.TabIndex = 7
        Me.edOg_coddest.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edOg_coddest.TextInt = 0
        '
        'lbXx_coddest
        '
        Me.lbXx_coddest.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_coddest.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_coddest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_coddest.Location = New System.Drawing.Point(202, 80)
        Me.lbXx_coddest.Name = "lbXx_coddest"
        Me.lbXx_coddest.NTSDbField = ""
        Me.lbXx_coddest.Size = New System.Drawing.Size(170, 20)
        Me.lbXx_coddest.TabIndex = 8
        Me.lbXx_coddest.Tooltip = ""
        Me.lbXx_coddest.UseMnemonic = False
        '
        'lbOg_sede
        '
        Me.lbOg_sede.AutoSize = True
        Me.lbOg_sede.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_sede.Location = New System.Drawing.Point(6, 107)
        Me.lbOg_sede.Name = "lbOg_sede"
        Me.lbOg_sede.NTSDbField = ""
        Me.lbOg_sede.Size = New System.Drawing.Size(26, 13)
        Me.lbOg_sede.TabIndex = 9
        Me.lbOg_sede.Text = "Sede"
        Me.lbOg_sede.Tooltip = ""
        Me.lbOg_sede.UseMnemonic = False
        '
        'edOg_sede
        '
        Me.edOg_sede.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_sede.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_sede.EditValue = ""
        Me.edOg_sede.Location = New System.Drawing.Point(118, 104)
        Me.edOg_sede.Name = "edOg_sede"
        Me.edOg_sede.NTSDbField = ""
        Me.edOg_sede.NTSForzaVisZoom = False
        Me.edOg_sede.NTSOldValue = ""
        Me.edOg_sede.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_sede.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_sede.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_sede.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_sede.Properties.AutoHeight = False
        Me.edOg_sede.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_sede.Properties.MaxLength = 65536
        Me.edOg_sede.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_sede.Size = New System.Drawing.Size(254, 20)
        Me.edOg_sede.TabIndex = 10
        Me.edOg_sede.TextStr = ""
        '
        'lbOg_divis
        '
        Me.lbOg_divis.AutoSize = True
        Me.lbOg_divis.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_divis.Location = New System.Drawing.Point(6, 131)
        Me.lbOg_divis.Name = "lbOg_divis"
        Me.lbOg_divis.NTSDbField = ""
        Me.lbOg_divis.Size = New System.Drawing.Size(54, 13)
        Me.lbOg_divis.TabIndex = 11
        Me.lbOg_divis.Text = "Divisione"
        Me.lbOg_divis.Tooltip = ""
        Me.lbOg_divis.UseMnemonic = False
        '
        'edOg_divis
        '
        Me.edOg_divis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_divis.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_divis.EditValue = ""
        Me.edOg_divis.Location = New System.Drawing.Point(118, 128)
        Me.edOg_divis.Name = "edOg_divis"
        Me.edOg_divis.NTSDbField = ""
        Me.edOg_divis.NTSForzaVisZoom = False
        Me.edOg_divis.NTSOldValue = ""
        Me.edOg_divis.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_divis.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_divis.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_divis.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_divis.Properties.AutoHeight = False
        Me.edOg_divis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_divis.Properties.MaxLength = 65536
        Me.edOg_divis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_divis.Size = New System.Drawing.Size(254, 20)
        Me.edOg_divis.TabIndex = 12
        Me.edOg_divis.TextStr = ""
        '
        'lbOg_rep
        '
        Me.lbOg_rep.AutoSize = True
        Me.lbOg_rep.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_rep.Location = New System.Drawing.Point(6, 155)
        Me.lbOg_rep.Name = "lbOg_rep"
        Me.lbOg_rep.NTSDbField = ""
        Me.lbOg_rep.Size = New System.Drawing.Size(43, 13)
        Me.lbOg_rep.TabIndex = 13
        Me.lbOg_rep.Text = "Reparto"
        Me.lbOg_rep.Tooltip = ""
        Me.lbOg_rep.UseMnemonic = False
        '
        'edOg_rep
        '
        Me.edOg_rep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_rep.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_rep.EditValue = ""
        Me.edOg_rep.Location = New System.Drawing.Point(118, 152)
        Me.edOg_rep.Name = "edOg_rep"
        Me.edOg_rep.NTSDbField = ""
        Me.edOg_rep.NTSForzaVisZoom = False
        Me.edOg_rep.NTSOldValue = ""
        Me.edOg_rep.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_rep.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_rep.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_rep.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_rep.Properties.AutoHeight = False
        Me.edOg_rep.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_rep.Properties.MaxLength = 65536
        Me.edOg_rep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_rep.Size = New System.Drawing.Size(254, 20)
        Me.edOg_rep.TabIndex = 14
        Me.edOg_rep.TextStr = ""
        '
        'lbOg_codruaz
        '
        Me.lbOg_codruaz.AutoSize = True
        Me.lbOg_codruaz.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_codruaz.Location = New System.Drawing.Point(6, 179)
        Me.lbOg_codruaz.Name = "lbOg_codruaz"
        Me.lbOg_codruaz.NTSDbField = ""
        Me.lbOg_codruaz.Size = New System.Drawing.Size(88, 13)
        Me.lbOg_codruaz.TabIndex = 15
        Me.lbOg_codruaz.Text = "Ruolo aziendale"
        Me.lbOg_codruaz.Tooltip = ""
        Me.lbOg_codruaz.UseMnemonic = False
        '
        'edOg_codruaz
        '
        Me.edOg_codruaz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_codruaz.EditValue = ""
        Me.edOg_codruaz.Location = New System.Drawing.Point(118, 176)
        Me.edOg_codruaz.Name = "edOg_codruaz"
        Me.edOg_codruaz.NTSDbField = ""
        Me.edOg_codruaz.NTSForzaVisZoom = False
        Me.edOg_codruaz.NTSOldValue = ""
        Me.edOg_codruaz.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_codruaz.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_codruaz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_codruaz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_codruaz.Properties.AutoHeight = False
        Me.edOg_codruaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_codruaz.Properties.MaxLength = 65536
        Me.edOg_codruaz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_codruaz.Size = New System.Drawing.Size(80, 20)
        Me.edOg_codruaz.TabIndex = 16
        Me.edOg_codruaz.TextStr = ""
        '
        'lbXx_codruaz
        '
        Me.lbXx_codruaz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codruaz.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codruaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codruaz.Location = New System.Drawing.Point(202, 176)
        Me.lbXx_codruaz.Name = "lbXx_codruaz"
        Me.lbXx_codruaz.NTSDbField = ""
        Me.lbXx_codruaz.Size = New System.Drawing.Size(170, 20)
        Me.lbXx_codruaz.TabIndex = 17
        Me.lbXx_codruaz.Tooltip = ""
        Me.lbXx_codruaz.UseMnemonic = False
        '
        'lbOg_codcont
        '
        Me.lbOg_codcont.AutoSize = True
        Me.lbOg_codcont.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_codcont.Location = New System.Drawing.Point(6, 203)
        Me.lbOg_codcont.Name = "lbOg_codcont"
        Me.lbOg_codcont.NTSDbField = ""
        Me.lbOg_codcont.Size = New System.Drawing.Size(94, 13)
        Me.lbOg_codcont.TabIndex = 18
        Me.lbOg_codcont.Text = "Risorsa/contatto"
        Me.lbOg_codcont.Tooltip = ""
        Me.lbOg_codcont.UseMnemonic = False
        '
        'edOg_codcont
        '
        Me.edOg_codcont.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_codcont.EditValue = "0"
        Me.edOg_codcont.Location = New System.Drawing.Point(118, 200)
        Me.edOg_codcont.Name = "edOg_codcont"
        Me.edOg_codcont.NTSDbField = ""
        Me.edOg_codcont.NTSFormat = "0"
        Me.edOg_codcont.NTSForzaVisZoom = False
        Me.edOg_codcont.NTSOldValue = ""
        Me.edOg_codcont.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_codcont.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_codcont.Properties.Appearance.Options.UseTextOptions = True
        Me.edOg_codcont.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edOg_codcont.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_codcont.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_codcont.Properties.AutoHeight = False
        Me.edOg_codcont.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_codcont.Properties.MaxLength = 65536
        Me.edOg_codcont.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_codcont.Size = New System.Drawing.Size(80, 20)
        Me.edOg_codcont.TabIndex = 19
        Me.edOg_codcont.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edOg_codcont.TextInt = 0
        '
        'lbXx_codcont
        '
        Me.lbXx_codcont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codcont.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codcont.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codcont.Location = New System.Drawing.Point(202, 200)
        Me.lbXx_codcont.Name = "lbXx_codcont"
        Me.lbXx_codcont.NTSDbField = ""
        Me.lbXx_codcont.Size = New System.Drawing.Size(170, 20)
        Me.lbXx_codcont.TabIndex = 20
        Me.lbXx_codcont.Tooltip = ""
        Me.lbXx_codcont.UseMnemonic = False
        '
        'lbOg_titolo
        '
        Me.lbOg_titolo.AutoSize = True
        Me.lbOg_titolo.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_titolo.Location = New System.Drawing.Point(6, 227)
        Me.lbOg_titolo.Name = "lbOg_titolo"
        Me.lbOg_titolo.NTSDbField = ""
        Me.lbOg_titolo.Size = New System.Drawing.Size(38, 13)
        Me.lbOg_titolo.TabIndex = 21
        Me.lbOg_titolo.Text = "Titolo"
        Me.lbOg_titolo.Tooltip = ""
        Me.lbOg_titolo.UseMnemonic = False
        '
        'edOg_titolo
        '
        Me.edOg_titolo.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_titolo.EditValue = ""
        Me.edOg_titolo.Location = New System.Drawing.Point(118, 224)
        Me.edOg_titolo.Name = "edOg_titolo"
        Me.edOg_titolo.NTSDbField = ""
        Me.edOg_titolo.NTSForzaVisZoom = False
        Me.edOg_titolo.NTSOldValue = ""
        Me.edOg_titolo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_titolo.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_titolo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_titolo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_titolo.Properties.AutoHeight = False
        Me.edOg_titolo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_titolo.Properties.MaxLength = 65536
        Me.edOg_titolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_titolo.Size = New System.Drawing.Size(80, 20)
        Me.edOg_titolo.TabIndex = 22
        Me.edOg_titolo.TextStr = ""
        '
        'lbOg_descont
        '
        Me.lbOg_descont.AutoSize = True
        Me.lbOg_descont.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_descont.Location = New System.Drawing.Point(6, 251)
        Me.lbOg_descont.Name = "lbOg_descont"
        Me.lbOg_descont.NTSDbField = ""
        Me.lbOg_descont.Size = New System.Drawing.Size(43, 13)
        Me.lbOg_descont.TabIndex = 23
        Me.lbOg_descont.Text = "Cognome"
        Me.lbOg_descont.Tooltip = ""
        Me.lbOg_descont.UseMnemonic = False
        '
        'edOg_descont
        '
        Me.edOg_descont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_descont.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_descont.EditValue = ""
        Me.edOg_descont.Location = New System.Drawing.Point(118, 248)
        Me.edOg_descont.Name = "edOg_descont"
        Me.edOg_descont.NTSDbField = ""
        Me.edOg_descont.NTSForzaVisZoom = False
        Me.edOg_descont.NTSOldValue = ""
        Me.edOg_descont.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_descont.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_descont.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_descont.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_descont.Properties.AutoHeight = False
        Me.edOg_descont.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_descont.Properties.MaxLength = 65536
        Me.edOg_descont.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_descont.Size = New System.Drawing.Size(254, 20)
        Me.edOg_descont.TabIndex = 24
        Me.edOg_descont.TextStr = ""
        '
        'lbOg_descont2
        '
        Me.lbOg_descont2.AutoSize = True
        Me.lbOg_descont2.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_descont2.Location = New System.Drawing.Point(6, 275)
        Me.lbOg_descont2.Name = "lbOg_descont2"
        Me.lbOg_descont2.NTSDbField = ""
        Me.lbOg_descont2.Size = New System.Drawing.Size(26, 13)
        Me.lbOg_descont2.TabIndex = 25
        Me.lbOg_descont2.Text = "Nome"
        Me.lbOg_descont2.Tooltip = ""
        Me.lbOg_descont2.UseMnemonic = False
        '
        'edOg_descont2
        '
        Me.edOg_descont2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_descont2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_descont2.EditValue = ""
        Me.edOg_descont2.Location = New System.Drawing.Point(118, 272)
        Me.edOg_descont2.Name = "edOg_descont2"
        Me.edOg_descont2.NTSDbField = ""
        Me.edOg_descont2.NTSForzaVisZoom = False
        Me.edOg_descont2.NTSOldValue = ""
        Me.edOg_descont2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_descont2.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_descont2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_descont2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_descont2.Properties.AutoHeight = False
        Me.edOg_descont2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_descont2.Properties.MaxLength = 65536
        Me.edOg_descont2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_descont2.Size = New System.Drawing.Size(254, 20)
        Me.edOg_descont2.TabIndex = 26
        Me.edOg_descont2.TextStr = ""
        '
        'lbOg_indir
        '
        Me.lbOg_indir.AutoSize = True
        Me.lbOg_indir.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_indir.Location = New System.Drawing.Point(6, 299)
        Me.lbOg_indir.Name = "lbOg_indir"
        Me.lbOg_indir.NTSDbField = ""
        Me.lbOg_indir.Size = New System.Drawing.Size(54, 13)
        Me.lbOg_indir.TabIndex = 27
        Me.lbOg_indir.Text = "Indirizzo"
        Me.lbOg_indir.Tooltip = ""
        Me.lbOg_indir.UseMnemonic = False
        '
        'edOg_indir
        '
        Me.edOg_indir.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_indir.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_indir.EditValue = ""
        Me.edOg_indir.Location = New System.Drawing.Point(118, 296)
        Me.edOg_indir.Name = "edOg_indir"
        Me.edOg_indir.NTSDbField = ""
        Me.edOg_indir.NTSForzaVisZoom = False
        Me.edOg_indir.NTSOldValue = ""
        Me.edOg_indir.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_indir.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_indir.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_indir.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_indir.Properties.AutoHeight = False
        Me.edOg_indir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_indir.Properties.MaxLength = 65536
        Me.edOg_indir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_indir.Size = New System.Drawing.Size(254, 20)
        Me.edOg_indir.TabIndex = 28
        Me.edOg_indir.TextStr = ""
        '
        'lbOg_cap
        '
        Me.lbOg_cap.AutoSize = True
        Me.lbOg_cap.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_cap.Location = New System.Drawing.Point(6, 323)
        Me.lbOg_cap.Name = "lbOg_cap"
        Me.lbOg_cap.NTSDbField = ""
        Me.lbOg_cap.Size = New System.Drawing.Size(105, 13)
        Me.lbOg_cap.TabIndex = 29
        Me.lbOg_cap.Text = "C.A.P./Città/Prov."
        Me.lbOg_cap.Tooltip = ""
        Me.lbOg_cap.UseMnemonic = False
        '
        'edOg_cap
        '
        Me.edOg_cap.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_cap.EditValue = ""
        Me.edOg_cap.Location = New System.Drawing.Point(118, 320)
        Me.edOg_cap.Name = "edOg_cap"
        Me.edOg_cap.NTSDbField = ""
        Me.edOg_cap.NTSForzaVisZoom = False
        Me.edOg_cap.NTSOldValue = ""
        Me.edOg_cap.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_cap.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_cap.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_cap.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_cap.Properties.AutoHeight = False
        Me.edOg_cap.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_cap.Properties.MaxLength = 65536
        Me.edOg_cap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_cap.Size = New System.Drawing.Size(50, 20)
        Me.edOg_cap.TabIndex = 30
        Me.edOg_cap.TextStr = ""
        '
        'edOg_citta
        '
        Me.edOg_citta.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_citta.EditValue = ""
        Me.edOg_citta.Location = New System.Drawing.Point(172, 320)
        Me.edOg_citta.Name = "edOg_citta"
        Me.edOg_citta.NTSDbField = ""
        Me.edOg_citta.NTSForzaVisZoom = False
        Me.edOg_citta.NTSOldValue = ""
        Me.edOg_citta.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_citta.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_citta.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_citta.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_citta.Properties.AutoHeight = False
        Me.edOg_citta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_citta.Properties.MaxLength = 65536
        Me.edOg_citta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_citta.Size = New System.Drawing.Size(156, 20)
        Me.edOg_citta.TabIndex = 31
        Me.edOg_citta.TextStr = ""
        '
        'edOg_prov
        '
        Me.edOg_prov.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_prov.EditValue = ""
        Me.edOg_prov.Location = New System.Drawing.Point(332, 320)
        Me.edOg_prov.Name = "edOg_prov"
        Me.edOg_prov.NTSDbField = ""
        Me.edOg_prov.NTSForzaVisZoom = False
        Me.edOg_prov.NTSOldValue = ""
        Me.edOg_prov.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_prov.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_prov.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_prov.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_prov.Properties.AutoHeight = False
        Me.edOg_prov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_prov.Properties.MaxLength = 65536
        Me.edOg_prov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_prov.Size = New System.Drawing.Size(40, 20)
        Me.edOg_prov.TabIndex = 32
        Me.edOg_prov.TextStr = ""
        '
        'lbOg_stato
        '
        Me.lbOg_stato.AutoSize = True
        Me.lbOg_stato.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_stato.Location = New System.Drawing.Point(6, 347)
        Me.lbOg_stato.Name = "lbOg_stato"
        Me.lbOg_stato.NTSDbField = ""
        Me.lbOg_stato.Size = New System.Drawing.Size(32, 13)
        Me.lbOg_stato.TabIndex = 33
        Me.lbOg_stato.Text = "Stato"
        Me.lbOg_stato.Tooltip = ""
        Me.lbOg_stato.UseMnemonic = False
        '
        'edOg_stato
        '
        Me.edOg_stato.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_stato.EditValue = ""
        Me.edOg_stato.Location = New System.Drawing.Point(118, 344)
        Me.edOg_stato.Name = "edOg_stato"
        Me.edOg_stato.NTSDbField = ""
        Me.edOg_stato.NTSForzaVisZoom = False
        Me.edOg_stato.NTSOldValue = ""
        Me.edOg_stato.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_stato.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_stato.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_stato.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_stato.Properties.AutoHeight = False
        Me.edOg_stato.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_stato.Properties.MaxLength = 65536
        Me.edOg_stato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_stato.Size = New System.Drawing.Size(50, 20)
        Me.edOg_stato.TabIndex = 34
        Me.edOg_stato.TextStr = ""
        '
        'lbXx_stato
        '
        Me.lbXx_stato.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_stato.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_stato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_stato.Location = New System.Drawing.Point(172, 344)
        Me.lbXx_stato.Name = "lbXx_stato"
        Me.lbXx_stato.NTSDbField = ""
        Me.lbXx_stato.Size = New System.Drawing.Size(200, 20)
        Me.lbXx_stato.TabIndex = 35
        Me.lbXx_stato.Tooltip = ""
        Me.lbXx_stato.UseMnemonic = False
        '
        'pnPanelRight
        '
        Me.pnPanelRight.AllowDrop = True
        Me.pnPanelRight.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPanelRight.Appearance.Options.UseBackColor = True
        Me.pnPanelRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPanelRight.Controls.Add(Me.edOg_mansioni)
        Me.pnPanelRight.Controls.Add(Me.lbOg_mansioni)
        Me.pnPanelRight.Controls.Add(Me.cbOg_usaem)
        Me.pnPanelRight.Controls.Add(Me.lbOg_usaem)
        Me.pnPanelRight.Controls.Add(Me.edOg_dtfine)
        Me.pnPanelRight.Controls.Add(Me.lbOg_dtfine)
        Me.pnPanelRight.Controls.Add(Me.edOg_dtiniz)
        Me.pnPanelRight.Controls.Add(Me.lbOg_dtiniz)
        Me.pnPanelRight.Controls.Add(Me.edOg_datnasc)
        Me.pnPanelRight.Controls.Add(Me.lbOg_datnasc)
        Me.pnPanelRight.Controls.Add(Me.cbOg_sesso)
        Me.pnPanelRight.Controls.Add(Me.lbOg_sesso)
        Me.pnPanelRight.Controls.Add(Me.edOg_email)
        Me.pnPanelRight.Controls.Add(Me.lbOg_email)
        Me.pnPanelRight.Controls.Add(Me.edOg_fax)
        Me.pnPanelRight.Controls.Add(Me.lbOg_fax)
        Me.pnPanelRight.Controls.Add(Me.edOg_cell)
        Me.pnPanelRight.Controls.Add(Me.lbOg_cell)
        Me.pnPanelRight.Controls.Add(Me.edOg_telef)
        Me.pnPanelRight.Controls.Add(Me.lbOg_telef)
        Me.pnPanelRight.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPanelRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPanelRight.Location = New System.Drawing.Point(380, 30)
        Me.pnPanelRight.Name = "pnPanelRight"
        Me.pnPanelRight.NTSActiveTrasparency = True
        Me.pnPanelRight.Size = New System.Drawing.Size(380, 450)
        Me.pnPanelRight.TabIndex = 1
        Me.pnPanelRight.Text = "pnPanelRight"
        '
        'lbOg_telef
        '
        Me.lbOg_telef.AutoSize = True
        Me.lbOg_telef.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_telef.Location = New System.Drawing.Point(6, 11)
        Me.lbOg_telef.Name = "lbOg_telef"
        Me.lbOg_telef.NTSDbField = ""
        Me.lbOg_telef.Size = New System.Drawing.Size(49, 13)
        Me.lbOg_telef.TabIndex = 0
        Me.lbOg_telef.Text = "Telefono"
        Me.lbOg_telef.Tooltip = ""
        Me.lbOg_telef.UseMnemonic = False
        '
        'edOg_telef
        '
        Me.edOg_telef.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_telef.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_telef.EditValue = ""
        Me.edOg_telef.Location = New System.Drawing.Point(166, 8)
        Me.edOg_telef.Name = "edOg_telef"
        Me.edOg_telef.NTSDbField = ""
        Me.edOg_telef.NTSForzaVisZoom = False
        Me.edOg_telef.NTSOldValue = ""
        Me.edOg_telef.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_telef.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_telef.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_telef.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_telef.Properties.AutoHeight = False
        Me.edOg_telef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_telef.Properties.MaxLength = 65536
        Me.edOg_telef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_telef.Size = New System.Drawing.Size(206, 20)
        Me.edOg_telef.TabIndex = 1
        Me.edOg_telef.TextStr = ""
        '
        'lbOg_cell
        '
        Me.lbOg_cell.AutoSize = True
        Me.lbOg_cell.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_cell.Location = New System.Drawing.Point(6, 35)
        Me.lbOg_cell.Name = "lbOg_cell"
        Me.lbOg_cell.NTSDbField = ""
        Me.lbOg_cell.Size = New System.Drawing.Size(54, 13)
        Me.lbOg_cell.TabIndex = 2
        Me.lbOg_cell.Text = "Cellulare"
        Me.lbOg_cell.Tooltip = ""
        Me.lbOg_cell.UseMnemonic = False
        '
        'edOg_cell
        '
        Me.edOg_cell.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_cell.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_cell.EditValue = ""
        Me.edOg_cell.Location = New System.Drawing.Point(166, 32)
        Me.edOg_cell.Name = "edOg_cell"
        Me.edOg_cell.NTSDbField = ""
        Me.edOg_cell.NTSForzaVisZoom = False
        Me.edOg_cell.NTSOldValue = ""
        Me.edOg_cell.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_cell.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_cell.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_cell.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_cell.Properties.AutoHeight = False
        Me.edOg_cell.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_cell.Properties.MaxLength = 65536
        Me.edOg_cell.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_cell.Size = New System.Drawing.Size(206, 20)
        Me.edOg_cell.TabIndex = 3
        Me.edOg_cell.TextStr = ""
        '
        'lbOg_fax
        '
        Me.lbOg_fax.AutoSize = True
        Me.lbOg_fax.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_fax.Location = New System.Drawing.Point(6, 59)
        Me.lbOg_fax.Name = "lbOg_fax"
        Me.lbOg_fax.NTSDbField = ""
        Me.lbOg_fax.Size = New System.Drawing.Size(21, 13)
        Me.lbOg_fax.TabIndex = 4
        Me.lbOg_fax.Text = "Fax"
        Me.lbOg_fax.Tooltip = ""
        Me.lbOg_fax.UseMnemonic = False
        '
        'edOg_fax
        '
        Me.edOg_fax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_fax.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_fax.EditValue = ""
        Me.edOg_fax.Location = New System.Drawing.Point(166, 56)
        Me.edOg_fax.Name = "edOg_fax"
        Me.edOg_fax.NTSDbField = ""
        Me.edOg_fax.NTSForzaVisZoom = False
        Me.edOg_fax.NTSOldValue = ""
        Me.edOg_fax.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_fax.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_fax.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_fax.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_fax.Properties.AutoHeight = False
        Me.edOg_fax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_fax.Properties.MaxLength = 65536
        Me.edOg_fax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_fax.Size = New System.Drawing.Size(206, 20)
        Me.edOg_fax.TabIndex = 5
        Me.edOg_fax.TextStr = ""
        '
        'lbOg_email
        '
        Me.lbOg_email.AutoSize = True
        Me.lbOg_email.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_email.Location = New System.Drawing.Point(6, 83)
        Me.lbOg_email.Name = "lbOg_email"
        Me.lbOg_email.NTSDbField = ""
        Me.lbOg_email.Size = New System.Drawing.Size(38, 13)
        Me.lbOg_email.TabIndex = 6
        Me.lbOg_email.Text = "E-mail"
        Me.lbOg_email.Tooltip = ""
        Me.lbOg_email.UseMnemonic = False
        '
        'edOg_email
        '
        Me.edOg_email.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_email.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_email.EditValue = ""
        Me.edOg_email.Location = New System.Drawing.Point(166, 80)
        Me.edOg_email.Name = "edOg_email"
        Me.edOg_email.NTSDbField = ""
        Me.edOg_email.NTSForzaVisZoom = False
        Me.edOg_email.NTSOldValue = ""
        Me.edOg_email.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_email.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_email.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_email.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_email.Properties.AutoHeight = False
        Me.edOg_email.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_email.Properties.MaxLength = 65536
        Me.edOg_email.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_email.Size = New System.Drawing.Size(206, 20)
        Me.edOg_email.TabIndex = 7
        Me.edOg_email.TextStr = ""
        '
        'lbOg_sesso
        '
        Me.lbOg_sesso.AutoSize = True
        Me.lbOg_sesso.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_sesso.Location = New System.Drawing.Point(6, 107)
        Me.lbOg_sesso.Name = "lbOg_sesso"
        Me.lbOg_sesso.NTSDbField = ""
        Me.lbOg_sesso.Size = New System.Drawing.Size(32, 13)
        Me.lbOg_sesso.TabIndex = 8
        Me.lbOg_sesso.Text = "Sesso"
        Me.lbOg_sesso.Tooltip = ""
        Me.lbOg_sesso.UseMnemonic = False
        '
        'cbOg_sesso
        '
        Me.cbOg_sesso.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbOg_sesso.DataSource = Nothing
        Me.cbOg_sesso.DisplayMember = ""
        Me.cbOg_sesso.Location = New System.Drawing.Point(166, 104)
        Me.cbOg_sesso.Name = "cbOg_sesso"
        Me.cbOg_sesso.NTSDbField = ""
        Me.cbOg_sesso.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbOg_sesso.Properties.Appearance.Options.UseBackColor = True
        Me.cbOg_sesso.Properties.AutoHeight = False
        Me.cbOg_sesso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbOg_sesso.Properties.DropDownRows = 30
        Me.cbOg_sesso.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbOg_sesso.SelectedValue = ""
        Me.cbOg_sesso.Size = New System.Drawing.Size(120, 20)
        Me.cbOg_sesso.TabIndex = 9
        Me.cbOg_sesso.ValueMember = ""
        '
        'lbOg_datnasc
        '
        Me.lbOg_datnasc.AutoSize = True
        Me.lbOg_datnasc.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_datnasc.Location = New System.Drawing.Point(6, 131)
        Me.lbOg_datnasc.Name = "lbOg_datnasc"
        Me.lbOg_datnasc.NTSDbField = ""
        Me.lbOg_datnasc.Size = New System.Drawing.Size(88, 13)
        Me.lbOg_datnasc.TabIndex = 10
        Me.lbOg_datnasc.Text = "Data di nascita"
        Me.lbOg_datnasc.Tooltip = ""
        Me.lbOg_datnasc.UseMnemonic = False
        '
        'edOg_datnasc
        '
        Me.edOg_datnasc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_datnasc.EditValue = ""
        Me.edOg_datnasc.Location = New System.Drawing.Point(166, 128)
        Me.edOg_datnasc.Name = "edOg_datnasc"
        Me.edOg_datnasc.NTSDbField = ""
        Me.edOg_datnasc.NTSForzaVisZoom = False
        Me.edOg_datnasc.NTSOldValue = ""
        Me.edOg_datnasc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_datnasc.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_datnasc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_datnasc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_datnasc.Properties.AutoHeight = False
        Me.edOg_datnasc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_datnasc.Properties.MaxLength = 65536
        Me.edOg_datnasc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_datnasc.Size = New System.Drawing.Size(90, 20)
        Me.edOg_datnasc.TabIndex = 11
        '
        'lbOg_dtiniz
        '
        Me.lbOg_dtiniz.AutoSize = True
        Me.lbOg_dtiniz.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_dtiniz.Location = New System.Drawing.Point(6, 155)
        Me.lbOg_dtiniz.Name = "lbOg_dtiniz"
        Me.lbOg_dtiniz.NTSDbField = ""
        Me.lbOg_dtiniz.Size = New System.Drawing.Size(66, 13)
        Me.lbOg_dtiniz.TabIndex = 12
        Me.lbOg_dtiniz.Text = "Data inizio"
        Me.lbOg_dtiniz.Tooltip = ""
        Me.lbOg_dtiniz.UseMnemonic = False
        '
        'edOg_dtiniz
        '
        Me.edOg_dtiniz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_dtiniz.EditValue = ""
        Me.edOg_dtiniz.Location = New System.Drawing.Point(166, 152)
        Me.edOg_dtiniz.Name = "edOg_dtiniz"
        Me.edOg_dtiniz.NTSDbField = ""
        Me.edOg_dtiniz.NTSForzaVisZoom = False
        Me.edOg_dtiniz.NTSOldValue = ""
        Me.edOg_dtiniz.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_dtiniz.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_dtiniz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_dtiniz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_dtiniz.Properties.AutoHeight = False
        Me.edOg_dtiniz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_dtiniz.Properties.MaxLength = 65536
        Me.edOg_dtiniz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_dtiniz.Size = New System.Drawing.Size(90, 20)
        Me.edOg_dtiniz.TabIndex = 13
        '
        'lbOg_dtfine
        '
        Me.lbOg_dtfine.AutoSize = True
        Me.lbOg_dtfine.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_dtfine.Location = New System.Drawing.Point(6, 179)
        Me.lbOg_dtfine.Name = "lbOg_dtfine"
        Me.lbOg_dtfine.NTSDbField = ""
        Me.lbOg_dtfine.Size = New System.Drawing.Size(54, 13)
        Me.lbOg_dtfine.TabIndex = 14
        Me.lbOg_dtfine.Text = "Data fine"
        Me.lbOg_dtfine.Tooltip = ""
        Me.lbOg_dtfine.UseMnemonic = False
        '
        'edOg_dtfine
        '
        Me.edOg_dtfine.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_dtfine.EditValue = ""
        Me.edOg_dtfine.Location = New System.Drawing.Point(166, 176)
        Me.edOg_dtfine.Name = "edOg_dtfine"
        Me.edOg_dtfine.NTSDbField = ""
        Me.edOg_dtfine.NTSForzaVisZoom = False
        Me.edOg_dtfine.NTSOldValue = ""
        Me.edOg_dtfine.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_dtfine.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_dtfine.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_dtfine.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_dtfine.Properties.AutoHeight = False
        Me.edOg_dtfine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edOg_dtfine.Properties.MaxLength = 65536
        Me.edOg_dtfine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_dtfine.Size = New System.Drawing.Size(90, 20)
        Me.edOg_dtfine.TabIndex = 15
        '
        'lbOg_usaem
        '
        Me.lbOg_usaem.AutoSize = True
        Me.lbOg_usaem.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_usaem.Location = New System.Drawing.Point(6, 203)
        Me.lbOg_usaem.Name = "lbOg_usaem"
        Me.lbOg_usaem.NTSDbField = ""
        Me.lbOg_usaem.Size = New System.Drawing.Size(150, 13)
        Me.lbOg_usaem.TabIndex = 16
        Me.lbOg_usaem.Text = "Modalità di corrispondenza"
        Me.lbOg_usaem.Tooltip = ""
        Me.lbOg_usaem.UseMnemonic = False
        '
        'cbOg_usaem
        '
        Me.cbOg_usaem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbOg_usaem.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbOg_usaem.DataSource = Nothing
        Me.cbOg_usaem.DisplayMember = ""
        Me.cbOg_usaem.Location = New System.Drawing.Point(166, 200)
        Me.cbOg_usaem.Name = "cbOg_usaem"
        Me.cbOg_usaem.NTSDbField = ""
        Me.cbOg_usaem.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbOg_usaem.Properties.Appearance.Options.UseBackColor = True
        Me.cbOg_usaem.Properties.AutoHeight = False
        Me.cbOg_usaem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbOg_usaem.Properties.DropDownRows = 30
        Me.cbOg_usaem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbOg_usaem.SelectedValue = ""
        Me.cbOg_usaem.Size = New System.Drawing.Size(206, 20)
        Me.cbOg_usaem.TabIndex = 17
        Me.cbOg_usaem.ValueMember = ""
        '
        'lbOg_mansioni
        '
        Me.lbOg_mansioni.AutoSize = True
        Me.lbOg_mansioni.BackColor = System.Drawing.Color.Transparent
        Me.lbOg_mansioni.Location = New System.Drawing.Point(6, 227)
        Me.lbOg_mansioni.Name = "lbOg_mansioni"
        Me.lbOg_mansioni.NTSDbField = ""
        Me.lbOg_mansioni.Size = New System.Drawing.Size(49, 13)
        Me.lbOg_mansioni.TabIndex = 18
        Me.lbOg_mansioni.Text = "Mansioni"
        Me.lbOg_mansioni.Tooltip = ""
        Me.lbOg_mansioni.UseMnemonic = False
        '
        'edOg_mansioni
        '
        Me.edOg_mansioni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edOg_mansioni.Cursor = System.Windows.Forms.Cursors.Default
        Me.edOg_mansioni.Location = New System.Drawing.Point(166, 224)
        Me.edOg_mansioni.Name = "edOg_mansioni"
        Me.edOg_mansioni.NTSDbField = ""
        Me.edOg_mansioni.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edOg_mansioni.Properties.Appearance.Options.UseBackColor = True
        Me.edOg_mansioni.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edOg_mansioni.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edOg_mansioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edOg_mansioni.Size = New System.Drawing.Size(206, 210)
        Me.edOg_mansioni.TabIndex = 19
        '
        'FRMCRORGA
        '
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.pnPanelRight)
        Me.Controls.Add(Me.pnPanelLeft)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FRMCRORGA"
        Me.Text = "CONTATTO"
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPanelLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPanelLeft.ResumeLayout(False)
        Me.pnPanelLeft.PerformLayout()
        CType(Me.edOg_progr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_conto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_coddest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_sede.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_divis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_rep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_codruaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_codcont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_titolo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_descont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_descont2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_indir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_cap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_citta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_prov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_stato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPanelRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPanelRight.ResumeLayout(False)
        Me.pnPanelRight.PerformLayout()
        CType(Me.edOg_telef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_cell.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_fax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_email.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbOg_sesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_datnasc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_dtiniz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_dtfine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbOg_usaem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edOg_mansioni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
