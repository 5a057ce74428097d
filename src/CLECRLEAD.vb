''' <summary>
''' The lead entity: reads and writes a lead (LEADS), its contacts (ORGANIG), its extension fields
''' (ANAEXT) and its operators (ACCLEAD), fills the descriptions of their codes and refuses unknown
''' codes, and takes numbers from the counters.
''' </summary>
Public Class CLECRLEAD

    ''' <summary>Messages for the windows that use the entity.</summary>
    Public Event RemoteEvent(ByVal sender As Object, ByRef e As NTSEventArgs)

    Public oApp As CLE__APP
    Public oScript As NTSScriptEngine
    Public oCleComm As CLE__COMM
    Public bRemoting As Boolean = False
    Public strDittaCorrente As String = ""

    Public bNew As Boolean = False
    Public bAccmod As Boolean = True
    Public bHasChanges As Boolean = False
    Public bHasChangesOrga As Boolean = False
    Public bVisLeadConto As Boolean = False
    Public bGestAnaExt As Boolean = False
    Public bNonProporreSiglaRic As Boolean = False
    Public bDisattivaMessaggioPrivacy As Boolean = False
    Public bGestTabcont As Boolean = False

    Public dsLead As DataSet
    Public dsOrga As DataSet
    Public dsAnaext As DataSet
    Public dsOrgaEdit As DataSet
    Public dsAccl As DataSet
    Public lCodleadCorrente As Integer = 0
    Private bCaricamento As Boolean = False

    ''' <summary>The coded columns: column, lookup table, description column.</summary>
    Private Shared ReadOnly Codici() As String = {
        "le_stato|TABSTAT|xx_stato", "le_conto|ANAGRA|xx_conto", "le_coddest|DESTDIV|xx_coddest",
        "le_zona|TABZONE|xx_zona", "le_categ|TABCATE|xx_categ", "le_agente|TABCAGE|xx_agente",
        "le_agente2|TABCAGE|xx_agente2", "le_codcana|TABCANA|xx_codcana", "le_codcptr|TABCPTR|xx_codcptr",
        "le_codpartn|TABPART|xx_codpartn", "le_codperv|TABPERV|xx_codperv", "le_codling|TABLING|xx_codling",
        "le_listino|TABLIST|xx_listino", "le_clascon|TABCSCL|xx_clascon", "le_codcamp|TABCAMP|xx_codcamp",
        "le_capogruppo|LEADS|xx_capogruppo", "le_codstco|TABSTCO|xx_codstco",
        "og_codlead|LEADS|xx_codlead", "og_conto|ANAGRA|xx_conto", "og_coddest|DESTDIV|xx_coddest",
        "og_codruaz|TABRUAZ|xx_codruaz", "og_codcont|TABCONT|xx_codcont", "og_stato|TABSTAT|xx_stato"}

    Public Overridable Function Init(ByVal oApp As CLE__APP, ByVal oScript As NTSScriptEngine, ByVal oCleComm As CLE__COMM, ByVal strTabella As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
        Me.oApp = oApp
        Me.oScript = oScript
        Me.oCleComm = oCleComm
        Me.bRemoting = bRemoting
        strDittaCorrente = oApp.Ditta
        Return True
    End Function

    Public Overridable Sub ThrowRemoteEvent(ByVal e As NTSEventArgs)
        RaiseEvent RemoteEvent(Me, e)
    End Sub

    ''' <summary>True when the lead, its extension fields or its operators have changes not yet saved.</summary>
    Public Overridable ReadOnly Property RecordIsChanged As Boolean
        Get
            Return bHasChanges OrElse (dsLead IsNot Nothing AndAlso dsLead.HasChanges) OrElse (dsAccl IsNot Nothing AndAlso dsAccl.HasChanges)
        End Get
    End Property

    Public Overridable ReadOnly Property RecordIsChangedOrga As Boolean
        Get
            Return bHasChangesOrga OrElse (dsOrgaEdit IsNot Nothing AndAlso dsOrgaEdit.HasChanges)
        End Get
    End Property

    ''' <summary>The extension scripts of the entity agree to go on; with no script loaded they do.</summary>
    Public Overridable Function VerificaEstensioni() As Boolean
        Return NTSCStr(oScript.Exec("VerificaEstensioni", Me, Nothing)) <> "False"
    End Function

    Public Overridable Function LegNuma(ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer) As Integer
        Return oCleComm.LegNuma(strDittaCorrente, strTipo, strSerie, nAnno)
    End Function

    Public Overridable Function AggNuma(ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer, Optional ByVal lNum As Integer = 0) As Integer
        Return oCleComm.AggNuma(strDittaCorrente, strTipo, strSerie, nAnno, lNum)
    End Function

    ''' <summary>The rows of a table as a DataSet, with a description column beside each coded column, filled.</summary>
    Private Function Carica(ByVal strTabella As String, ByVal strSQL As String, ByVal ParamArray valori() As Object) As DataSet
        Dim ds As New DataSet
        Dim dt As DataTable = oCleComm.Leggi(strSQL, valori)
        dt.TableName = strTabella
        ds.Tables.Add(dt)
        For Each s As String In Codici
            Dim a() As String = s.Split("|"c)
            If dt.Columns.Contains(a(0)) AndAlso Not dt.Columns.Contains(a(2)) Then dt.Columns.Add(a(2), GetType(String)).DefaultValue = ""
        Next
        For Each dr As DataRow In dt.Rows
            DecodificaRiga(dr)
        Next
        dt.AcceptChanges()
        AddHandler dt.ColumnChanging, AddressOf Tabella_ColumnChanging
        AddHandler dt.ColumnChanged, AddressOf Tabella_ColumnChanged
        AddHandler dt.RowChanged, AddressOf Tabella_RowChanged
        AddHandler dt.TableNewRow, AddressOf Tabella_TableNewRow
        Return ds
    End Function

    ''' <summary>Fills the descriptions of the codes of a row.</summary>
    Private Sub DecodificaRiga(ByVal dr As DataRow)
        For Each c As DataColumn In dr.Table.Columns
            Decodifica(dr, c.ColumnName, dr(c))
        Next
    End Sub

    ''' <summary>Looks up the code oValore of column strColonna; fills its description and says whether it is known (an empty code is).</summary>
    Private Function Decodifica(ByVal dr As DataRow, ByVal strColonna As String, ByVal oValore As Object) As Boolean
        For Each s As String In Codici
            Dim a() As String = s.Split("|"c)
            If a(0) <> strColonna OrElse Not dr.Table.Columns.Contains(a(2)) Then Continue For
            Dim strDes As String = ""
            Dim strConto As String = If(strColonna.EndsWith("coddest"), NTSCStr(dr(strColonna.Substring(0, 3) & "conto")), "")
            Dim bVuoto As Boolean = NTSCStr(oValore).Trim = "" OrElse NTSCStr(oValore) = "0" OrElse (strColonna = "og_codcont" AndAlso Not bGestTabcont)
            Dim bOk As Boolean = bVuoto OrElse oCleComm.Decodifica(strDittaCorrente, a(1), oValore, strDes, Nothing, strConto)
            If bOk Then dr(a(2)) = strDes
            Return bOk
        Next
        Return True
    End Function

    ''' <summary>Refuses an unknown code, keeping the old value, with a message.</summary>
    Private Sub Tabella_ColumnChanging(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        If bCaricamento OrElse e.Column.ColumnName.StartsWith("xx_") Then Return
        If Not Decodifica(e.Row, e.Column.ColumnName, e.ProposedValue) Then
            ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Codice '|" & NTSCStr(e.ProposedValue) & "|' inesistente.")))
            e.ProposedValue = e.Row(e.Column)
        End If
    End Sub

    ''' <summary>
    ''' Marks a new value of a contact, or of the lead (its operators count through their own rows),
    ''' and proposes the search key of a lead from its name unless bNonProporreSiglaRic.
    ''' </summary>
    Private Sub Tabella_ColumnChanged(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        If bCaricamento OrElse e.Column.ColumnName.StartsWith("xx_") Then Return
        If e.Row.HasVersion(DataRowVersion.Current) AndAlso Equals(e.ProposedValue, e.Row(e.Column, DataRowVersion.Current)) Then Return
        If e.Column.Table.TableName = "ORGANIG" Then
            bHasChangesOrga = True
        ElseIf e.Column.Table.TableName <> "ACCLEAD" Then
            bHasChanges = True
        End If
        If e.Column.ColumnName = "le_descr1" AndAlso Not bNonProporreSiglaRic AndAlso NTSCStr(e.Row!le_siglaric).Trim = "" Then
            e.Row!le_siglaric = Left(NTSCStr(e.Row!le_descr1).Trim.ToUpper, 15)
        End If
    End Sub

    ''' <summary>A row whose values are all the ones it was read with, as after a refused code, has no changes.</summary>
    Private Sub Tabella_RowChanged(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        If e.Action <> DataRowAction.Change OrElse e.Row.RowState <> DataRowState.Modified Then Return
        For Each c As DataColumn In e.Row.Table.Columns
            If Not Equals(e.Row(c, DataRowVersion.Original), e.Row(c)) Then Return
        Next
        e.Row.AcceptChanges()
    End Sub

    ''' <summary>A new row gets empty values, the keys of the current lead, and a lead privacy not defined and not contacted.</summary>
    Private Sub Tabella_TableNewRow(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        Dim bPrima As Boolean = bCaricamento
        bCaricamento = True
        CLE__COMM.NuovaRiga(e.Row)
        e.Row!codditt = strDittaCorrente
        Select Case e.Row.Table.TableName
            Case "LEADS"
                e.Row!le_privacy = " "
                e.Row!le_contattato = "N"
                e.Row!le_nonint = "N"
            Case "ANAEXT"
                e.Row!ae_tipo = "L"
                e.Row!ae_codice = lCodleadCorrente
            Case "ACCLEAD"
                e.Row!opcr_codlead = lCodleadCorrente
                e.Row!opcr_crmvis = "S"
                e.Row!opcr_crmmod = "S"
            Case "ORGANIG"
                e.Row!og_codlead = lCodleadCorrente
        End Select
        bCaricamento = bPrima
    End Sub

    ''' <summary>
    ''' Reads the lead lCodlead with its contacts and extension fields; for a new lead, an empty lead.
    ''' A lead that does not exist gives an empty LEADS table.
    ''' </summary>
    Public Overridable Function ApriTutto(ByVal bNuovo As Boolean, ByVal lCodlead As Integer, ByRef dsLead As DataSet, ByRef dsOrga As DataSet, ByRef dsAnaext As DataSet) As Boolean
        bCaricamento = True
        Try
            lCodleadCorrente = If(bNuovo, 0, lCodlead)
            dsLead = Carica("LEADS", "SELECT * FROM leads WHERE codditt = @p0 AND le_codlead = @p1 AND NOT @p2", strDittaCorrente, lCodlead, bNuovo)
            dsOrga = Carica("ORGANIG", "SELECT * FROM organig WHERE codditt = @p0 AND og_codlead = @p1 ORDER BY og_progr", strDittaCorrente, lCodleadCorrente)
            dsAnaext = Carica("ANAEXT", "SELECT * FROM anaext WHERE codditt = @p0 AND ae_tipo = 'L' AND ae_codice = @p1 ORDER BY ae_campo", strDittaCorrente, lCodleadCorrente)
            bCaricamento = False
            If bNuovo Then dsLead.Tables("LEADS").Rows.Add(dsLead.Tables("LEADS").NewRow())
            Me.dsLead = dsLead
            Me.dsOrga = dsOrga
            Me.dsAnaext = dsAnaext
            bHasChanges = False
            Return True
        Finally
            bCaricamento = False
        End Try
    End Function

    ''' <summary>Drops the changes of the lead and of its extension fields.</summary>
    Public Overridable Sub RipristinaLead()
        dsLead?.RejectChanges()
        dsAnaext?.RejectChanges()
        bHasChanges = False
    End Sub

    ''' <summary>
    ''' Writes the lead and its extension fields. A new lead takes its code from the counter "LE" and
    ''' strAcclead as its first operator. With bCancella the lead is deleted instead.
    ''' </summary>
    Public Overridable Function SalvaLead(ByVal bCancella As Boolean, ByVal strAcclead As String, ByVal dsAnaext As DataSet) As Boolean
        If bCancella Then Return CancellaLead(lCodleadCorrente)
        Dim dr As DataRow = dsLead.Tables("LEADS").Rows(0)
        If Not bDisattivaMessaggioPrivacy AndAlso NTSCStr(dr!le_privacy).Trim = "" Then
            ThrowRemoteEvent(New NTSEventArgs("INFO", oApp.Tr(Me, 0, "Attenzione: l'autorizzazione privacy del lead non è definita.")))
        End If
        Dim bNuovo As Boolean = dr.RowState = DataRowState.Added
        If bNuovo Then dr!le_codlead = AggNuma("LE", " ", 0, LegNuma("LE", " ", 0))
        lCodleadCorrente = NTSCInt(dr!le_codlead)
        oCleComm.SalvaTabella(dsLead.Tables("LEADS"), "leads", "codditt", "le_codlead")
        If bNuovo Then
            oCleComm.Esegui("INSERT INTO acclead (codditt, opcr_codlead, opcr_opnome, opcr_crmvis, opcr_crmmod) VALUES (@p0, @p1, @p2, 'S', 'S')", strDittaCorrente, lCodleadCorrente, strAcclead)
        End If
        If dsAnaext IsNot Nothing Then
            For Each r As DataRow In dsAnaext.Tables("ANAEXT").Rows
                If r.RowState <> DataRowState.Deleted Then r!ae_codice = lCodleadCorrente
            Next
            oCleComm.SalvaTabella(dsAnaext.Tables("ANAEXT"), "anaext", "codditt", "ae_tipo", "ae_codice", "ae_campo")
        End If
        bHasChanges = False
        bNew = False
        Return True
    End Function

    ''' <summary>False, with the reason in strMsg, for a lead linked to a customer account.</summary>
    Public Overridable Function IsLeadDeletable(ByVal lCodlead As Integer, ByRef strMsg As String) As Boolean
        Dim dt As DataTable = oCleComm.Leggi("SELECT le_conto FROM leads WHERE codditt = @p0 AND le_codlead = @p1", strDittaCorrente, lCodlead)
        If dt.Rows.Count > 0 AndAlso NTSCInt(dt.Rows(0)(0)) <> 0 Then
            strMsg = oApp.Tr(Me, 0, "Attenzione!" & vbCrLf & "Il Lead che si vuole eliminare è collegato all'Anagrafica Clienti." & vbCrLf & "Cancellazione non possibile.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>Deletes the lead with its contacts, extension fields and operators.</summary>
    Public Overridable Function CancellaLead(ByVal lCodlead As Integer) As Boolean
        oCleComm.Esegui("DELETE FROM organig WHERE codditt = @p0 AND og_codlead = @p1", strDittaCorrente, lCodlead)
        oCleComm.Esegui("DELETE FROM anaext WHERE codditt = @p0 AND ae_tipo = 'L' AND ae_codice = @p1", strDittaCorrente, lCodlead)
        oCleComm.Esegui("DELETE FROM acclead WHERE codditt = @p0 AND opcr_codlead = @p1", strDittaCorrente, lCodlead)
        oCleComm.Esegui("DELETE FROM leads WHERE codditt = @p0 AND le_codlead = @p1", strDittaCorrente, lCodlead)
        dsLead?.Clear()
        dsLead?.AcceptChanges()
        bHasChanges = False
        Return True
    End Function

    ''' <summary>The description of the lead lCodlead; False for a code that is not 0 and not a lead.</summary>
    Public Overridable Function edCodlead_Validated(ByVal lCodlead As Integer, ByRef strDescr As String) As Boolean
        strDescr = ""
        If lCodlead = 0 OrElse oCleComm.Decodifica(strDittaCorrente, "LEADS", lCodlead, strDescr, Nothing) Then Return True
        ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Lead '|" & lCodlead & "|' inesistente.")))
        Return False
    End Function

    ''' <summary>Fills a new lead from the fields of an organisation row: og_xxx goes to le_xxx, name and fax to their lead columns.</summary>
    Public Overridable Sub CopiaOrganizzazioneSuLead(ByVal drLead As DataRow, ByVal drOrga As DataRow)
        For Each c As DataColumn In drOrga.Table.Columns
            Dim strLe As String = c.ColumnName.Replace("og_descont2", "le_descr2").Replace("og_descont", "le_descr1").Replace("og_fax", "le_faxtlx").Replace("og_", "le_")
            If strLe.StartsWith("le_") AndAlso strLe <> "le_codlead" AndAlso drLead.Table.Columns.Contains(strLe) AndAlso Not IsDBNull(drOrga(c)) Then drLead(strLe) = drOrga(c)
        Next
    End Sub

    ''' <summary>The contact lProgr; for a new one, an empty contact of the current lead with the account and destination given.</summary>
    Public Overridable Function ApriOrganig(ByVal bNuovo As Boolean, ByVal lProgr As Integer, ByVal lConto As Integer, ByVal lCoddest As Integer, ByRef ds As DataSet) As Boolean
        bCaricamento = True
        Try
            ds = Carica("ORGANIG", "SELECT * FROM organig WHERE codditt = @p0 AND og_progr = @p1 AND NOT @p2", strDittaCorrente, lProgr, bNuovo)
            bCaricamento = False
            If bNuovo Then
                Dim dr As DataRow = ds.Tables("ORGANIG").NewRow()
                dr!og_progr = lProgr
                dr!og_tipork = If(lConto = 0, "L", "I")
                dr!og_conto = lConto
                dr!og_coddest = lCoddest
                DecodificaRiga(dr)
                ds.Tables("ORGANIG").Rows.Add(dr)
            End If
            dsOrgaEdit = ds
            bHasChangesOrga = False
            Return True
        Finally
            bCaricamento = False
        End Try
    End Function

    ''' <summary>Writes the contact being edited; with bCancella deletes the contact lProgr.</summary>
    Public Overridable Function SalvaOrganig(ByVal bCancella As Boolean, ByVal lProgr As Integer) As Boolean
        If bCancella Then
            oCleComm.Esegui("DELETE FROM organig WHERE codditt = @p0 AND og_progr = @p1", strDittaCorrente, lProgr)
            dsOrgaEdit.AcceptChanges()
        Else
            oCleComm.SalvaTabella(dsOrgaEdit.Tables("ORGANIG"), "organig", "codditt", "og_progr")
        End If
        bHasChangesOrga = False
        Return True
    End Function

    Public Overridable Sub RipristinaOrga()
        dsOrgaEdit.RejectChanges()
        bHasChangesOrga = False
    End Sub

    ''' <summary>The descriptions of a contact's lead, account and destination.</summary>
    Public Overridable Sub DecodificheOrganig(ByVal lCodlead As Integer, ByVal lConto As Integer, ByVal lCoddest As Integer, ByRef strDeslead As String, ByRef strDesconto As String, ByRef strDesdest As String)
        oCleComm.Decodifica(strDittaCorrente, "LEADS", lCodlead, strDeslead, Nothing)
        oCleComm.Decodifica(strDittaCorrente, "ANAGRA", lConto, strDesconto, Nothing)
        oCleComm.Decodifica(strDittaCorrente, "DESTDIV", lCoddest, strDesdest, Nothing, lConto.ToString)
    End Sub

    ''' <summary>The operators of the lead lCodlead.</summary>
    Public Overridable Function ApriAcclead(ByVal lCodlead As Integer, ByRef ds As DataSet) As Boolean
        lCodleadCorrente = lCodlead
        ds = Carica("ACCLEAD", "SELECT * FROM acclead WHERE codditt = @p0 AND opcr_codlead = @p1 ORDER BY opcr_opnome", strDittaCorrente, lCodlead)
        dsAccl = ds
        Return True
    End Function

    ''' <summary>Writes the operators of the lead; every row but a deleted one needs its operator.</summary>
    Public Overridable Function SalvaAcclead(ByVal bCancella As Boolean) As Boolean
        If Not bCancella Then
            For Each r As DataRow In dsAccl.Tables("ACCLEAD").Rows
                If r.RowState <> DataRowState.Deleted AndAlso NTSCStr(r!opcr_opnome).Trim = "" Then
                    ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Indicare l'operatore.")))
                    Return False
                End If
            Next
        End If
        oCleComm.SalvaTabella(dsAccl.Tables("ACCLEAD"), "acclead", "codditt", "opcr_codlead", "opcr_opnome")
        Return True
    End Function

    Public Overridable Sub RipristinaAcclead()
        dsAccl.RejectChanges()
    End Sub

    ''' <summary>Drops the changes of the operator row at nPosition of the rows that strFilter shows.</summary>
    Public Overridable Sub Ripristina(ByVal nPosition As Integer, ByVal strFilter As String)
        Dim dv As New DataView(dsAccl.Tables("ACCLEAD"), strFilter, "", DataViewRowState.CurrentRows)
        If nPosition >= 0 AndAlso nPosition < dv.Count Then dv(nPosition).Row.RejectChanges()
    End Sub
End Class
