#Region " Imports "

Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Resources
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports System.Math

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab

Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP

Imports SytaVan.FRMCRLEAD__BaseControls
Imports SytaVan.XMLConst

#End Region
Partial Public Class FRMCRLEAD
    Inherits FRM__CHIL
#Region " Codice generato dalla Progettazione Windows Form "
    Public Overridable Sub InitializeComponent()

        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMCRLEAD))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager()
        Me.tlbMain = New SytaVan.NTSBar()
        Me.tlbNuovo = New SytaVan.NTSBarButtonItem()
        Me.tlbSalva = New SytaVan.NTSBarButtonItem()
        Me.tlbApri = New SytaVan.NTSBarButtonItem()
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem()
        Me.tlbCancella = New SytaVan.NTSBarButtonItem()
        Me.tlbZoom = New SytaVan.NTSBarButtonItem()
        Me.tlbEstensioni = New SytaVan.NTSBarButtonItem()
        Me.tlbOle = New SytaVan.NTSBarButtonItem()
        Me.tlbDatiAssistenza = New SytaVan.NTSBarButtonItem()
        Me.tlbContatti = New SytaVan.NTSBarSubItem()
        Me.tlbNuovoContatto = New SytaVan.NTSBarMenuItem()
        Me.tlbApriContatto = New SytaVan.NTSBarMenuItem()
        Me.tlbRuoliMultipli = New SytaVan.NTSBarButtonItem()
        Me.tlbInternet = New SytaVan.NTSBarSubItem()
        Me.tlbInternetWeb = New SytaVan.NTSBarMenuItem()
        Me.tlbEmail = New SytaVan.NTSBarButtonItem()
        Me.tlbEmailScambiate = New SytaVan.NTSBarButtonItem()
        Me.tlbGoogleMaps = New SytaVan.NTSBarMenuItem()
        Me.tlbSkype = New SytaVan.NTSBarButtonItem()
        Me.tlbStrumenti = New SytaVan.NTSBarSubItem()
        Me.tlbImpostaStampante = New SytaVan.NTSBarMenuItem()
        Me.tlbApriFittizio = New SytaVan.NTSBarMenuItem()
        Me.tlbStampa = New SytaVan.NTSBarButtonItem()
        Me.tlbStampaVideo = New SytaVan.NTSBarButtonItem()
        Me.tlbGuida = New SytaVan.NTSBarButtonItem()
        Me.tlbEsci = New SytaVan.NTSBarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.tsLead = New SytaVan.NTSTabControl()
        Me.TabPage1 = New SytaVan.NTSTabPage()
        Me.pnPage1 = New SytaVan.NTSPanel()
        Me.fmContatti = New SytaVan.NTSGroupBox()
        Me.grOrga = New SytaVan.NTSGrid()
        Me.grvOrga = New SytaVan.NTSGridView()
        Me.og_progr = New SytaVan.NTSGridColumn()
        Me.og_titolo = New SytaVan.NTSGridColumn()
        Me.og_descont = New SytaVan.NTSGridColumn()
        Me.og_descont2 = New SytaVan.NTSGridColumn()
        Me.og_telef = New SytaVan.NTSGridColumn()
        Me.og_cell = New SytaVan.NTSGridColumn()
        Me.og_fax = New SytaVan.NTSGridColumn()
        Me.og_email = New SytaVan.NTSGridColumn()
        Me.og_codruaz = New SytaVan.NTSGridColumn()
        Me.xx_codruaz = New SytaVan.NTSGridColumn()
        Me.og_mansioni = New SytaVan.NTSGridColumn()
        Me.og_sede = New SytaVan.NTSGridColumn()
        Me.og_divis = New SytaVan.NTSGridColumn()
        Me.og_rep = New SytaVan.NTSGridColumn()
        Me.og_coddest = New SytaVan.NTSGridColumn()
        Me.xx_coddest = New SytaVan.NTSGridColumn()
        Me.og_indir = New SytaVan.NTSGridColumn()
        Me.og_cap = New SytaVan.NTSGridColumn()
        Me.og_citta = New SytaVan.NTSGridColumn()
        Me.og_prov = New SytaVan.NTSGridColumn()
        Me.og_stato = New SytaVan.NTSGridColumn()
        Me.xx_stato = New SytaVan.NTSGridColumn()
        Me.og_datnasc = New SytaVan.NTSGridColumn()
        Me.og_sesso = New SytaVan.NTSGridColumn()
        Me.og_dtiniz = New SytaVan.NTSGridColumn()
        Me.og_dtfine = New SytaVan.NTSGridColumn()
        Me.og_codcont = New SytaVan.NTSGridColumn()
        Me.og_usaem = New SytaVan.NTSGridColumn()
        Me.fmPage1Top = New SytaVan.NTSPanel()
        Me.fmPage1TopLeft = New SytaVan.NTSPanel()
        Me.cmdAcclead = New SytaVan.NTSButton()
        Me.edLe_acclead = New SytaVan.NTSTextBoxStr()
        Me.lbLe_acclead = New SytaVan.NTSLabel()
        Me.edLe_pariva = New SytaVan.NTSTextBoxStr()
        Me.lbLe_pariva = New SytaVan.NTSLabel()
        Me.edLe_codfis = New SytaVan.NTSTextBoxStr()
        Me.lbLe_codfis = New SytaVan.NTSLabel()
        Me.lbLe_codlead = New SytaVan.NTSLabel()
        Me.edLe_stato = New SytaVan.NTSTextBoxStr()
        Me.lbLe_descr1 = New SytaVan.NTSLabel()
        Me.edLe_prov = New SytaVan.NTSTextBoxStr()
        Me.edLe_codlead = New SytaVan.NTSTextBoxNum()
        Me.edLe_citta = New SytaVan.NTSTextBoxStr()
        Me.edLe_descr1 = New SytaVan.NTSTextBoxStr()
        Me.edLe_cap = New SytaVan.NTSTextBoxStr()
        Me.lbLe_titolo = New SytaVan.NTSLabel()
        Me.edLe_indir = New SytaVan.NTSTextBoxStr()
        Me.edLe_titolo = New SytaVan.NTSTextBoxStr()
        Me.edLe_descr2 = New SytaVan.NTSTextBoxStr()
        Me.lbXx_stato = New SytaVan.NTSLabel()
        Me.lbLe_cap = New SytaVan.NTSLabel()
        Me.lbLe_indir = New SytaVan.NTSLabel()
        Me.lbLe_stato = New SytaVan.NTSLabel()
        Me.fmPage1TopRight = New SytaVan.NTSPanel()
        Me.ckLe_nonint = New SytaVan.NTSCheckBox()
        Me.ckLe_contattato = New SytaVan.NTSCheckBox()
        Me.lbLe_privacy = New SytaVan.NTSLabel()
        Me.cbLe_privacy = New SytaVan.NTSComboBox()
        Me.edLe_contatt = New SytaVan.NTSTextBoxStr()
        Me.lbLe_contatt = New SytaVan.NTSLabel()
        Me.lbLe_usaem = New SytaVan.NTSLabel()
        Me.edLe_email = New SytaVan.NTSTextBoxStr()
        Me.lbLe_email = New SytaVan.NTSLabel()
        Me.edLe_cell = New SytaVan.NTSTextBoxStr()
        Me.cbLe_usaem = New SytaVan.NTSComboBox()
        Me.lbLe_cell = New SytaVan.NTSLabel()
        Me.edLe_faxtlx = New SytaVan.NTSTextBoxStr()
        Me.lbLe_fax = New SytaVan.NTSLabel()
        Me.edLe_telef = New SytaVan.NTSTextBoxStr()
        Me.lbLe_telef = New SytaVan.NTSLabel()
        Me.edLe_siglaric = New SytaVan.NTSTextBoxStr()
        Me.lbLe_siglaric = New SytaVan.NTSLabel()
        Me.TabPage2 = New SytaVan.NTSTabPage()
        Me.fmPage2Right = New SytaVan.NTSPanel()
        Me.fmPosition = New SytaVan.NTSGroupBox()
        Me.lbLe_latitud = New SytaVan.NTSLabel()
        Me.edLe_latitud = New SytaVan.NTSTextBoxStr()
        Me.lbLe_longitud = New SytaVan.NTSLabel()
        Me.edLe_longitud = New SytaVan.NTSTextBoxStr()
        Me.cmdConto = New SytaVan.NTSButton()
        Me.fmSitoWeb = New SytaVan.NTSGroupBox()
        Me.edLe_webpwd = New SytaVan.NTSTextBoxStr()
        Me.edLe_webuid = New SytaVan.NTSTextBoxStr()
        Me.edLe_website = New SytaVan.NTSTextBoxStr()
        Me.lbLe_webpwd = New SytaVan.NTSLabel()
        Me.lbLe_webuid = New SytaVan.NTSLabel()
        Me.lbLe_website = New SytaVan.NTSLabel()
        Me.edLe_inlavoraz = New SytaVan.NTSTextBoxStr()
        Me.lbLe_inlavoraz = New SytaVan.NTSLabel()
        Me.fmPage2Left = New SytaVan.NTSPanel()
        Me.edLe_capogruppo = New SytaVan.NTSTextBoxNum()
        Me.lbXx_capogruppo = New SytaVan.NTSLabel()
        Me.lbCapoGruppo = New SytaVan.NTSLabel()
        Me.edLe_codcamp = New SytaVan.NTSTextBoxNum()
        Me.lbXx_codcamp = New SytaVan.NTSLabel()
        Me.lbCampagna = New SytaVan.NTSLabel()
        Me.lbXx_codstco = New SytaVan.NTSLabel()
        Me.edLe_codstco = New SytaVan.NTSTextBoxNum()
        Me.lbStatusCommerciale = New SytaVan.NTSLabel()
        Me.edPortoConto = New SytaVan.NTSTextBoxStr()
        Me.lbXxPortoConto = New SytaVan.NTSLabel()
        Me.lbPortoConto = New SytaVan.NTSLabel()
        Me.edPagaConto = New SytaVan.NTSTextBoxNum()
        Me.lbXxPagaConto = New SytaVan.NTSLabel()
        Me.lbPagaConto = New SytaVan.NTSLabel()
        Me.edLe_clascon = New SytaVan.NTSTextBoxNum()
        Me.lbXx_clascon = New SytaVan.NTSLabel()
        Me.lbLe_clascon = New SytaVan.NTSLabel()
        Me.edLe_listino = New SytaVan.NTSTextBoxNum()
        Me.lbXx_listino = New SytaVan.NTSLabel()
        Me.lbLe_listino = New SytaVan.NTSLabel()
        Me.edLe_banc2 = New SytaVan.NTSTextBoxStr()
        Me.edLe_cab = New SytaVan.NTSTextBoxNum()
        Me.lbLe_cab = New SytaVan.NTSLabel()
        Me.edLe_banc1 = New SytaVan.NTSTextBoxStr()
        Me.edLe_abi = New SytaVan.NTSTextBoxNum()
        Me.lbLe_abi = New SytaVan.NTSLabel()
        Me.edLe_note = New SytaVan.NTSTextBoxStr()
        Me.lbLe_note = New SytaVan.NTSLabel()
        Me.edLe_codling = New SytaVan.NTSTextBoxNum()
        Me.lbXx_codling = New SytaVan.NTSLabel()
        Me.lbLe_codling = New SytaVan.NTSLabel()
        Me.edLe_codperv = New SytaVan.NTSTextBoxNum()
        Me.lbXx_codperv = New SytaVan.NTSLabel()
        Me.lbLe_codperv = New SytaVan.NTSLabel()
        Me.edLe_codpartn = New SytaVan.NTSTextBoxNum()
        Me.lbXx_codpartn = New SytaVan.NTSLabel()
        Me.lbLe_codpartn = New SytaVan.NTSLabel()
        Me.edLe_codcptr = New SytaVan.NTSTextBoxNum()
        Me.lbXx_codcptr = New SytaVan.NTSLabel()
        Me.lbLe_codcptr = New SytaVan.NTSLabel()
        Me.edLe_codcana = New SytaVan.NTSTextBoxNum()
        Me.lbXx_codcana = New SytaVan.NTSLabel()
        Me.lbLe_codcana = New SytaVan.NTSLabel()
        Me.edLe_agente2 = New SytaVan.NTSTextBoxNum()
        Me.lbXx_agente2 = New SytaVan.NTSLabel()
        Me.lbLe_agente2 = New SytaVan.NTSLabel()
        Me.edLe_agente = New SytaVan.NTSTextBoxNum()
        Me.lbXx_agente = New SytaVan.NTSLabel()
        Me.lbLe_agente = New SytaVan.NTSLabel()
        Me.edLe_categ = New SytaVan.NTSTextBoxNum()
        Me.lbXx_categ = New SytaVan.NTSLabel()
        Me.lbLe_categ = New SytaVan.NTSLabel()
        Me.edLe_zona = New SytaVan.NTSTextBoxNum()
        Me.lbXx_zona = New SytaVan.NTSLabel()
        Me.lbLe_zona = New SytaVan.NTSLabel()
        Me.lbLe_coddest = New SytaVan.NTSLabel()
        Me.edLe_coddest = New SytaVan.NTSTextBoxNum()
        Me.lbXx_coddest = New SytaVan.NTSLabel()
        Me.lbLe_conto = New SytaVan.NTSLabel()
        Me.edLe_conto = New SytaVan.NTSTextBoxNum()
        Me.lbXx_conto = New SytaVan.NTSLabel()
        Me.lbLe_status = New SytaVan.NTSLabel()
        Me.cbLe_status = New SytaVan.NTSComboBox()
        Me.TabPage3 = New SytaVan.NTSTabPage()
        Me.pnPage2 = New SytaVan.NTSPanel()
        Me.edLe_note2 = New SytaVan.NTSMemoBox()
        Me.TabPage4 = New SytaVan.NTSTabPage()
        Me.pnNoteLead = New SytaVan.NTSPanel()
        Me.edLe_notelead = New SytaVan.NTSMemoBox()
        Me.ceColl = New SytaVan.NTSXXCOLL()
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsLead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsLead.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.pnPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPage1.SuspendLayout()
        CType(Me.fmContatti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmContatti.SuspendLayout()
        CType(Me.grOrga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvOrga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPage1Top, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPage1Top.SuspendLayout()
        CType(Me.fmPage1TopLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPage1TopLeft.SuspendLayout()
        CType(Me.edLe_acclead.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_pariva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codfis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_stato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_prov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codlead.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_citta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_descr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_cap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_indir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_titolo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_descr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPage1TopRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPage1TopRight.SuspendLayout()
        CType(Me.ckLe_nonint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLe_contattato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLe_privacy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_contatt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_email.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_cell.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLe_usaem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_faxtlx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_telef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_siglaric.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.fmPage2Right, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPage2Right.SuspendLayout()
        CType(Me.fmPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPosition.SuspendLayout()
        CType(Me.edLe_latitud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_longitud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmSitoWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmSitoWeb.SuspendLayout()
        CType(Me.edLe_webpwd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_webuid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_website.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_inlavoraz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPage2Left, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPage2Left.SuspendLayout()
        CType(Me.edLe_capogruppo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codcamp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codstco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPortoConto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPagaConto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_clascon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_listino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_banc2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_cab.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_banc1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_abi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_note.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codling.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codperv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codpartn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codcptr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_codcana.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_agente2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_agente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_categ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_zona.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_coddest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLe_conto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLe_status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.pnPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPage2.SuspendLayout()
        CType(Me.edLe_note2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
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
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbSalva, Me.tlbRipristina, Me.tlbCancella, Me.tlbZoom, Me.tlbEstensioni, Me.tlbOle, Me.tlbDatiAssistenza, Me.tlbContatti, Me.tlbNuovoContatto, Me.tlbApriContatto, Me.tlbInternet, Me.tlbInternetWeb, Me.tlbStampa, Me.tlbStampaVideo, Me.tlbStrumenti, Me.tlbImpostaStampante, Me.tlbGuida, Me.tlbEsci, Me.tlbApri, Me.tlbGoogleMaps, Me.tlbEmail, Me.tlbEmailScambiate, Me.tlbRuoliMultipli, Me.tlbSkype, Me.tlbApriFittizio})
        Me.NtsBarManager1.MaxItemId = 30
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbApri), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEstensioni, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbOle), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbDatiAssistenza), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbContatti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbInternet), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStrumenti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampa, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaVideo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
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
        'tlbEstensioni
        '
        Me.tlbEstensioni.Caption = "Estensioni"
        Me.tlbEstensioni.Glyph = CType(resources.GetObject("tlbEstensioni.Glyph"), System.Drawing.Image)
        Me.tlbEstensioni.Id = 9
        Me.tlbEstensioni.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys))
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
        'tlbContatti
        '
        Me.tlbContatti.Caption = "Contatti"
        Me.tlbContatti.Id = 12
        Me.tlbContatti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovoContatto), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbApriContatto), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRuoliMultipli)})
        Me.tlbContatti.Name = "tlbContatti"
        Me.tlbContatti.Visible = True
        '
        'tlbNuovoContatto
        '
        Me.tlbNuovoContatto.Caption = "Nuovo Contatto"
        Me.tlbNuovoContatto.Id = 13
        Me.tlbNuovoContatto.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys))
        Me.tlbNuovoContatto.Name = "tlbNuovoContatto"
        Me.tlbNuovoContatto.NTSIsCheckBox = False
        Me.tlbNuovoContatto.Visible = True
        '
        'tlbApriContatto
        '
        Me.tlbApriContatto.Caption = "Apri Contatto"
        Me.tlbApriContatto.Id = 14
        Me.tlbApriContatto.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys))
        Me.tlbApriContatto.Name = "tlbApriContatto"
        Me.tlbApriContatto.NTSIsCheckBox = False
        Me.tlbApriContatto.Visible = True
        '
        'tlbRuoliMultipli
        '
        Me.tlbRuoliMultipli.Caption = "Apri ruoli collegati"
        Me.tlbRuoliMultipli.Id = 27
        Me.tlbRuoliMultipli.Name = "tlbRuoliMultipli"
        Me.tlbRuoliMultipli.Visible = True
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
        Me.tlbInternetWeb.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys))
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
        'tlbStrumenti
        '
        Me.tlbStrumenti.Caption = "Strumenti"
        Me.tlbStrumenti.Glyph = CType(resources.GetObject("tlbStrumenti.Glyph"), System.Drawing.Image)
        Me.tlbStrumenti.Id = 19
        Me.tlbStrumenti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbImpostaStampante), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbApriFittizio, True)})
        Me.tlbStrumenti.Name = "tlbStrumenti"
        Me.tlbStrumenti.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.tlbStrumenti.Visible = True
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
        'tlbApriFittizio
        '
        Me.tlbApriFittizio.Caption = "Apri Lead Fittizio"
        Me.tlbApriFittizio.Id = 29
        Me.tlbApriFittizio.Name = "tlbApriFittizio"
        Me.tlbApriFittizio.Visible = True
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
        Me.tsLead.Size = New System.Drawing.Size(790, 499)
        Me.tsLead.TabIndex = 48
        Me.tsLead.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4})
        '
        'TabPage1
        '
        Me.TabPage1.AllowDrop = True
        Me.TabPage1.Controls.Add(Me.pnPage1)
        Me.TabPage1.Enable = True
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(781, 469)
        Me.TabPage1.Text = "&1 - Lead"
        '
        'pnPage1
        '
        Me.pnPage1.AllowDrop = True
        Me.pnPage1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPage1.Appearance.Options.UseBackColor = True
        Me.pnPage1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPage1.Controls.Add(Me.fmContatti)
        Me.pnPage1.Controls.Add(Me.fmPage1Top)
        Me.pnPage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPage1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPage1.Location = New System.Drawing.Point(0, 0)
        Me.pnPage1.Name = "pnPage1"
        Me.pnPage1.NTSActiveTrasparency = True
        Me.pnPage1.Size = New System.Drawing.Size(781, 469)
        Me.pnPage1.TabIndex = 0
        '
        'fmContatti
        '
        Me.fmContatti.AllowDrop = True
        Me.fmContatti.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmContatti.Appearance.Options.UseBackColor = True
        Me.fmContatti.Controls.Add(Me.grOrga)
        Me.fmContatti.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmContatti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fmContatti.Location = New System.Drawing.Point(0, 209)
        Me.fmContatti.Name = "fmContatti"
        Me.fmContatti.Size = New System.Drawing.Size(781, 260)
        Me.fmContatti.TabIndex = 109
        Me.fmContatti.Text = "CONTATTI"
        '
        'grOrga
        '
        Me.grOrga.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'grOrga.EmbeddedNavigator
        '
        Me.grOrga.EmbeddedNavigator.Name = ""
        Me.grOrga.Location = New System.Drawing.Point(2, 20)
        Me.grOrga.MainView = Me.grvOrga
        Me.grOrga.Name = "grOrga"
        Me.grOrga.Size = New System.Drawing.Size(777, 238)
        Me.grOrga.TabIndex = 0
        Me.grOrga.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvOrga})
        '
        'grvOrga
        '
        Me.grvOrga.ActiveFilterEnabled = False
        Me.grvOrga.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.og_progr, Me.og_titolo, Me.og_descont, Me.og_descont2, Me.og_telef, Me.og_cell, Me.og_fax, Me.og_email, Me.og_codruaz, Me.xx_codruaz, Me.og_mansioni, Me.og_sede, Me.og_divis, Me.og_rep, Me.og_coddest, Me.xx_coddest, Me.og_indir, Me.og_cap, Me.og_citta, Me.og_prov, Me.og_stato, Me.xx_stato, Me.og_datnasc, Me.og_sesso, Me.og_dtiniz, Me.og_dtfine, Me.og_codcont, Me.og_usaem})
        Me.grvOrga.Enabled = True
        Me.grvOrga.GridControl = Me.grOrga
        Me.grvOrga.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleIfExpanded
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub
#End Region

End Class
