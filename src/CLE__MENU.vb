''' <summary>
''' The menu of the suite: opens windows by name, reads the options and the licence, looks up codes,
''' prints reports, and answers who the operator is for the CRM.
''' </summary>
Public Class CLE__MENU
    Public App As CLE__APP
    Public oCleComm As CLE__COMM

    ''' <summary>The menu of oApp, on the database of the settings.</summary>
    Public Sub New(ByVal oApp As CLE__APP)
        App = oApp
        oCleComm = New CLE__COMM(My.Settings.Connessione)
        NTSZOOM.oCleComm = oCleComm
    End Sub

    ''' <summary>
    ''' The option strChiave of the program section; strDefault when the option is not in the table
    ''' REGISTRO. strDescr and strDefaultDitta are kept for the callers.
    ''' </summary>
    Public Overridable Function GetSettingBus(ByVal strProgramma As String, ByVal strSezione As String, ByVal strSottoSezione As String, ByVal strChiave As String, ByVal strDefault As String, ByVal strDescr As String, ByVal strDefaultDitta As String) As String
        Dim dt As DataTable = oCleComm.Leggi("SELECT rg_valore FROM registro WHERE rg_programma = @p0 AND rg_sezione = @p1 AND rg_sottosezione = @p2 AND rg_chiave = @p3", strProgramma, strSezione, strSottoSezione, strChiave)
        If dt.Rows.Count = 0 Then Return strDefault
        Return NTSCStr(dt.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Opens the window strForm of this program or of the stand-ins of the suite: Init with the call
    ''' parameters, then shows it, modal or not. strParam, when given, becomes the parameter string of
    ''' the call. A window that is not bNuovaIstanza and is already open is brought to the front.
    ''' </summary>
    Public Overridable Function RunChild(ByVal strLibreria As String, ByVal strForm As String, ByVal strTitolo As String, ByVal strDitta As String, ByVal strGruppo As String, ByVal strEntity As String, ByVal oParam As CLE__CLDP, ByVal strParam As String, ByVal bModale As Boolean, ByVal bNuovaIstanza As Boolean) As Form
        If Not bNuovaIstanza Then
            For Each f As Form In Application.OpenForms
                If String.Equals(f.GetType.Name, strForm, StringComparison.OrdinalIgnoreCase) Then
                    f.Activate()
                    Return f
                End If
            Next
        End If
        Dim t As Type = GetType(CLE__MENU).Assembly.GetType("SytaVan." & strForm, False, True)
        If t Is Nothing Then
            App.MsgBoxErr(App.Tr(Me, 0, "Programma '|" & strForm & "|' non disponibile."))
            Return Nothing
        End If
        If strParam <> "" Then
            If oParam Is Nothing Then oParam = New CLE__CLDP
            oParam.strParam = strParam
        End If
        Dim wnd As Object = Activator.CreateInstance(t)
        If Not wnd.Init(Me, oParam, strDitta) Then
            wnd.Dispose()
            Return Nothing
        End If
        If strTitolo <> "" Then wnd.Text = strTitolo
        If bModale Then
            wnd.ShowDialog()
            wnd.Dispose()
        Else
            wnd.Show()
        End If
        Return wnd
    End Function

    ''' <summary>
    ''' Looks up a code of a lookup table (see CLE__COMM.InfoTabella): True when it is there, with its
    ''' description in strDescr and its row in dtRet. strFiltro is the account of a destination.
    ''' </summary>
    Public Overridable Function ValCodiceDb(ByVal strCodice As String, ByVal strDitta As String, ByVal strTabella As String, ByVal strTipo As String, Optional ByRef strDescr As String = "", Optional ByRef dtRet As DataTable = Nothing, Optional ByVal strFiltro As String = "", Optional ByVal strFiltro2 As String = "", Optional ByVal strFiltro3 As String = "") As Boolean
        Return oCleComm.Decodifica(strDitta, strTabella, strCodice, strDescr, dtRet, strFiltro)
    End Function

    ''' <summary>The modules of the company that the licence grants.</summary>
    Public Overridable Function ModuliDittaDitt(ByVal strDitta As String) As Integer
        Return NTSLicenza.ModuliDitta(strDitta)
    End Function

    ''' <summary>The extended modules of the company that the licence grants; 32 is the CRM.</summary>
    Public Overridable Function ModuliExtDittaDitt(ByVal strDitta As String) As Integer
        Return NTSLicenza.ModuliExtDitta(strDitta)
    End Function

    ''' <summary>
    ''' True when the operator is a CRM user (OPERAT.op_crmuser "S"); strUtenteCrm is then the
    ''' operator and strProfiloCrm the operator's CRM profile.
    ''' </summary>
    Public Overridable Function IsCrmUser(ByVal strDitta As String, ByRef bIsUtenteCrm As Boolean, ByRef strUtenteCrm As String, ByRef strUtenteQuo As String, ByRef strProfiloCrm As String, ByRef strProfiloQuo As String) As Boolean
        Dim dt As DataTable = oCleComm.Leggi("SELECT op_crmuser, op_profcrm FROM operat WHERE codditt = @p0 AND op_nome = @p1", strDitta, App.User.Nome)
        bIsUtenteCrm = dt.Rows.Count > 0 AndAlso NTSCStr(dt.Rows(0)!op_crmuser) = "S"
        If bIsUtenteCrm Then
            strUtenteCrm = App.User.Nome
            strProfiloCrm = NTSCStr(dt.Rows(0)!op_profcrm)
        End If
        Return bIsUtenteCrm
    End Function

    ''' <summary>
    ''' The operator's access to a lead, from ACCLEAD: False when the operator may not see it,
    ''' otherwise True, with bAccmod telling whether the operator may change it.
    ''' </summary>
    Public Overridable Function CercaAccessiCrmDaLead(ByVal strDitta As String, ByVal lCodlead As Integer, ByRef bAccmod As Boolean) As Boolean
        Dim dt As DataTable = oCleComm.Leggi("SELECT opcr_crmvis, opcr_crmmod FROM acclead WHERE codditt = @p0 AND opcr_codlead = @p1 AND opcr_opnome = @p2", strDitta, lCodlead, App.User.Nome)
        bAccmod = False
        If dt.Rows.Count = 0 OrElse NTSCStr(dt.Rows(0)!opcr_crmvis) <> "S" Then Return False
        bAccmod = NTSCStr(dt.Rows(0)!opcr_crmmod) = "S"
        Return True
    End Function

    ''' <summary>True when the entities of strNomeBN run on a remote server, with its address.</summary>
    Public Overridable Function Remoting(ByVal strNomeBN As String, ByRef strServer As String, ByRef strPort As String) As Boolean
        Return NTSRemoteServer.Trova(strNomeBN, strServer, strPort)
    End Function

    ''' <summary>
    ''' Prepares the print of strReport: a table whose column n holds, for the n-th report to print,
    ''' its handle in row 0; Nothing when there is nothing to print.
    ''' </summary>
    Public Overridable Function ReportPEInit(ByVal strDitta As String, ByVal oForm As Form, ByVal strProgramma As String, ByVal strSezione As String, ByVal strGruppo As String, ByVal nCopie As Integer, ByVal nDestin As Integer, ByVal strReport As String, ByVal bEsporta As Boolean, ByVal strTitolo As String, ByVal bAnteprima As Boolean) As Object
        Dim ret(22, 1) As Object
        ret(0, 1) = NTSReportEngine.Apri(strReport, strTitolo, nDestin)
        Return ret
    End Function

    Public Overridable Function PESetSelectionFormula(ByVal nHandle As Integer, ByVal strFormula As String) As Integer
        NTSReportEngine.Lavoro(nHandle).strSelezione = strFormula
        Return nHandle
    End Function

    Public Overridable Function PESetFormula(ByVal nHandle As Integer, ByVal strNome As String, ByVal strFormula As String) As Integer
        NTSReportEngine.Lavoro(nHandle).Formule(strNome) = strFormula
        Return nHandle
    End Function

    Public Overridable Function ReportPEVai(ByVal nHandle As Integer) As Integer
        NTSReportEngine.Stampa(nHandle)
        Return nHandle
    End Function

    ''' <summary>Shows the printer setup dialog for the window's reports.</summary>
    Public Overridable Sub ReportImposta(ByVal oForm As Form)
        Using dlg As New PrintDialog
            dlg.UseEXDialog = True
            dlg.ShowDialog(oForm)
        End Using
    End Sub
End Class
