' Handles the parts of the lead form that deal with organisation records and the customer account
' linked to the lead. ApriOrganizzazione reloads the ORGANIG table into dsOrga through oCleLead
' and hands it to the FRMCRORGA modal in a CLE__CLDP parameter object. It then reads the flags the
' dialog leaves in that object to decide whether to save, and how. CaricaCampiConto shows or hides
' the payment and port fields depending on edLe_conto and fills them from the ANAGRA record, while
' cmdConto_Click opens that account's form. NumeroPost configures ceColl for the current lead.
Imports BaseFrameWork
Imports BaseGestionale
Imports SytaVan.CLN__STD
Imports SytaVan.CLN__SQL
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Partial Public Class FRMCRLEAD
    Inherits SytaVan.FRM__CHIL

#Region "Campi form"

#End Region

#Region "gestione organizzazione"
    '-- Gestione organizzazione (causa 26465)

    Public Overridable Sub ApriOrganizzazione(ByVal lOrganig As Integer)

        Dim cpar As New CLE__CLDP
        Dim dtMem As DataTable
        Dim dtOrg As DataTable

        Try

            ' Each pass edits one organisation record; the loop repeats only when the dialog
            ' leaves cpar.bPar4 True, and the next pass starts with lOrganig 0, which is passed to
            ' ApriOrganig as a new record.
            Do While True

                '-- ricarica dati dall'archivio
                oCleLead.ApriOrganig(lOrganig = 0, lOrganig _
                                        , NTSCInt(edLe_conto.Text) _
                                        , NTSCInt(edLe_coddest.Text), dsOrga)

                '-- copia i dati correnti in memtable
                dtMem = dsOrga.Tables("ORGANIG").Copy
                ' dtMem is a full snapshot of the rows as loaded, used to restore the record
                ' before a deletion; dtOrg is an empty table with the same schema whose row count
                ' after the dialog selects the delete path.
                dtOrg = dsOrga.Tables("ORGANIG").Clone

                cpar.ctlPar1 = dsOrga
                cpar.ctlPar2 = dtOrg
                cpar.dPar1 = NTSCInt(edLe_conto.Text)
                cpar.dPar2 = NTSCInt(edLe_codlead.Text)
                cpar.dPar3 = NTSCInt(edLe_coddest.Text)
                ' bPar2 and bPar4 are flags the dialog can change: if bPar2 is still True
                ' afterwards nothing is saved here, and bPar4 set True asks for another new
                ' record.
                cpar.bPar1 = True
                cpar.strPar1 = "L"
                cpar.bPar2 = True
                cpar.bPar4 = False

                Dim wndOrga As FRMCRORGA = NTSNewFormModal("FRMCRORGA")
                wndOrga.Init(oMenu, cpar, DittaCorrente, Nothing)
                wndOrga.lProgr = lOrganig
                wndOrga.lConto = NTSCInt(edLe_conto.Text)
                wndOrga.lCoddest = NTSCInt(edLe_coddest.Text)
                wndOrga.lCodlead = NTSCInt(edLe_codlead.Text)
                wndOrga.InitEntity(oCleLead)
                wndOrga.ShowDialog()
                wndOrga.Dispose()

                If Not cpar.bPar2 Then

                    ' Pending edits are discarded first, so the save below relies only on the row
                    ' states set explicitly in the branch taken.
                    dsOrga.Tables("ORGANIG").RejectChanges()

                    ' Rows in dtOrg select deletion: the snapshot row is re-added, all rows are
                    ' accepted as unchanged, then the first row is marked deleted before
                    ' SalvaOrganig is called with True.
                    If dtOrg.Rows.Count > 0 Then
                        dsOrga.Tables("ORGANIG").Rows.Add(dtMem.Rows(0).ItemArray)
                        dsOrga.Tables("ORGANIG").AcceptChanges()
                        dsOrga.Tables("ORGANIG").Rows(0).Delete()
                        oCleLead.SalvaOrganig(True, lOrganig)

                    Else
                        ' Otherwise the first row is marked as an insert when lOrganig is 0 and as
                        ' an update otherwise, then saved with False.
                        If lOrganig = 0 Then
                            dsOrga.Tables("ORGANIG").Rows(0).SetAdded()
                        Else
                            dsOrga.Tables("ORGANIG").Rows(0).SetModified()
                        End If

                        oCleLead.SalvaOrganig(False, lOrganig)

                    End If

                End If

                If Not cpar.bPar4 Then Exit Do
                lOrganig = 0

            Loop

        Catch Err As Exception

            GestError(Err, Me)

        End Try

    End Sub

    Public Overridable Sub grvOrga_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grvOrga.DoubleClick

        Try

            ' Acts only when the grid has a current row; any exception is swallowed without a
            ' message.
            If grvOrga.NTSGetCurrentDataRow IsNot Nothing Then tlbApriContatto_ItemClick(tlbApriContatto, Nothing)

        Catch Err As Exception

        End Try

    End Sub

#End Region


#Region "Gestione conto"

    Public Overridable Sub CaricaCampiConto()

        Dim dtwMycf As New DataTable
        Dim strErrore As String = ""
        Dim bCtrl As Boolean

        Try
            '--parametro conto
            If NTSCInt(edLe_conto.Text) = 0 Then

                ' With account 0 the payment and port fields and their description labels are
                ' hidden; cmdConto is not touched on this path.
                lbPagaConto.Visible = False
                edPagaConto.Visible = False
                lbXxPagaConto.Visible = False

                lbPortoConto.Visible = False
                edPortoConto.Visible = False
                lbXxPortoConto.Visible = False

            Else
                GctlSetVisEnab(lbPagaConto, True)
                GctlSetVisEnab(edPagaConto, True)
                GctlSetVisEnab(lbXxPagaConto, True)

                GctlSetVisEnab(lbPortoConto, True)
                GctlSetVisEnab(edPortoConto, True)
                GctlSetVisEnab(lbXxPortoConto, True)

                'leggo cliente associato
                bCtrl = oMenu.ValCodiceDb(edLe_conto.Text, DittaCorrente, "ANAGRA", "N", "", dtwMycf)
                ' The fields are filled from the first ANAGRA row only when the account code is
                ' found; payment goes through NTSCInt, so an_codpag 5 shows as "5".
                If bCtrl = True Then

                    'recupero pagamento
                    edPagaConto.Text = NTSCStr(NTSCInt(dtwMycf.Rows(0)("an_codpag")))

                    'recupero porto
                    edPortoConto.Text = NTSCStr(dtwMycf.Rows(0)("an_porto"))

                    ' VB And does not short-circuit, so ValCodiceDb runs even for payment 0; the
                    ' label takes strErrore only when the code is nonzero and found in TABPAGA,
                    ' otherwise it is cleared.
                    bCtrl = (NTSCInt(edPagaConto.Text) <> 0) And _
                            oMenu.ValCodiceDb(edPagaConto.Text, DittaCorrente, "TABPAGA", "N", strErrore)
                    If bCtrl = True Then
                        lbXxPagaConto.Text = strErrore
                    Else
                        lbXxPagaConto.Text = ""
                    End If


                    ' Same check for the port code in TABPORT, looked up as a string key; a blank
                    ' port clears the label.
                    bCtrl = (Not Trim(edPortoConto.Text) = "") And _
                            oMenu.ValCodiceDb(edPortoConto.Text, DittaCorrente, "TABPORT", "S", strErrore)
                    If bCtrl = True Then
                        lbXxPortoConto.Text = strErrore
                    Else
                        lbXxPortoConto.Text = ""
                    End If

                End If

                ' cmdConto is only ever made visible here, never hidden again when the account
                ' goes back to 0.
                If oCleLead.bVisLeadConto Then
                    GctlSetVisEnab(cmdConto, True)
                End If

            End If

        Catch ex As Exception
            GestError(ex, Me)
        End Try

    End Sub

    Public Overridable Sub cmdConto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdConto.Click

        Dim strParam As String = ""

        Try

            If NTSCInt(edLe_conto.Text) = 0 Then Exit Sub


            ' For example, account 1001 gives "APRI;C;1001", the parameter string for the
            ' FRM__CLIE child.
            strParam = "APRI;C;" & edLe_conto.Text

            oMenu.RunChild("SytaVan", "FRM__CLIE", "", DittaCorrente, "", "BN__CLIE", Nothing, strParam, True, False)

        Catch Err As Exception

            GestError(Err, Me)

        End Try

    End Sub

    Public Overridable Sub NumeroPost()
        Try
            ' ceColl is hidden first and this method never shows it again; it is configured only
            ' for users whose SocialUser is "I".
            ceColl.Visible = False
            If oApp.User.SocialUser = "I" Then
                Dim cPar As New CLE__CLDP
                Dim dtPar As New DataTable
                dtPar.Columns.Add("codditt")
                dtPar.Columns.Add("spd_tipo")
                dtPar.Columns.Add("spd_int1")
                ' One-row parameter table: current company, type "L" and the lead code of the row
                ' at dcLead.Position.
                dtPar.Rows.Add(DittaCorrente, "L", NTSCInt(dsLead.Tables("LEADS").Rows(dcLead.Position)("le_codlead")))
                cPar.ctlPar1 = dtPar
                ceColl.NTSSetParam(oMenu, "", "BNCRLEAD", cPar)
            End If
        Catch Err As Exception
            GestError(Err, Me)
        End Try
    End Sub


#End Region


End Class
