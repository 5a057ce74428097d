Partial Class FRMCRLEAD_T
    Inherits SytaVan.FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione maschere.
    'Non modificarla nell'editor del codice.
    Public Overridable Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMCRLEAD_T))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager
        Me.tlbMain = New SytaVan.NTSBar
        Me.tlbNuovo = New SytaVan.NTSBarButtonItem
        Me.tlbSalva = New SytaVan.NTSBarButtonItem
        Me.tlbApri = New SytaVan.NTSBarButtonItem
        Me.tlbApriFittizio = New SytaVan.NTSBarMenuItem
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem
        Me.tlbCancella = New SytaVan.NTSBarButtonItem
        Me.tlbZoom = New SytaVan.NTSBarButtonItem
        Me.tlbStrumenti = New SytaVan.NTSBarSubItem
        Me.tlbInternet = New SytaVan.NTSBarSubItem
        Me.tlbInternetWeb = New SytaVan.NTSBarMenuItem
        Me.tlbEmail = New SytaVan.NTSBarButtonItem
        Me.tlbEmailScambiate = New SytaVan.NTSBarButtonItem
        Me.tlbGoogleMaps = New SytaVan.NTSBarMenuItem
        Me.tlbSkype = New SytaVan.NTSBarButtonItem
        Me.tlbEstensioni = New SytaVan.NTSBarButtonItem
        Me.tlbOle = New SytaVan.NTSBarButtonItem
        Me.tlbDatiAssistenza = New SytaVan.NTSBarButtonItem
        Me.tlbImpostaStampante = New SytaVan.NTSBarMenuItem
        Me.tlbStampa = New SytaVan.NTSBarButtonItem
        Me.tlbStampaVideo = New SytaVan.NTSBarButtonItem
        Me.tlbGuida = New SytaVan.NTSBarButtonItem
        Me.tlbEsci = New SytaVan.NTSBarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.tsLead = New SytaVan.NTSTabControl
        Me.TabPage2 = New SytaVan.NTSTabPage
        Me.fmPage2Right = New SytaVan.NTSPanel
        Me.cmdConto = New SytaVan.NTSButton
        Me.fmPage2Left = New SytaVan.NTSPanel
        Me.edLe_capogruppo = New SytaVan.NTSTextBoxNum
        Me.lbXx_capogruppo = New SytaVan.NTSLabel
        Me.lbCapoGruppo = New SytaVan.NTSLabel
        Me.edLe_codcamp = New SytaVan.NTSTextBoxNum
        Me.lbXx_codcamp = New SytaVan.NTSLabel
        Me.lbCampagna = New SytaVan.NTSLabel
        Me.lbXx_codstco = New SytaVan.NTSLabel
        Me.edLe_codstco = New SytaVan.NTSTextBoxNum
        Me.lbStatusCommerciale = New SytaVan.NTSLabel
        Me.edPortoConto = New SytaVan.NTSTextBoxStr
        Me.lbXxPortoConto = New SytaVan.NTSLabel
        Me.lbPortoConto = New SytaVan.NTSLabel
        Me.edPagaConto = New SytaVan.NTSTextBoxNum
        Me.lbXxPagaConto = New SytaVan.NTSLabel
        Me.lbPagaConto = New SytaVan.NTSLabel
        Me.edLe_clascon = New SytaVan.NTSTextBoxNum
        Me.lbXx_clascon = New SytaVan.NTSLabel
        Me.lbLe_status = New SytaVan.NTSLabel
        Me.lbXx_listino = New SytaVan.NTSLabel
        Me.lbLe_clascon = New SytaVan.NTSLabel
        Me.edLe_banc2 = New SytaVan.NTSTextBoxStr
        Me.lbXx_conto = New SytaVan.NTSLabel
        Me.edLe_banc1 = New SytaVan.NTSTextBoxStr
        Me.cbLe_status = New SytaVan.NTSComboBox
        Me.lbXx_codling = New SytaVan.NTSLabel
        Me.lbXx_agente = New SytaVan.NTSLabel
        Me.lbXx_codperv = New SytaVan.NTSLabel
        Me.lbXx_agente2 = New SytaVan.NTSLabel
        Me.lbXx_codpartn = New SytaVan.NTSLabel
        Me.lbXx_codcana = New SytaVan.NTSLabel
        Me.lbXx_codcptr = New SytaVan.NTSLabel
        Me.lbXx_categ = New SytaVan.NTSLabel
        Me.lbLe_listino = New SytaVan.NTSLabel
        Me.lbXx_coddest = New SytaVan.NTSLabel
        Me.edLe_conto = New SytaVan.NTSTextBoxNum
        Me.lbLe_cab = New SytaVan.NTSLabel
        Me.lbLe_conto = New SytaVan.NTSLabel
        Me.lbXx_zona = New SytaVan.NTSLabel
        Me.lbLe_abi = New SytaVan.NTSLabel
        Me.lbLe_categ = New SytaVan.NTSLabel
        Me.edLe_coddest = New SytaVan.NTSTextBoxNum
        Me.lbLe_note = New SytaVan.NTSLabel
        Me.edLe_zona = New SytaVan.NTSTextBoxNum
        Me.lbLe_agente = New SytaVan.NTSLabel
        Me.edLe_listino = New SytaVan.NTSTextBoxNum
        Me.lbLe_codling = New SytaVan.NTSLabel
        Me.lbLe_zona = New SytaVan.NTSLabel
        Me.lbLe_agente2 = New SytaVan.NTSLabel
        Me.lbLe_coddest = New SytaVan.NTSLabel
        Me.lbLe_codperv = New SytaVan.NTSLabel
        Me.edLe_categ = New SytaVan.NTSTextBoxNum
        Me.lbLe_codcana = New SytaVan.NTSLabel
        Me.edLe_agente = New SytaVan.NTSTextBoxNum
        Me.lbLe_codpartn = New SytaVan.NTSLabel
        Me.edLe_agente2 = New SytaVan.NTSTextBoxNum
        Me.lbLe_codcptr = New SytaVan.NTSLabel
        Me.edLe_codcana = New SytaVan.NTSTextBoxNum
        Me.edLe_codcptr = New SytaVan.NTSTextBoxNum
        Me.edLe_codpartn = New SytaVan.NTSTextBoxNum
        Me.edLe_codperv = New SytaVan.NTSTextBoxNum
        Me.edLe_cab = New SytaVan.NTSTextBoxNum
        Me.edLe_codling = New SytaVan.NTSTextBoxNum
        Me.edLe_note = New SytaVan.NTSTextBoxStr
        Me.edLe_abi = New SytaVan.NTSTextBoxNum
        Me.TabPage1 = New SytaVan.NTSTabPage
        Me.pnPage1 = New SytaVan.NTSPanel
        Me.fmPage1Top = New SytaVan.NTSPanel
        Me.edLe_inlavoraz = New SytaVan.NTSTextBoxStr
        Me.lbLe_inlavoraz = New SytaVan.NTSLabel
        Me.fmPosition = New SytaVan.NTSGroupBox
        Me.lbLe_latitud = New SytaVan.NTSLabel
        Me.edLe_latitud = New SytaVan.NTSTextBoxStr
        Me.lbLe_longitud = New SytaVan.NTSLabel
        Me.edLe_longitud = New SytaVan.NTSTextBoxStr
        Me.fmSitoWeb = New SytaVan.NTSGroupBox
        Me.edLe_webpwd = New SytaVan.NTSTextBoxStr
        Me.edLe_webuid = New SytaVan.NTSTextBoxStr
        Me.edLe_website = New SytaVan.NTSTextBoxStr
        Me.lbLe_webpwd = New SytaVan.NTSLabel
        Me.lbLe_webuid = New SytaVan.NTSLabel
        Me.lbLe_website = New SytaVan.NTSLabel
        Me.lbLe_acclead = New SytaVan.NTSLabel
        Me.ckLe_nonint = New SytaVan.NTSCheckBox
        Me.edLe_acclead = New SytaVan.NTSTextBoxStr
        Me.cmdAcclead = New SytaVan.NTSButton
        Me.ckLe_contattato = New SytaVan.NTSCheckBox
        Me.fmPage1TopLeft = New SytaVan.NTSPanel
        Me.lbLe_fax = New SytaVan.NTSLabel
        Me.lbLe_codlead = New SytaVan.NTSLabel
        Me.lbLe_descr1 = New SytaVan.NTSLabel
        Me.edLe_prov = New SytaVan.NTSTextBoxStr
        Me.edLe_codlead = New SytaVan.NTSTextBoxNum
        Me.edLe_pariva = New SytaVan.NTSTextBoxStr
        Me.lbLe_privacy = New SytaVan.NTSLabel
        Me.edLe_descr1 = New SytaVan.NTSTextBoxStr
        Me.lbLe_contatt = New SytaVan.NTSLabel
        Me.lbLe_stato = New SytaVan.NTSLabel
        Me.lbLe_usaem = New SytaVan.NTSLabel
        Me.lbLe_pariva = New SytaVan.NTSLabel
        Me.lbLe_email = New SytaVan.NTSLabel
        Me.lbLe_cell = New SytaVan.NTSLabel
        Me.lbLe_telef = New SytaVan.NTSLabel
        Me.cbLe_privacy = New SytaVan.NTSComboBox
        Me.lbLe_titolo = New SytaVan.NTSLabel
        Me.edLe_contatt = New SytaVan.NTSTextBoxStr
        Me.lbLe_siglaric = New SytaVan.NTSLabel
        Me.edLe_titolo = New SytaVan.NTSTextBoxStr
        Me.edLe_descr2 = New SytaVan.NTSTextBoxStr
        Me.edLe_telef = New SytaVan.NTSTextBoxStr
        Me.edLe_email = New SytaVan.NTSTextBoxStr
        Me.cbLe_usaem = New SytaVan.NTSComboBox
        Me.edLe_faxtlx = New SytaVan.NTSTextBoxStr
        Me.edLe_siglaric = New SytaVan.NTSTextBoxStr
        Me.lbLe_codfis = New SytaVan.NTSLabel
        Me.edLe_indir = New SytaVan.NTSTextBoxStr
        Me.edLe_cell = New SytaVan.NTSTextBoxStr
        Me.edLe_codfis = New SytaVan.NTSTextBoxStr
        Me.edLe_citta = New SytaVan.NTSTextBoxStr
        Me.edLe_cap = New SytaVan.NTSTextBoxStr
        Me.lbLe_indir = New SytaVan.NTSLabel
        Me.lbLe_cap = New SytaVan.NTSLabel
        Me.lbXx_stato = New SytaVan.NTSLabel
        Me.edLe_stato = New SytaVan.NTSTextBoxStr
        Me.TabPage3 = New SytaVan.NTSTabPage
        Me.pnPage2 = New SytaVan.NTSPanel
        Me.edLe_note2 = New SytaVan.NTSMemoBox
        Me.tsPage4 = New SytaVan.NTSTabPage
        Me.pnContatti = New SytaVan.NTSPanel
        Me.pnContattiGrid = New SytaVan.NTSPanel
        Me.grOrga = New SytaVan.NTSGrid
        Me.grvOrga = New SytaVan.NTSGridView
        Me.og_progr = New SytaVan.NTSGridColumn
        Me.og_titolo = New SytaVan.NTSGridColumn
        Me.og_descont = New SytaVan.NTSGridColumn
        Me.og_descont2 = New SytaVan.NTSGridColumn
        Me.og_telef = New SytaVan.NTSGridColumn
        Me.og_cell = New SytaVan.NTSGridColumn
        Me.og_fax = New SytaVan.NTSGridColumn
        Me.og_email = New SytaVan.NTSGridColumn
        Me.og_codruaz = New SytaVan.NTSGridColumn
        Me.xx_codruaz = New SytaVan.NTSGridColumn
        Me.og_mansioni = New SytaVan.NTSGridColumn
        Me.og_sede = New SytaVan.NTSGridColumn
        Me.og_divis = New SytaVan.NTSGridColumn
        Me.og_rep = New SytaVan.NTSGridColumn
        Me.og_coddest = New SytaVan.NTSGridColumn
        Me.xx_coddest = New SytaVan.NTSGridColumn
        Me.og_indir = New SytaVan.NTSGridColumn
        Me.og_cap = New SytaVan.NTSGridColumn
        Me.og_citta = New SytaVan.NTSGridColumn
        Me.og_prov = New SytaVan.NTSGridColumn
        Me.og_stato = New SytaVan.NTSGridColumn
        Me.xx_stato = New SytaVan.NTSGridColumn
        Me.og_datnasc = New SytaVan.NTSGridColumn
        Me.og_sesso = New SytaVan.NTSGridColumn
        Me.og_dtiniz = New SytaVan.NTSGridColumn
        Me.og_dtfine = New SytaVan.NTSGridColumn
        Me.og_codcont = New SytaVan.NTSGridColumn
        Me.og_usaem = New SytaVan.NTSGridColumn
        Me.pnContattiTop = New SytaVan.NTSPanel
        Me.cmdContRuoli = New SytaVan.NTSButton
        Me.cmdContApri = New SytaVan.NTSButton
        Me.cmdContNuovo = New SytaVan.NTSButton
        Me.tabPage4 = New SytaVan.NTSTabPage
        Me.pnNoteLead = New SytaVan.NTSPanel
        Me.edLe_notelead = New SytaVan.NTSMemoBox
        Me.ceColl = New SytaVan.NTSXXCOLB
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsLead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsLead.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.fmPage2Right, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPage2Right.SuspendLayout()
        CType(Me.fmPage2Left, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPage2Left.SuspendLayout()
        CType(Me.edLe_capogruppo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codcamp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codstco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPortoConto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPagaConto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_clascon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_banc2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_banc1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLe_status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_conto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_coddest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_zona.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_listino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_categ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_agente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_agente2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codcana.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codcptr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codpartn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codperv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_cab.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codling.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_note.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_abi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.pnPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPage1.SuspendLayout()
        CType(Me.fmPage1Top, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPage1Top.SuspendLayout()
        CType(Me.edLe_inlavoraz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPosition.SuspendLayout()
        CType(Me.edLe_latitud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_longitud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmSitoWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmSitoWeb.SuspendLayout()
        CType(Me.edLe_webpwd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_webuid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_website.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLe_nonint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_acclead.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLe_contattato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPage1TopLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPage1TopLeft.SuspendLayout()
        CType(Me.edLe_prov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codlead.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_pariva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_descr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLe_privacy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_contatt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_titolo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_descr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_telef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_email.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLe_usaem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_faxtlx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_siglaric.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_indir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_cell.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codfis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_citta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_cap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_stato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.pnPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPage2.SuspendLayout()
        CType(Me.edLe_note2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsPage4.SuspendLayout()
        CType(Me.pnContatti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnContatti.SuspendLayout()
        CType(Me.pnContattiGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnContattiGrid.SuspendLayout()
        CType(Me.grOrga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvOrga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnContattiTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnContattiTop.SuspendLayout()
        Me.tabPage4.SuspendLayout()
        CType(Me.pnNoteLead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnNoteLead.SuspendLayout()
        CType(Me.edLe_notelead.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'frmAuto
        '
        Me.frmAuto.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.frmAuto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmAuto.Appearance.Options.UseBackColor = True
        Me.frmAuto.Appearance.Options.UseImage = True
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
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbSalva, Me.tlbRipristina, Me.tlbCancella, Me.tlbZoom, Me.tlbEstensioni, Me.tlbOle, Me.tlbDatiAssistenza, Me.tlbInternet, Me.tlbInternetWeb, Me.tlbStampa, Me.tlbStampaVideo, Me.tlbStrumenti, Me.tlbImpostaStampante, Me.tlbGuida, Me.tlbEsci, Me.tlbApri, Me.tlbGoogleMaps, Me.tlbEmail, Me.tlbEmailScambiate, Me.tlbSkype, Me.tlbApriFittizio})
        Me.NtsBarManager1.MaxItemId = 30
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbApri), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbApriFittizio), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStrumenti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbNuovo
        '
        Me.tlbNuovo.Caption = "Nuovo"
        Me.tlbNuovo.Glyph = CType(resources.GetObject("tlbNuovo.Glyph"), System.Drawing.Image)
        Me.tlbNuovo.Id = 0
        Me.tlbNuovo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.tlbNuovo.Name = "tlbNuovo"
        Me.tlbNuovo.Visible = True
        '
        'tlbSalva
        '
        Me.tlbSalva.Caption = "Salva"
        Me.tlbSalva.Glyph = CType(resources.GetObject("tlbSalva.Glyph"), System.Drawing.Image)
        Me.tlbSalva.Id = 1
        Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.tlbSalva.Name = "tlbSalva"
        Me.tlbSalva.Visible = True
        '
        'tlbApri
        '
        Me.tlbApri.Caption = "Apri"
        Me.tlbApri.Glyph = CType(resources.GetObject("tlbApri.Glyph"), System.Drawing.Image)
        Me.tlbApri.Id = 23
        Me.tlbApri.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.tlbApri.Name = "tlbApri"
        Me.tlbApri.Visible = True
        '
        'tlbApriFittizio
        '
        Me.tlbApriFittizio.Caption = "Apri Lead Fittizio"
        Me.tlbApriFittizio.Id = 29
        Me.tlbApriFittizio.Name = "tlbApriFittizio"
        Me.tlbApriFittizio.Visible = True
        '
        'tlbRipristina
        '
        Me.tlbRipristina.Caption = "Ripristina"
        Me.tlbRipristina.Glyph = CType(resources.GetObject("tlbRipristina.Glyph"), System.Drawing.Image)
        Me.tlbRipristina.Id = 2
        Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.tlbRipristina.Name = "tlbRipristina"
        Me.tlbRipristina.Visible = True
        '
        'tlbCancella
        '
        Me.tlbCancella.Caption = "Cancella"
        Me.tlbCancella.Glyph = CType(resources.GetObject("tlbCancella.Glyph"), System.Drawing.Image)
        Me.tlbCancella.Id = 3
        Me.tlbCancella.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.tlbCancella.Name = "tlbCancella"
        Me.tlbCancella.Visible = True
        '
        'tlbZoom
        '
        Me.tlbZoom.Caption = "Zoom"
        Me.tlbZoom.Glyph = CType(resources.GetObject("tlbZoom.Glyph"), System.Drawing.Image)
        Me.tlbZoom.Id = 4
        Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.tlbZoom.Name = "tlbZoom"
        Me.tlbZoom.Visible = True
        '
        'tlbStrumenti
        '
        Me.tlbStrumenti.Caption = "Strumenti"
        Me.tlbStrumenti.Glyph = CType(resources.GetObject("tlbStrumenti.Glyph"), System.Drawing.Image)
        Me.tlbStrumenti.Id = 19
        Me.tlbStrumenti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbInternet), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEstensioni), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbOle), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbDatiAssistenza), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbImpostaStampante, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampa), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaVideo)})
        Me.tlbStrumenti.Name = "tlbStrumenti"
        Me.tlbStrumenti.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.tlbStrumenti.Visible = True
        '
        'tlbInternet
        '
        Me.tlbInternet.Caption = "Internet"
        Me.tlbInternet.Id = 15
        Me.tlbInternet.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbInternetWeb), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEmailScambiate), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGoogleMaps), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSkype)})
        Me.tlbInternet.Name = "tlbInternet"
        Me.tlbInternet.Visible = True
        '
        'tlbInternetWeb
        '
        Me.tlbInternetWeb.Caption = "Vistita sito Web"
        Me.tlbInternetWeb.Id = 16
        Me.tlbInternetWeb.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W)
        Me.tlbInternetWeb.Name = "tlbInternetWeb"
        Me.tlbInternetWeb.NTSIsCheckBox = False
        Me.tlbInternetWeb.Visible = True
        '
        'tlbEmail
        '
        Me.tlbEmail.Caption = "Spedisci e-mail"
        Me.tlbEmail.Id = 25
        Me.tlbEmail.Name = "tlbEmail"
        Me.tlbEmail.Visible = True
        '
        'tlbEmailScambiate
        '
        Me.tlbEmailScambiate.Caption = "Visualizza e-mail scambiate"
        Me.tlbEmailScambiate.Id = 26
        Me.tlbEmailScambiate.Name = "tlbEmailScambiate"
        Me.tlbEmailScambiate.Visible = True
        '
        'tlbGoogleMaps
        '
        Me.tlbGoogleMaps.Caption = "Localizza posizione"
        Me.tlbGoogleMaps.Id = 24
        Me.tlbGoogleMaps.Name = "tlbGoogleMaps"
        Me.tlbGoogleMaps.NTSIsCheckBox = False
        Me.tlbGoogleMaps.Visible = True
        '
        'tlbSkype
        '
        Me.tlbSkype.Caption = "Chiama con Skype"
        Me.tlbSkype.Id = 28
        Me.tlbSkype.Name = "tlbSkype"
        Me.tlbSkype.Visible = True
        '
        'tlbEstensioni
        '
        Me.tlbEstensioni.Caption = "Estensioni"
        Me.tlbEstensioni.Glyph = CType(resources.GetObject("tlbEstensioni.Glyph"), System.Drawing.Image)
        Me.tlbEstensioni.Id = 9
        Me.tlbEstensioni.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E)
        Me.tlbEstensioni.Name = "tlbEstensioni"
        Me.tlbEstensioni.Visible = True
        '
        'tlbOle
        '
        Me.tlbOle.Caption = "Ole"
        Me.tlbOle.Glyph = CType(resources.GetObject("tlbOle.Glyph"), System.Drawing.Image)
        Me.tlbOle.Id = 10
        Me.tlbOle.Name = "tlbOle"
        Me.tlbOle.Visible = True
        '
        'tlbDatiAssistenza
        '
        Me.tlbDatiAssistenza.Caption = "Visualizza Dati Assistenza..."
        Me.tlbDatiAssistenza.Glyph = CType(resources.GetObject("tlbDatiAssistenza.Glyph"), System.Drawing.Image)
        Me.tlbDatiAssistenza.Id = 11
        Me.tlbDatiAssistenza.Name = "tlbDatiAssistenza"
        Me.tlbDatiAssistenza.Visible = True
        '
        'tlbImpostaStampante
        '
        Me.tlbImpostaStampante.Caption = "Imposta Stampante"
        Me.tlbImpostaStampante.Id = 20
        Me.tlbImpostaStampante.Name = "tlbImpostaStampante"
        Me.tlbImpostaStampante.NTSIsCheckBox = False
        Me.tlbImpostaStampante.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.tlbImpostaStampante.Visible = True
        '
        'tlbStampa
        '
        Me.tlbStampa.Caption = "Stampa"
        Me.tlbStampa.Glyph = CType(resources.GetObject("tlbStampa.Glyph"), System.Drawing.Image)
        Me.tlbStampa.Id = 17
        Me.tlbStampa.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.tlbStampa.Name = "tlbStampa"
        Me.tlbStampa.Visible = True
        '
        'tlbStampaVideo
        '
        Me.tlbStampaVideo.Caption = "Stampa a Video"
        Me.tlbStampaVideo.Glyph = CType(resources.GetObject("tlbStampaVideo.Glyph"), System.Drawing.Image)
        Me.tlbStampaVideo.Id = 18
        Me.tlbStampaVideo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.tlbStampaVideo.Name = "tlbStampaVideo"
        Me.tlbStampaVideo.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
        Me.tlbGuida.Id = 21
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
        Me.tlbEsci.Id = 22
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'tsLead
        '
        Me.tsLead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsLead.Location = New System.Drawing.Point(0, 30)
        Me.tsLead.Name = "tsLead"
        Me.tsLead.SelectedTabPage = Me.TabPage1
        Me.tsLead.Size = New System.Drawing.Size(780, 523)
        Me.tsLead.TabIndex = 48
        Me.tsLead.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.tsPage4, Me.tabPage4})
        '
        'TabPage2
        '
        Me.TabPage2.AllowDrop = True
        Me.TabPage2.Controls.Add(Me.fmPage2Right)
        Me.TabPage2.Controls.Add(Me.fmPage2Left)
        Me.TabPage2.Enable = True
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(771, 493)
        Me.TabPage2.Text = "&2 - Altri dati Lead"
        '
        'fmPage2Right
        '
        Me.fmPage2Right.AllowDrop = True
        Me.fmPage2Right.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPage2Right.Appearance.Options.UseBackColor = True
        Me.fmPage2Right.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fmPage2Right.Controls.Add(Me.cmdConto)
        Me.fmPage2Right.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPage2Right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fmPage2Right.Location = New System.Drawing.Point(591, 0)
        Me.fmPage2Right.Name = "fmPage2Right"
        Me.fmPage2Right.NTSActiveTrasparency = True
        Me.fmPage2Right.Size = New System.Drawing.Size(180, 493)
        Me.fmPage2Right.TabIndex = 108
        Me.fmPage2Right.Text = "NtsPanel1"
        '
        'cmdConto
        '
        Me.cmdConto.ImageText = ""
        Me.cmdConto.Location = New System.Drawing.Point(6, 30)
        Me.cmdConto.Name = "cmdConto"
        Me.cmdConto.NTSContextMenu = Nothing
        Me.cmdConto.Size = New System.Drawing.Size(75, 27)
        Me.cmdConto.TabIndex = 637
        Me.cmdConto.Text = "Conto"
        Me.cmdConto.Visible = False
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
        Me.fmPage2Left.Controls.Add(Me.lbLe_status)
        Me.fmPage2Left.Controls.Add(Me.lbXx_listino)
        Me.fmPage2Left.Controls.Add(Me.lbLe_clascon)
        Me.fmPage2Left.Controls.Add(Me.edLe_banc2)
        Me.fmPage2Left.Controls.Add(Me.lbXx_conto)
        Me.fmPage2Left.Controls.Add(Me.edLe_banc1)
        Me.fmPage2Left.Controls.Add(Me.cbLe_status)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codling)
        Me.fmPage2Left.Controls.Add(Me.lbXx_agente)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codperv)
        Me.fmPage2Left.Controls.Add(Me.lbXx_agente2)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codpartn)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codcana)
        Me.fmPage2Left.Controls.Add(Me.lbXx_codcptr)
        Me.fmPage2Left.Controls.Add(Me.lbXx_categ)
        Me.fmPage2Left.Controls.Add(Me.lbLe_listino)
        Me.fmPage2Left.Controls.Add(Me.lbXx_coddest)
        Me.fmPage2Left.Controls.Add(Me.edLe_conto)
        Me.fmPage2Left.Controls.Add(Me.lbLe_cab)
        Me.fmPage2Left.Controls.Add(Me.lbLe_conto)
        Me.fmPage2Left.Controls.Add(Me.lbXx_zona)
        Me.fmPage2Left.Controls.Add(Me.lbLe_abi)
        Me.fmPage2Left.Controls.Add(Me.lbLe_categ)
        Me.fmPage2Left.Controls.Add(Me.edLe_coddest)
        Me.fmPage2Left.Controls.Add(Me.lbLe_note)
        Me.fmPage2Left.Controls.Add(Me.edLe_zona)
        Me.fmPage2Left.Controls.Add(Me.lbLe_agente)
        Me.fmPage2Left.Controls.Add(Me.edLe_listino)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codling)
        Me.fmPage2Left.Controls.Add(Me.lbLe_zona)
        Me.fmPage2Left.Controls.Add(Me.lbLe_agente2)
        Me.fmPage2Left.Controls.Add(Me.lbLe_coddest)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codperv)
        Me.fmPage2Left.Controls.Add(Me.edLe_categ)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codcana)
        Me.fmPage2Left.Controls.Add(Me.edLe_agente)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codpartn)
        Me.fmPage2Left.Controls.Add(Me.edLe_agente2)
        Me.fmPage2Left.Controls.Add(Me.lbLe_codcptr)
        Me.fmPage2Left.Controls.Add(Me.edLe_codcana)
        Me.fmPage2Left.Controls.Add(Me.edLe_codcptr)
        Me.fmPage2Left.Controls.Add(Me.edLe_codpartn)
        Me.fmPage2Left.Controls.Add(Me.edLe_codperv)
        Me.fmPage2Left.Controls.Add(Me.edLe_cab)
        Me.fmPage2Left.Controls.Add(Me.edLe_codling)
        Me.fmPage2Left.Controls.Add(Me.edLe_note)
        Me.fmPage2Left.Controls.Add(Me.edLe_abi)
        Me.fmPage2Left.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPage2Left.Dock = System.Windows.Forms.DockStyle.Left
        Me.fmPage2Left.Location = New System.Drawing.Point(0, 0)
        Me.fmPage2Left.Name = "fmPage2Left"
        Me.fmPage2Left.NTSActiveTrasparency = True
        Me.fmPage2Left.Size = New System.Drawing.Size(591, 493)
        Me.fmPage2Left.TabIndex = 107
        Me.fmPage2Left.Text = "NtsPanel1"
        '
        'edLe_capogruppo
        '
        Me.edLe_capogruppo.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_capogruppo.EditValue = "0"
        Me.edLe_capogruppo.Location = New System.Drawing.Point(129, 466)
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
        Me.edLe_capogruppo.TabIndex = 193
        Me.edLe_capogruppo.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_capogruppo.TextInt = 0
        '
        'lbXx_capogruppo
        '
        Me.lbXx_capogruppo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_capogruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_capogruppo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_capogruppo.Location = New System.Drawing.Point(222, 466)
        Me.lbXx_capogruppo.Name = "lbXx_capogruppo"
        Me.lbXx_capogruppo.NTSDbField = ""
        Me.lbXx_capogruppo.Size = New System.Drawing.Size(363, 20)
        Me.lbXx_capogruppo.TabIndex = 192
        Me.lbXx_capogruppo.Tooltip = ""
        Me.lbXx_capogruppo.UseMnemonic = False
        '
        'lbCapoGruppo
        '
        Me.lbCapoGruppo.AutoSize = True
        Me.lbCapoGruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbCapoGruppo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbCapoGruppo.Location = New System.Drawing.Point(10, 469)
        Me.lbCapoGruppo.Name = "lbCapoGruppo"
        Me.lbCapoGruppo.NTSDbField = ""
        Me.lbCapoGruppo.Size = New System.Drawing.Size(90, 13)
        Me.lbCapoGruppo.TabIndex = 194
        Me.lbCapoGruppo.Text = "Lead capogruppo"
        Me.lbCapoGruppo.Tooltip = ""
        Me.lbCapoGruppo.UseMnemonic = False
        '
        'edLe_codcamp
        '
        Me.edLe_codcamp.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codcamp.EditValue = "0"
        Me.edLe_codcamp.Location = New System.Drawing.Point(129, 259)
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
        Me.edLe_codcamp.TabIndex = 190
        Me.edLe_codcamp.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_codcamp.TextInt = 0
        '
        'lbXx_codcamp
        '
        Me.lbXx_codcamp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_codcamp.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codcamp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codcamp.Location = New System.Drawing.Point(187, 259)
        Me.lbXx_codcamp.Name = "lbXx_codcamp"
        Me.lbXx_codcamp.NTSDbField = ""
        Me.lbXx_codcamp.Size = New System.Drawing.Size(398, 20)
        Me.lbXx_codcamp.TabIndex = 189
        Me.lbXx_codcamp.Tooltip = ""
        Me.lbXx_codcamp.UseMnemonic = False
        '
        'lbCampagna
        '
        Me.lbCampagna.AutoSize = True
        Me.lbCampagna.BackColor = System.Drawing.Color.Transparent
        Me.lbCampagna.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbCampagna.Location = New System.Drawing.Point(9, 262)
        Me.lbCampagna.Name = "lbCampagna"
        Me.lbCampagna.NTSDbField = ""
        Me.lbCampagna.Size = New System.Drawing.Size(58, 13)
        Me.lbCampagna.TabIndex = 191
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
        Me.lbXx_codstco.Location = New System.Drawing.Point(382, 7)
        Me.lbXx_codstco.Name = "lbXx_codstco"
        Me.lbXx_codstco.NTSDbField = ""
        Me.lbXx_codstco.Size = New System.Drawing.Size(203, 20)
        Me.lbXx_codstco.TabIndex = 188
        Me.lbXx_codstco.Tooltip = ""
        Me.lbXx_codstco.UseMnemonic = False
        '
        'edLe_codstco
        '
        Me.edLe_codstco.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_codstco.EditValue = "0"
        Me.edLe_codstco.Location = New System.Drawing.Point(326, 7)
        Me.edLe_codstco.Name = "edLe_codstco"
        Me.edLe_codstco.NTSDbField = ""
        Me.edLe_codstco.NTSFormat = "0"
        Me.edLe_codstco.NTSForzaVisZoom = False
        Me.edLe_codstco.NTSOldValue = ""
        Me.edLe_codstco.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edLe_codstco.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_codstco.Properties.Appearance.Options.UseTextOptions = True
        Me.edLe_codstco.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
