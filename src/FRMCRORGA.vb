' Declares the controls and working state of a child form that inherits SytaVan.FRM__CHIL, split
' across a partial class. The form is made up of a bar manager with a docked main toolbar and its
' button items, plus pairs of labels and numeric, text, memo, date and combo editors. Every
' control is declared Public WithEvents, so handlers elsewhere can attach with Handles clauses and
' other code can reach them directly. A DataSet, a BindingSource, call parameters and flag, code
' and description fields hold the form's data between calls. Dispose releases the designer's
' component container before the base form's resources.
Imports BE__CZOO
Imports BE__MENU
Imports BECRLEAD
Imports BE__FRWK
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Partial Public Class FRMCRORGA
    Inherits SytaVan.FRM__CHIL

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The bar manager owns the toolbar and its items, and the four dock controls are the areas
    ''' along each edge of the form where bars can dock.
    ''' </summary>
    Public WithEvents NtsBarManager1 As NTSBarManager
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' The main toolbar that holds the save, restore, delete, zoom, help and exit button items
    ''' declared below.
    ''' </summary>
    Public WithEvents tlbMain As NTSBar
    Public WithEvents tlbSalvaNuovo As NTSBarButtonItem
    Public WithEvents tlbSalva As NTSBarButtonItem
    Public WithEvents tlbRipristina As NTSBarButtonItem
    Public WithEvents tlbCancella As NTSBarButtonItem
    Public WithEvents tlbZoom As NTSBarButtonItem
    Public WithEvents tlbGuida As NTSBarButtonItem
    Public WithEvents tlbEsci As NTSBarButtonItem

    ''' <summary>
    ''' Most editors have a label with the same suffix. The lbXx_ labels have no editor of the same
    ''' name in this class.
    ''' </summary>
    Public WithEvents edOg_progr As NTSTextBoxNum
    Public WithEvents lbOg_progr As NTSLabel
    Public WithEvents lbXx_codlead As NTSLabel
    Public WithEvents lbXx_conto As NTSLabel
    Public WithEvents edOg_conto As NTSTextBoxNum
    Public WithEvents lbOg_conto As NTSLabel
    Public WithEvents lbXx_coddest As NTSLabel
    Public WithEvents edOg_coddest As NTSTextBoxNum
    Public WithEvents lbOg_coddest As NTSLabel
    Public WithEvents pnPanelRight As NTSPanel
    Public WithEvents pnPanelLeft As NTSPanel
    Public WithEvents edOg_prov As NTSTextBoxStr
    Public WithEvents edOg_citta As NTSTextBoxStr
    Public WithEvents lbOg_cap As NTSLabel
    Public WithEvents edOg_cap As NTSTextBoxStr
    Public WithEvents lbOg_indir As NTSLabel
    Public WithEvents edOg_indir As NTSTextBoxStr
    Public WithEvents lbOg_descont2 As NTSLabel
    Public WithEvents edOg_descont2 As NTSTextBoxStr
    Public WithEvents lbOg_descont As NTSLabel
    Public WithEvents edOg_descont As NTSTextBoxStr
    Public WithEvents lbOg_titolo As NTSLabel
    Public WithEvents edOg_titolo As NTSTextBoxStr
    Public WithEvents lbXx_codcont As NTSLabel
    Public WithEvents lbOg_codcont As NTSLabel
    Public WithEvents lbXx_codruaz As NTSLabel
    Public WithEvents lbOg_codruaz As NTSLabel
    Public WithEvents edOg_codruaz As NTSTextBoxStr
    Public WithEvents lbOg_rep As NTSLabel
    Public WithEvents edOg_rep As NTSTextBoxStr
    Public WithEvents lbOg_divis As NTSLabel
    Public WithEvents edOg_divis As NTSTextBoxStr
    Public WithEvents lbOg_sede As NTSLabel
    Public WithEvents edOg_sede As NTSTextBoxStr
    Public WithEvents edOg_codcont As NTSTextBoxNum
    Public WithEvents lbXx_stato As NTSLabel
    Public WithEvents lbOg_stato As NTSLabel
    Public WithEvents edOg_stato As NTSTextBoxStr
    Public WithEvents edOg_mansioni As NTSMemoBox
    Public WithEvents lbOg_mansioni As NTSLabel
    Public WithEvents lbOg_telef As NTSLabel
    Public WithEvents edOg_telef As NTSTextBoxStr
    Public WithEvents lbOg_cell As NTSLabel
    Public WithEvents edOg_cell As NTSTextBoxStr
    Public WithEvents lbOg_fax As NTSLabel
    Public WithEvents edOg_fax As NTSTextBoxStr
    Public WithEvents lbOg_email As NTSLabel
    Public WithEvents edOg_email As NTSTextBoxStr
    Public WithEvents lbOg_sesso As NTSLabel
    Public WithEvents cbOg_sesso As NTSComboBox
    Public WithEvents lbOg_datnasc As NTSLabel
    Public WithEvents edOg_datnasc As NTSTextBoxData
    Public WithEvents lbOg_dtfine As NTSLabel
    Public WithEvents edOg_dtfine As NTSTextBoxData
    Public WithEvents lbOg_dtiniz As NTSLabel
    Public WithEvents edOg_dtiniz As NTSTextBoxData
    Public WithEvents lbOg_usaem As NTSLabel
    Public WithEvents cbOg_usaem As NTSComboBox
    ''' <summary>
    ''' A sub item opens as a dropdown, so it can group further items such as the two button items
    ''' that follow.
    ''' </summary>
    Public WithEvents tlbStrumenti As NTSBarSubItem
    Public WithEvents tlbEmail As NTSBarButtonItem
    Public WithEvents tlbRuoliMultipli As NTSBarButtonItem

    'Variabili tecniche
    Public oCallParams As CLE__CLDP
    Public oCleLead As CLECRLEAD
    Public dsOrga As DataSet
    ''' <summary>
    ''' Unlike dsOrga, which stays Nothing until assigned, dcOrga is created when the form is
    ''' constructed, so code can set its DataSource or attach to it before any DataSet exists.
    ''' </summary>
    Public dcOrga As New BindingSource
    'Variabili x TAG Menu
    Public bModPm, bNew, bNuovo As Boolean
    Public lProgr, lConto, lCoddest, lCodlead As Integer
    ''' <summary>
    ''' The description fields start as empty strings rather than Nothing, so string operations on
    ''' them work before any value is assigned.
    ''' </summary>
    Public strDeslead As String = ""
    Public strDesconto As String = ""
    Public strDesdest As String = ""
    ''' <summary>
    ''' Holds DialogResult.None, the enum's zero value, until code assigns a result.
    ''' </summary>
    Public dRes As DialogResult

    ''' <summary>
    ''' The body is empty, so construction only runs the implicit MyBase.New call and the field
    ''' initializers, such as the creation of dcOrga.
    ''' </summary>
    Public Sub New()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not during finalization. The
        ' Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose is called whatever the value of disposing, so the form's own resources
        ' are always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
