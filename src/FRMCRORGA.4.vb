Imports SytaVan.CLN__STD
Imports SytaVan.CLN_PRINT
Partial Public Class FRMCRORGA
    Inherits FRM__CHIL

#Region " Dichiarazione Variabili"

#End Region

#Region " Metodi Automatici"

    Public Overridable Sub AbilitaDisabilitaControlli()
        Try
            ' This only disables. When bAccmod is True nothing is re-enabled here, so the controls
            ' keep their current state. If oCleLead is Nothing, the exception is reported by the
            ' Catch.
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

                ' The toolbar buttons are disabled too, so without modify rights the record cannot
                ' be saved, deleted or restored from the toolbar either.
                tlbSalvaNuovo.Enabled = False
                tlbSalva.Enabled = False
                tlbCancella.Enabled = False
                tlbRipristina.Enabled = False
                tlbZoom.Enabled = False
            End If
        Catch ex As Exception
            ' Errors are logged and shown through GestError and not rethrown, so the caller
            ' carries on after a failure.
            Dim Msg As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub Bindcontrols()
        Try
            ' Bindings are cleared first and added back only at the end, so every call rebuilds
            ' the whole set from the field names below.
            Me.SOLNONEXFormClearDataBinding(Me)

            edOg_progr.SOLNONEXDbField = "ORGANIG.og_progr"
            lbXx_codlead.SOLNONEXDbField = "ORGANIG.xx_codlead"
            edOg_conto.SOLNONEXDbField = "ORGANIG.og_conto"
            lbXx_conto.SOLNONEXDbField = "ORGANIG.xx_conto"
            edOg_coddest.SOLNONEXDbField = "ORGANIG.og_coddest"
            lbXx_coddest.SOLNONEXDbField = "ORGANIG.xx_coddest"
            edOg_sede.SOLNONEXDbField = "ORGANIG.og_sede"
            edOg_divis.SOLNONEXDbField = "ORGANIG.og_divis"
            edOg_rep.SOLNONEXDbField = "ORGANIG.og_rep"
            edOg_codruaz.SOLNONEXDbField = "ORGANIG.og_codruaz"
            lbXx_codruaz.SOLNONEXDbField = "ORGANIG.xx_codruaz"
            edOg_codcont.SOLNONEXDbField = "ORGANIG.og_codcont"
            lbXx_codcont.SOLNONEXDbField = "ORGANIG.xx_codcont"
            edOg_titolo.SOLNONEXDbField = "ORGANIG.og_titolo"
            edOg_descont.SOLNONEXDbField = "ORGANIG.og_descont"
            edOg_descont2.SOLNONEXDbField = "ORGANIG.og_descont2"
            edOg_indir.SOLNONEXDbField = "ORGANIG.og_indir"
            edOg_cap.SOLNONEXDbField = "ORGANIG.og_cap"
            edOg_citta.SOLNONEXDbField = "ORGANIG.og_citta"
            edOg_prov.SOLNONEXDbField = "ORGANIG.og_prov"
            edOg_stato.SOLNONEXDbField = "ORGANIG.og_stato"
            lbXx_stato.SOLNONEXDbField = "ORGANIG.xx_stato"
            edOg_telef.SOLNONEXDbField = "ORGANIG.og_telef"
            edOg_cell.SOLNONEXDbField = "ORGANIG.og_cell"
            edOg_fax.SOLNONEXDbField = "ORGANIG.og_fax"
            edOg_email.SOLNONEXDbField = "ORGANIG.og_email"
            cbOg_sesso.SOLNONEXDbField = "ORGANIG.og_sesso"
            edOg_datnasc.SOLNONEXDbField = "ORGANIG.og_datnasc"
            edOg_dtiniz.SOLNONEXDbField = "ORGANIG.og_dtiniz"
            edOg_dtfine.SOLNONEXDbField = "ORGANIG.og_dtfine"
            cbOg_usaem.SOLNONEXDbField = "ORGANIG.og_usaem"
            edOg_mansioni.SOLNONEXDbField = "ORGANIG.og_mansioni"

            ' This runs last, after every control has its ORGANIG field name, and binds them all
            ' to dcOrga.
            Me.SOLNONEXFormAddDataBinding(dcOrga, Me)

        Catch ex As Exception
            Dim Msg As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub CaricaCombo()
        Try
            Dim dttUsaem As DataTable

            dttUsaem = New DataTable
            dttUsaem.Columns.Add("cod", GetType(String))
            dttUsaem.Columns.Add("val", GetType(String))

            ' Only these codes can be picked. A stored og_usaem value of "S", for example, shows
            ' as "E-mail Internet".
            dttUsaem.Rows.Add("H", "HylaFAX")
            dttUsaem.Rows.Add("N", "Microsoft Fax")
            dttUsaem.Rows.Add("S", "E-mail Internet")
            dttUsaem.Rows.Add("W", "WinFax PRO Symantec")
            dttUsaem.Rows.Add("X", "Fax service Win XP/2003")
            dttUsaem.Rows.Add("Z", "Zetafax MAPI")
            ' The rows are marked unchanged so the fixed list does not count as pending edits.
            dttUsaem.AcceptChanges()

            cbOg_usaem.DataSource = dttUsaem
            ' The code column is what gets written to the bound field. The text column is only
            ' shown.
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
            Dim Msg As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overrides Sub GestisciEventiEntity(ByVal sender As Object, ByRef e As SOLNONEXEventArgs)
        ' Only events raised by this form's own context go on to the base handler and the parsing
        ' below; any other event returns at once.
        If IsMyThrowRemoteEvent() = False Then Exit Sub
        MyBase.GestisciEventiEntity(sender, e)
        Try
            ' Each event code is the first 10 characters of a segment. A string shorter than that
            ' cannot hold one, so it is skipped.
            If e.TipoEvento.Length < 10 Then Exit Sub
            ' Several events can arrive in one string, separated by "|", for example
            ' "AAAAAAAAAA|BBBBBBBBBB" gives two 10-character codes.
            Dim sStr() As String = e.TipoEvento.Split(New Char() {"|"c})
            For mycont As Integer = 0 To sStr.Length - 1
                ' A segment shorter than 10 characters makes Substring throw, and the Catch below
                ' reports it.
                Dim sEvento As String = sStr(mycont).Substring(0, 10)
            Next
        Catch ex As Exception
            Dim Msg As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

#Region " Metodi Personalizzati "

    Public Overridable Sub tlbRuoliMultipli_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRuoliMultipli.ItemClick
        Dim ocleorru As New CLE__CLDP
        Try
            ' The setting defaults to "0", which CBool reads as False, so the window opens only
            ' when the registry option is set to a true value.
            If CBool(oMenu.GetSettingBus("OPZIONI", ".", ".", "AttivaRuoliMultipli", "0", ".", "0")) Then
                ' The contact's progressive number, read from the text box, is the parameter the
                ' child window receives.
                ocleorru.dPar1 = CLN__STD.NTSCInt(edOg_progr.Text)
                ' The multi-role window opens for the current company with ocleorru as its
                ' argument object.
                oMenu.RunChild("SytaVan", "FRM__ORRU", "", DittaCorrente, "", "BN__ORRU", ocleorru, "", True, True)
            Else
                oApp.MsgBoxErr(oApp.Tr(Me, 129375725652977265, "Funzionalità disponibile attivando l'opzione di registro 'OPZIONI\AttivaRuoliMultipli'"))
            End If
        Catch ex As Exception
            Dim Msg As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

End Class
