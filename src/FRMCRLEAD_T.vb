' Holds the state of a child form built on FRM__CHIL: caller parameters and a CLECRLEAD object,
' three DataSets with two BindingSources, edit flags and a numeric code, a message and dialog
' result, mail settings, and toolbar and editor controls declared WithEvents. The class is
' partial, so these members are shared with the rest of the form's code. The constructor only runs
' the base constructor, and Dispose releases the components container before handing off to the
' base class.
Imports System.Data
Imports SytaVan.CLE__CLDP

Partial Public Class FRMCRLEAD_T
    Inherits FRM__CHIL

#Region " Parametri caller Ricerca"
    ''' <summary>
    ''' Public so outside code can assign it; nothing here initialises it, so it stays Nothing until
    ''' assigned.
    ''' </summary>
    Public oCallParams As CLE__CLDP
    Public oCleLead As CLECRLEAD
#End Region

#Region " Dataset e DataBinding"

    ''' <summary>
    ''' All three start as Nothing; only dsLead and dsOrga have a BindingSource of their own below.
    ''' </summary>
    Public dsLead As DataSet
    Public dsOrga As DataSet
    Public dsAnaext As DataSet


    ''' <summary>
    ''' Created with each instance, so they exist before any DataSource is set on them.
    ''' </summary>
    Public dcLead As New BindingSource
    Public dcOrga As New BindingSource

#End Region

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every new instance starts with both flags False and the code at 0.
    ''' </summary>
    Public bNuovo As Boolean = False
    Public bEntratoInAnaext As Boolean = False
    Public lCodlead As Integer = 0

    Public strMsg As String = ""
    Public dRes As System.Windows.Forms.DialogResult

    Public bUsaMailIntegrata As Boolean
    Public strCreaAttivitàInvioEmail As String

    ''' <summary>
    ''' WithEvents lets Handles clauses receive these controls' events; these four are Public, while
    ''' the rest are Friend and visible only within the assembly.
    ''' </summary>
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbMain As SytaVan.NTSBar
    Public WithEvents tlbNuovo As SytaVan.NTSBarButtonItem
    Friend WithEvents edLe_acclead As SytaVan.NTSTextBoxStr
    Friend WithEvents lbLe_acclead As SytaVan.NTSLabel
    Friend WithEvents cmdAcclead As SytaVan.NTSButton
    Friend WithEvents tlbGoogleMaps As SytaVan.NTSBarMenuItem
    Friend WithEvents tlbEmail As SytaVan.NTSBarButtonItem
    Friend WithEvents tlbEmailScambiate As SytaVan.NTSBarButtonItem
    Friend WithEvents tsPage4 As SytaVan.NTSTabPage
    Friend WithEvents pnContatti As SytaVan.NTSPanel
    Friend WithEvents pnContattiGrid As SytaVan.NTSPanel
    Friend WithEvents pnContattiTop As SytaVan.NTSPanel
    Friend WithEvents cmdContRuoli As SytaVan.NTSButton
    Friend WithEvents cmdContApri As SytaVan.NTSButton
    Friend WithEvents cmdContNuovo As SytaVan.NTSButton
    Friend WithEvents fmPosition As SytaVan.NTSGroupBox
    Friend WithEvents lbLe_latitud As SytaVan.NTSLabel
    Friend WithEvents edLe_latitud As SytaVan.NTSTextBoxStr
    Friend WithEvents lbLe_longitud As SytaVan.NTSLabel
    Friend WithEvents edLe_longitud As SytaVan.NTSTextBoxStr
    Friend WithEvents edLe_inlavoraz As SytaVan.NTSTextBoxStr
    Friend WithEvents lbLe_inlavoraz As SytaVan.NTSLabel
    Friend WithEvents lbXxPortoConto As SytaVan.NTSLabel
    Friend WithEvents lbPortoConto As SytaVan.NTSLabel
    Friend WithEvents edPagaConto As SytaVan.NTSTextBoxNum
    Friend WithEvents lbXxPagaConto As SytaVan.NTSLabel
    Friend WithEvents lbPagaConto As SytaVan.NTSLabel
    Friend WithEvents cmdConto As SytaVan.NTSButton
    Friend WithEvents fmPage2Right As SytaVan.NTSPanel
    Friend WithEvents edPortoConto As SytaVan.NTSTextBoxStr
    Friend WithEvents tlbSkype As SytaVan.NTSBarButtonItem
    Friend WithEvents tabPage4 As SytaVan.NTSTabPage
    Friend WithEvents pnNoteLead As SytaVan.NTSPanel
    Friend WithEvents edLe_notelead As SytaVan.NTSMemoBox
    Friend WithEvents lbXx_codstco As SytaVan.NTSLabel
    Friend WithEvents edLe_codstco As SytaVan.NTSTextBoxNum
    Friend WithEvents lbStatusCommerciale As SytaVan.NTSLabel
    Friend WithEvents edLe_codcamp As SytaVan.NTSTextBoxNum
    Friend WithEvents lbXx_codcamp As SytaVan.NTSLabel
    Friend WithEvents lbCampagna As SytaVan.NTSLabel
    Friend WithEvents edLe_capogruppo As SytaVan.NTSTextBoxNum
    Friend WithEvents lbXx_capogruppo As SytaVan.NTSLabel
    Friend WithEvents lbCapoGruppo As SytaVan.NTSLabel
    Friend WithEvents tlbApriFittizio As SytaVan.NTSBarMenuItem
    Friend WithEvents NtsBarManager1 As SytaVan.NTSBarManager

    ''' <summary>
    ''' Dim at class level makes these Private; each instance starts with 4096 and 32 for the first
    ''' two and 0 for the rest.
    ''' </summary>
    Dim Moduli_P As Integer = 4096
    Dim ModuliExt_P As Integer = 32
    Dim ModuliSup_P As Integer = 0
    Dim ModuliSupExt_P As Integer = 0
    Dim ModuliPtn_P As Integer = 0
    Dim ModuliPtnExt_P As Integer = 0

    Public Sub New()
        MyBase.New()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the call when components was never created; with disposing False only the
        ' base call runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs last whatever the flag, so the base form cleans up after the components.
        MyBase.Dispose(disposing)
    End Sub

End Class
