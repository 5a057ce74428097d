Partial Class FRMCRLEAD
    Inherits SytaVan.FRM__CHIL

    'BarManager
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl

    Public WithEvents tlbSalva As SytaVan.NTSBarButtonItem
    Public WithEvents tlbRipristina As SytaVan.NTSBarButtonItem
    Public WithEvents tlbCancella As SytaVan.NTSBarButtonItem
    Public WithEvents tlbZoom As SytaVan.NTSBarButtonItem
    Public WithEvents tlbEstensioni As SytaVan.NTSBarButtonItem
    Public WithEvents tlbOle As SytaVan.NTSBarButtonItem
    Public WithEvents tlbDatiAssistenza As SytaVan.NTSBarButtonItem
    Public WithEvents tlbContatti As SytaVan.NTSBarSubItem
    Public WithEvents tlbNuovoContatto As SytaVan.NTSBarMenuItem
    Public WithEvents tlbApriContatto As SytaVan.NTSBarMenuItem
    Public WithEvents tlbInternet As SytaVan.NTSBarSubItem
    Public WithEvents tlbInternetWeb As SytaVan.NTSBarMenuItem
    Public WithEvents tlbStampa As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampaVideo As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStrumenti As SytaVan.NTSBarSubItem
    Public WithEvents tlbImpostaStampante As SytaVan.NTSBarMenuItem
    Public WithEvents tlbGuida As SytaVan.NTSBarButtonItem
    Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem

    Public WithEvents tsLead As SytaVan.NTSTabControl
    Public WithEvents TabPage1 As SytaVan.NTSTabPage
    Public WithEvents pnPage1 As SytaVan.NTSPanel
    Public WithEvents fmContatti As SytaVan.NTSGroupBox
    Public WithEvents grOrga As SytaVan.NTSGrid
    Public WithEvents grvOrga As SytaVan.NTSGridView
    Public WithEvents og_progr As NTSGridColumn
    Public WithEvents og_titolo As NTSGridColumn
    Public WithEvents og_descont As NTSGridColumn
    Public WithEvents og_descont2 As NTSGridColumn
    Public WithEvents og_telef As NTSGridColumn
    Public WithEvents og_cell As NTSGridColumn
    Public WithEvents og_fax As NTSGridColumn
    Public WithEvents og_email As NTSGridColumn
    Public WithEvents og_codruaz As NTSGridColumn
    Public WithEvents xx_codruaz As NTSGridColumn
    Public WithEvents og_mansioni As NTSGridColumn
    Public WithEvents og_sede As NTSGridColumn
    Public WithEvents og_divis As NTSGridColumn
    Public WithEvents og_rep As NTSGridColumn
    Public WithEvents og_coddest As NTSGridColumn
    Public WithEvents xx_coddest As NTSGridColumn
    Public WithEvents og_indir As NTSGridColumn
    Public WithEvents og_cap As NTSGridColumn
    Public WithEvents og_citta As NTSGridColumn
    Public WithEvents og_prov As NTSGridColumn
    Public WithEvents og_stato As NTSGridColumn
    Public WithEvents xx_stato As NTSGridColumn
    Public WithEvents og_datnasc As NTSGridColumn
    Public WithEvents og_sesso As NTSGridColumn
    Public WithEvents og_dtiniz As NTSGridColumn
    Public WithEvents og_dtfine As NTSGridColumn
    Public WithEvents og_codcont As NTSGridColumn
    Public WithEvents og_usaem As NTSGridColumn
    Public WithEvents fmPage1TopRight As NTSPanel
    Public WithEvents ckLe_nonint As NTSCheckBox
    Public WithEvents ckLe_contattato As NTSCheckBox
    Public WithEvents lbLe_privacy As NTSLabel
    Public WithEvents cbLe_privacy As NTSComboBox
    Public WithEvents edLe_contatt As NTSTextBoxStr
    Public WithEvents lbLe_contatt As NTSLabel
    Public WithEvents lbLe_usaem As NTSLabel
    Public WithEvents edLe_email As NTSTextBoxStr
    Public WithEvents lbLe_email As NTSLabel
    Public WithEvents edLe_cell As NTSTextBoxStr
End Class
