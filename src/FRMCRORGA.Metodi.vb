' Code-behind for a form that edits one record of the ORGANIG table through the dcOrga binding
' source. Bindcontrols maps each control to its column, and CaricaCombo fills the two combo lists
' whose codes are what those bindings store. AbilitaDisabilitaControlli locks the editable fields
' and the editing toolbar when oCleLead.bAccmod is False. A toolbar handler opens a separate
' multi-role window for the current record. Every method sends exceptions to GestError instead of
' letting them propagate.
Imports SytaVan.CLN__STD
Imports SytaVan.CLN_PRINT
Partial Public Class FRMCRORGA
    Inherits FRM__CHIL

#Region " Dichiarazione Variabili"

#End Region

#Region " Metodi Automatici"

    ''' <summary>
    ''' This only ever disables. When bAccmod is True nothing changes, so controls already disabled
    ''' elsewhere stay disabled. The key fields edOg_progr, edOg_conto and edOg_coddest are not in
    ''' this list, so their state is left to other code.
    ''' </summary>
    Public Overridable Sub AbilitaDisabilitaControlli()
        Try
            If oCleLead.bAccmod = False Then
                edOg_sede.Enabled = False
                edOg_divis.Enabled = False
                edOg_rep.Enabled = False
                edOg_codruaz.Enabled = False
                edOg_codcont.Enabled = False
                edOg_titolo.Enabled = False
                edOg_descont.Enabled = False
                edOg_descont2.Enabled = False
                edOg_indir.Enabled = False
                edOg_cap.Enabled = False
                edOg_citta.Enabled = False
                edOg_prov.Enabled = False
                edOg_stato.Enabled = False
                edOg_telef.Enabled = False
                edOg_cell.Enabled = False
                edOg_fax.Enabled = False
                edOg_email.Enabled = False
                cbOg_sesso.Enabled = False
                edOg_datnasc.Enabled = False
                edOg_dtiniz.Enabled = False
                edOg_dtfine.Enabled = False
                cbOg_usaem.Enabled = False
                edOg_mansioni.Enabled = False

                tlbSalvaNuovo.Enabled = False
                tlbSalva.Enabled = False
                tlbCancella.Enabled = False
                tlbRipristina.Enabled = False
                tlbZoom.Enabled = False
            End If
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Existing bindings are cleared first, so calling this again does not bind a control twice.
    ''' </summary>
    Public Overridable Sub Bindcontrols()
        Try
            Me.NTSFormClearDataBinding(Me)

            ' Each NTSDbField is a "table.column" name that NTSFormAddDataBinding reads. Every
            ' name must be set before that call, or the control is left unbound. The xx_ columns
            ' go to label controls, so they are shown but cannot be typed into.
            edOg_progr.NTSDbField = "ORGANIG.og_progr"
            lbXx_codlead.NTSDbField = "ORGANIG.xx_codlead"
            edOg_conto.NTSDbField = "ORGANIG.og_conto"
            lbXx_conto.NTSDbField = "ORGANIG.xx_conto"
            edOg_coddest.NTSDbField = "ORGANIG.og_coddest"
            lbXx_coddest.NTSDbField = "ORGANIG.xx_coddest"
            edOg_sede.NTSDbField = "ORGANIG.og_sede"
            edOg_divis.NTSDbField = "ORGANIG.og_divis"
            edOg_rep.NTSDbField = "ORGANIG.og_rep"
            edOg_codruaz.NTSDbField = "ORGANIG.og_codruaz"
            lbXx_codruaz.NTSDbField = "ORGANIG.xx_codruaz"
            edOg_codcont.NTSDbField = "ORGANIG.og_codcont"
            lbXx_codcont.NTSDbField = "ORGANIG.xx_codcont"
            edOg_titolo.NTSDbField = "ORGANIG.og_titolo"
            edOg_descont.NTSDbField = "ORGANIG.og_descont"
            edOg_descont2.NTSDbField = "ORGANIG.og_descont2"
            edOg_indir.NTSDbField = "ORGANIG.og_indir"
            edOg_cap.NTSDbField = "ORGANIG.og_cap"
            edOg_citta.NTSDbField = "ORGANIG.og_citta"
            edOg_prov.NTSDbField = "ORGANIG.og_prov"
            edOg_stato.NTSDbField = "ORGANIG.og_stato"
            lbXx_stato.NTSDbField = "ORGANIG.xx_stato"
            edOg_telef.NTSDbField = "ORGANIG.og_telef"
            edOg_cell.NTSDbField = "ORGANIG.og_cell"
            edOg_fax.NTSDbField = "ORGANIG.og_fax"
            edOg_email.NTSDbField = "ORGANIG.og_email"
            cbOg_sesso.NTSDbField = "ORGANIG.og_sesso"
            edOg_datnasc.NTSDbField = "ORGANIG.og_datnasc"
            edOg_dtiniz.NTSDbField = "ORGANIG.og_dtiniz"
            edOg_dtfine.NTSDbField = "ORGANIG.og_dtfine"
            cbOg_usaem.NTSDbField = "ORGANIG.og_usaem"
            edOg_mansioni.NTSDbField = "ORGANIG.og_mansioni"

            ' This binding step has to come last, after every NTSDbField has been assigned.
            Me.NTSFormAddDataBinding(dcOrga, Me)

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Both lists are code/text pairs. The bound column stores the one-letter "cod" value, while
    ''' the user sees "val". For example, choosing "Femmina" writes "F" into og_sesso.
    ''' </summary>
    Public Overridable Sub CaricaCombo()
        Try
            Dim dttUsaem As DataTable

            dttUsaem = New DataTable
            dttUsaem.Columns.Add("cod", GetType(String))
            dttUsaem.Columns.Add("val", GetType(String))

            dttUsaem.Rows.Add("H", "HylaFAX")
            dttUsaem.Rows.Add("N", "Microsoft Fax")
            dttUsaem.Rows.Add("S", "E-mail Internet")
            dttUsaem.Rows.Add("W", "WinFax PRO Symantec")
            dttUsaem.Rows.Add("X", "Fax service Win XP/2003")
            dttUsaem.Rows.Add("Z", "Zetafax MAPI")
            ' AcceptChanges marks the rows as unchanged, so the lookup table carries no pending
            ' additions.
            dttUsaem.AcceptChanges()

            cbOg_usaem.DataSource = dttUsaem
            cbOg_usaem.ValueMember = "cod"
            cbOg_usaem.DisplayMember = "val"

            Dim dttSesso As New DataTable
            dttSesso.Columns.Add("cod", GetType(String))
            dttSesso.Columns.Add("val", GetType(String))

            dttSesso.Rows.Add("M", "Maschio")
            dttSesso.Rows.Add("F", "Femmina")
            dttSesso.AcceptChanges()

            cbOg_sesso.DataSource = dttSesso
            cbOg_sesso.ValueMember = "cod"
            cbOg_sesso.DisplayMember = "val"

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Events raised by other sources are dropped before the base handler runs.
    ''' </summary>
    Public Overrides Sub GestisciEventiEntity(ByVal sender As Object, ByRef e As NTSEventArgs)
        If IsMyThrowRemoteEvent() = False Then Exit Sub
        MyBase.GestisciEventiEntity(sender, e)
        Try
            ' Strings shorter than ten characters cannot hold an event code and are ignored. The
            ' string is split on "|" and the first ten characters of each segment are taken. A
            ' segment shorter than ten characters makes Substring throw, and the Catch hands that
            ' to GestError.
            If e.TipoEvento.Length < 10 Then Exit Sub
            Dim sStr() As String = e.TipoEvento.Split(New Char() {"|"c})
            For mycont As Integer = 0 To sStr.Length - 1
                Dim sEvento As String = sStr(mycont).Substring(0, 10)
            Next
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

#Region " Metodi Personalizzati "

    Public Overridable Sub tlbRuoliMultipli_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRuoliMultipli.ItemClick
        Dim oParams As New CLE__CLDP
        Try
            ' The setting defaults to "0", which CBool turns into False. A value such as "1"
            ' becomes True and enables the feature.
            If CBool(oMenu.GetSettingBus("OPZIONI", ".", ".", "AttivaRuoliMultipli", "0", ".", "0")) Then
                ' The window gets the record's progressive number from the text box. NTSCInt turns
                ' that text into an integer before it goes into dPar1.
                oParams.dPar1 = CLN__STD.NTSCInt(edOg_progr.Text)
                ' The multi-role window opens for the current company with oParams as its
                ' argument object.
                oMenu.RunChild("SytaVan", "FRM__ORRU", "", DittaCorrente, "", "BN__ORRU", oParams, "", True, True)
            Else
                ' When the option is off, the user only sees a translated error message and no
                ' window opens.
                oApp.MsgBoxErr(oApp.Tr(Me, 129375725652977265, "Funzionalità disponibile attivando l'opzione di registro 'OPZIONI\AttivaRuoliMultipli'"))
            End If
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

End Class
