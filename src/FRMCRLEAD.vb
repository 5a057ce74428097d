' Declares the state and controls of a Windows Forms child form derived from FRM__CHIL. It holds
' data sets with binding sources, flags, a code, a message and a dialog result as public fields,
' the WithEvents toolbar and editor controls, and a block of private module integers. Dispose
' releases the component container before handing off to the base class. Because the fields are
' public, any code holding the form can read or replace them.
Imports System.Data.SqlClient
Imports SytaVan.CLN__STD
Imports SytaVan.CLS_JOBS
Imports System.Data.OleDb
Partial Public Class FRMCRLEAD
    Inherits FRM__CHIL

    Public oCallParams As CLE__CLDP
    Public oCleLead As CLECRLEAD
    Public dsLead As System.Data.DataSet
    Public dsOrga As System.Data.DataSet
    Public dsAnaext As System.Data.DataSet
    ''' <summary>
    ''' Both binding sources are created with the form instance, so they are never Nothing, while
    ''' the three DataSet fields stay Nothing until something assigns them.
    ''' </summary>
    Public dcLead As New System.Windows.Forms.BindingSource
    Public dcOrga As New System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A new instance starts with both flags False, a zero code and an empty message.
    ''' </summary>
    Public bNuovo As Boolean = False
    Public bEntratoInAnaext As Boolean = False
    Public lCodlead As Integer = 0
    Public strMsg As String = ""
    ''' <summary>
    ''' With no initializer, dRes starts at the enum's zero value, DialogResult.None.
    ''' </summary>
    Public dRes As System.Windows.Forms.DialogResult
    Public bUsaMailIntegrata As Boolean
    ''' <summary>
    ''' Unlike strMsg, this string has no initializer, so it starts as Nothing rather than an empty
    ''' string.
    ''' </summary>
    Public strCreaAttivitàInvioEmail As String

    ''' <summary>
    ''' The body is empty, so creating the form runs only the implicit call to the base class's
    ''' parameterless constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

#Region " Codice generato da Progettazione Windows Form "


    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call (disposing True), not
        ' from a finalizer, and the Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last, so the base class's cleanup runs even when there is no
        ' component container.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new object to a
    ''' field moves those handlers onto the new control.
    ''' </summary>
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl

    Public WithEvents tlbMain As SytaVan.NTSBar
    Public WithEvents tlbNuovo As SytaVan.NTSBarButtonItem
    Public WithEvents lbLe_status As SytaVan.NTSLabel
    Public WithEvents cbLe_status As SytaVan.NTSComboBox
    Public WithEvents TabPage3 As SytaVan.NTSTabPage
    Public WithEvents pnPage2 As SytaVan.NTSPanel
    Public WithEvents edLe_note2 As SytaVan.NTSMemoBox
    Public WithEvents tlbApri As SytaVan.NTSBarButtonItem
    Public WithEvents fmPage1Top As SytaVan.NTSPanel
    Public WithEvents edLe_acclead As SytaVan.NTSTextBoxStr
    Public WithEvents lbLe_acclead As SytaVan.NTSLabel
    Public WithEvents cmdAcclead As SytaVan.NTSButton
    ''' <summary>
    ''' From here on the type names are written without the SytaVan prefix. The root namespace
    ''' SytaVan makes them resolve to the same types as the fully qualified fields above.
    ''' </summary>
    Public WithEvents tlbGoogleMaps As NTSBarMenuItem
    Public WithEvents tlbEmail As NTSBarButtonItem
    Public WithEvents tlbEmailScambiate As NTSBarButtonItem
    Public WithEvents tlbRuoliMultipli As NTSBarButtonItem
    Public WithEvents fmPosition As NTSGroupBox
    Public WithEvents lbLe_latitud As NTSLabel
    Public WithEvents edLe_latitud As NTSTextBoxStr
    Public WithEvents lbLe_longitud As NTSLabel
    Public WithEvents edLe_longitud As NTSTextBoxStr
    Public WithEvents edLe_inlavoraz As NTSTextBoxStr
    Public WithEvents lbLe_inlavoraz As NTSLabel
    Public WithEvents cmdConto As NTSButton
    Public WithEvents lbXxPortoConto As NTSLabel
    Public WithEvents lbPortoConto As NTSLabel
    Public WithEvents edPagaConto As NTSTextBoxNum
    Public WithEvents lbXxPagaConto As NTSLabel
    Public WithEvents lbPagaConto As NTSLabel
    Public WithEvents fmPage2Right As NTSPanel
    Public WithEvents edPortoConto As NTSTextBoxStr
    Public WithEvents tlbSkype As NTSBarButtonItem
    Public WithEvents TabPage4 As NTSTabPage
    Public WithEvents pnNoteLead As NTSPanel
    Public WithEvents edLe_notelead As NTSMemoBox
    Public WithEvents lbXx_codstco As NTSLabel
    Public WithEvents edLe_codstco As NTSTextBoxNum
    Public WithEvents lbStatusCommerciale As NTSLabel
    Public WithEvents edLe_codcamp As NTSTextBoxNum
    Public WithEvents lbXx_codcamp As NTSLabel
    Public WithEvents lbCampagna As NTSLabel
    Public WithEvents edLe_capogruppo As NTSTextBoxNum
    Public WithEvents lbXx_capogruppo As NTSLabel
    Public WithEvents lbCapoGruppo As NTSLabel
    Public WithEvents tlbApriFittizio As NTSBarMenuItem
    Public WithEvents ceColl As NTSXXCOLL
    Public WithEvents NtsBarManager1 As NTSBarManager


#End Region

#Region "Variabili specifiche"
    ''' <summary>
    ''' These fields are private, so only this class can read them, and only the first two hold
    ''' non-zero values.
    ''' </summary>
    Private Moduli_P As Integer = 4096 'Moduli base contabilità
    Private ModuliExt_P As Integer = 32
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0

#End Region

End Class
