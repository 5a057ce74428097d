' Drives the lead-editing form: it binds editors and labels to LEADS columns, fills three
' fixed-code combo boxes, decides which fields and toolbar buttons are enabled or shown, reacts to
' entity events and prints the current lead. SetStato is the entry point for state changes; it
' calls AbilitaControlli first and, when a record is open, AbilitaDisabilitaControlli last, so the
' latter's rules win. The enabling rules read shared state: oCleLead.bAccmod,
' oCleLead.bGestAnaExt, bNuovo and the account and destination codes typed in the form. Stampa
' saves the record through Salva before it builds the report selection.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports BaseFunzioniDelBase
Imports SytaVan.CLN__STD
Imports SytaVan.CLN_PROTOCOL
Imports SytaVan.CLE__APP
Imports SytaVan.CLE__CLASSI

Partial Public Class FRMCRLEAD
    Inherits FRM__CHIL

#Region "AbilitaDisabilitaControlli"
    ''' <summary>
    ''' Works in two passes. The first pass turns fields off according to rights and the linked
    ''' account, and nothing in it sets Enabled to True, so any field left enabled depends on what
    ''' ran before this call. The second pass depends on bNuovo and sets up the lead owner (acclead)
    ''' controls and the toolbar.
    ''' </summary>
    Overridable Public Sub AbilitaDisabilitaControlli()
        Try

            ' Without modify rights, every data editor and the new, save, open, delete, zoom and
            ' new-contact buttons are disabled. edLe_codlead, edLe_conto and edLe_coddest are not
            ' touched in this branch, unlike the next one.
            If oCleLead.bAccmod = False Then

                edLe_titolo.Enabled = False
                edLe_descr1.Enabled = False
                edLe_descr2.Enabled = False

                edLe_indir.Enabled = False
                edLe_cap.Enabled = False
                edLe_citta.Enabled = False
                edLe_prov.Enabled = False
                edLe_stato.Enabled = False

                edLe_codfis.Enabled = False
                edLe_pariva.Enabled = False
                edLe_siglaric.Enabled = False

                edLe_telef.Enabled = False
                edLe_faxtlx.Enabled = False
                edLe_cell.Enabled = False
                edLe_email.Enabled = False
                cbLe_usaem.Enabled = False
                edLe_contatt.Enabled = False
                cbLe_privacy.Enabled = False
                ckLe_contattato.Enabled = False
                ckLe_nonint.Enabled = False

                cbLe_status.Enabled = False

                edLe_zona.Enabled = False
                edLe_categ.Enabled = False
                edLe_agente.Enabled = False
                edLe_agente2.Enabled = False
                edLe_codcana.Enabled = False

                edLe_codcptr.Enabled = False
                edLe_codpartn.Enabled = False
                edLe_codperv.Enabled = False

                edLe_codling.Enabled = False

                edLe_note.Enabled = False
                edLe_abi.Enabled = False
                edLe_banc1.Enabled = False
                edLe_cab.Enabled = False
                edLe_banc2.Enabled = False

                edLe_listino.Enabled = False
                edLe_clascon.Enabled = False

                edLe_website.Enabled = False
                edLe_webuid.Enabled = False
                edLe_webpwd.Enabled = False

                edLe_note2.Enabled = False
                tlbNuovo.Enabled = False
                edLe_latitud.Enabled = False
                edLe_longitud.Enabled = False
                edLe_inlavoraz.Enabled = False
                edLe_notelead.Enabled = False
                tlbSalva.Enabled = False
                tlbApri.Enabled = False
                tlbCancella.Enabled = False
                tlbZoom.Enabled = False
                tlbNuovoContatto.Enabled = False

            Else

                ' A nonzero account code means the lead is linked to an account, so the
                ' identifying fields are locked. These include the lead code, the account and the
                ' destination. For example, text "1024" converts to 1024 and takes this branch,
                ' while a code of zero takes the Else branch.
                If CLN__STD.NTSCInt(edLe_conto.Text) <> 0 Then

                    edLe_codlead.Enabled = False
                    edLe_titolo.Enabled = False
                    edLe_descr1.Enabled = False
                    edLe_descr2.Enabled = False

                    edLe_indir.Enabled = False
                    edLe_cap.Enabled = False
                    edLe_citta.Enabled = False
                    edLe_prov.Enabled = False
                    edLe_stato.Enabled = False

                    edLe_codfis.Enabled = False
                    edLe_pariva.Enabled = False
                    edLe_siglaric.Enabled = False

                    edLe_telef.Enabled = False
                    edLe_faxtlx.Enabled = False
                    edLe_cell.Enabled = False
                    edLe_email.Enabled = False
                    cbLe_usaem.Enabled = False
                    edLe_contatt.Enabled = False
                    cbLe_privacy.Enabled = False

                    cbLe_status.Enabled = False

                    edLe_conto.Enabled = False
                    edLe_coddest.Enabled = False
                    edLe_zona.Enabled = False
                    edLe_categ.Enabled = False
                    edLe_agente.Enabled = False
                    edLe_agente2.Enabled = False
                    edLe_codcana.Enabled = False
                    edLe_codling.Enabled = False

                    edLe_note.Enabled = False
                    edLe_abi.Enabled = False
                    edLe_banc1.Enabled = False
                    edLe_cab.Enabled = False
                    edLe_banc2.Enabled = False

                    edLe_listino.Enabled = False
                    edLe_clascon.Enabled = False

                    edLe_website.Enabled = False
                    edLe_webuid.Enabled = False
                    edLe_webpwd.Enabled = False

                    edLe_note2.Enabled = False
                    edLe_latitud.Enabled = False
                    edLe_longitud.Enabled = False
                    ' The acclead label and editor are hidden here, but the bNuovo block below
                    ' shows them again for a new record.
                    lbLe_acclead.Visible = False
                    edLe_acclead.Visible = False
                    GctlSetVisEnab(edLe_notelead, False)

                    ' When a destination code is also set, the three web fields also go through
                    ' GctlSetVisEnab, on top of the plain disabling above.
                    If CLN__STD.NTSCInt(edLe_coddest.Text) <> 0 Then
                        GctlSetVisEnab(edLe_website, False)
                        GctlSetVisEnab(edLe_webuid, False)
                        GctlSetVisEnab(edLe_webpwd, False)
                    End If

                Else
                    ' With modify rights and no linked account, fields go through GctlSetVisEnab
                    ' instead of being disabled directly. ckLe_contattato, ckLe_nonint,
                    ' cbLe_status, edLe_codcptr, edLe_codpartn and edLe_codperv are not in this
                    ' list, so they keep whatever state they already had.
                    GctlSetVisEnab(edLe_titolo, False)
                    GctlSetVisEnab(edLe_descr1, False)
                    GctlSetVisEnab(edLe_descr2, False)

                    GctlSetVisEnab(edLe_indir, False)
                    GctlSetVisEnab(edLe_cap, False)
                    GctlSetVisEnab(edLe_citta, False)
                    GctlSetVisEnab(edLe_prov, False)
                    GctlSetVisEnab(edLe_stato, False)

                    GctlSetVisEnab(edLe_codfis, False)
                    GctlSetVisEnab(edLe_pariva, False)
                    GctlSetVisEnab(edLe_siglaric, False)


                    GctlSetVisEnab(edLe_telef, False)
                    GctlSetVisEnab(edLe_faxtlx, False)
                    GctlSetVisEnab(edLe_cell, False)
                    GctlSetVisEnab(edLe_email, False)
                    GctlSetVisEnab(cbLe_usaem, False)
                    GctlSetVisEnab(edLe_contatt, False)
                    GctlSetVisEnab(cbLe_privacy, False)

                    GctlSetVisEnab(edLe_zona, False)
                    GctlSetVisEnab(edLe_categ, False)
                    GctlSetVisEnab(edLe_agente, False)
                    GctlSetVisEnab(edLe_agente2, False)
                    GctlSetVisEnab(edLe_codcana, False)
                    GctlSetVisEnab(edLe_codling, False)

                    GctlSetVisEnab(edLe_note, False)

                    GctlSetVisEnab(edLe_abi, False)
                    GctlSetVisEnab(edLe_banc1, False)
                    GctlSetVisEnab(edLe_cab, False)
                    GctlSetVisEnab(edLe_banc2, False)

                    GctlSetVisEnab(edLe_listino, False)
                    GctlSetVisEnab(edLe_clascon, False)

                    GctlSetVisEnab(edLe_website, False)
                    GctlSetVisEnab(edLe_webuid, False)
                    GctlSetVisEnab(edLe_webpwd, False)


                    GctlSetVisEnab(edLe_latitud, False)
                    GctlSetVisEnab(edLe_longitud, False)
                    GctlSetVisEnab(edLe_note2, False)
                    GctlSetVisEnab(lbLe_acclead, False)
                    GctlSetVisEnab(edLe_notelead, False)
                End If

            End If

            ' For a new record, the acclead label and editor are routed with True, the assignment
            ' button is hidden and a default owner is written into edLe_acclead.
            If bNuovo Then
                GctlSetVisEnab(lbLe_acclead, True)
                GctlSetVisEnab(edLe_acclead, True)
                cmdAcclead.Visible = False
                ' Only the bit with value 32 of the company's extended-module flags is tested. For
                ' example, 36 And 32 = 32 runs the CRM user check, while 4 And 32 = 0 falls back
                ' to the business setting.
                If (oMenu.ModuliExtDittaDitt(DittaCorrente) And 32) <> 0 Then
                    Dim bIsUtenteCrm As Boolean = False
                    Dim sDefaultCrmUser As String = ""
                    Dim sDefaultQuoUser As String = ""
                    Dim sIdProfiloCrm As String = ""
                    Dim sProfiloQuo As String = ""
                    ' If the current user is a CRM user, the user's own name becomes the owner.
                    ' Otherwise the UtentePredefinitoCrm option is read, with "Admin" as the
                    ' default. The ByRef outputs filled by IsCrmUser are not read afterwards in
                    ' this method.
                    If oMenu.IsCrmUser(DittaCorrente, bIsUtenteCrm, sDefaultCrmUser, sDefaultQuoUser, sIdProfiloCrm, sProfiloQuo) Then
                        edLe_acclead.Text = oApp.User.Nome
                    Else
                        edLe_acclead.Text = oMenu.GetSettingBus("BS--CLIE", "OPZIONI", ".", "UtentePredefinitoCrm", "Admin", " ", "Admin")
                    End If
                Else
                    edLe_acclead.Text = oMenu.GetSettingBus("BS--CLIE", "OPZIONI", ".", "UtentePredefinitoCrm", "Admin", " ", "Admin")
                End If
                ' A record that has not been saved yet cannot be deleted, printed or extended, so
                ' these toolbar actions are switched off.
                tlbCancella.Enabled = False

                tlbEstensioni.Enabled = False
                tlbOle.Enabled = False
                tlbDatiAssistenza.Enabled = False
                tlbContatti.Enabled = False
                tlbInternet.Enabled = False

                tlbStampa.Enabled = False
                tlbStampaVideo.Enabled = False
            Else
                ' For an existing record, the acclead label is hidden, while the change button
                ' stays reachable through GctlSetVisEnab.
                lbLe_acclead.Visible = False
                GctlSetVisEnab(cmdAcclead, True) ' i consulenti devono poter cambiare l'acclead
                GctlSetVisEnab(tlbCancella, False)

                ' The extensions button is routed only when extended master-data handling is on.
                ' Otherwise it is disabled and its keyboard shortcut is cleared too.
                If oCleLead.bGestAnaExt Then
                    GctlSetVisEnab(tlbEstensioni, True)
                Else
                    tlbEstensioni.Enabled = False
                    tlbEstensioni.ItemShortcut = Nothing
                End If

                GctlSetVisEnab(tlbOle, False)
                GctlSetVisEnab(tlbDatiAssistenza, False)
                GctlSetVisEnab(tlbContatti, False)
                GctlSetVisEnab(tlbInternet, False)
                GctlSetVisEnab(tlbStampa, False)
                GctlSetVisEnab(tlbStampaVideo, False)
            End If


        Catch Err As Exception
            ' Any exception goes to GestError with the form, the application error info and the
            ' log file. The steps after the one that failed are skipped.
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
#End Region 'AbilitaDisabilitaControlli

#Region "Bindcontrols"
    ''' <summary>
    ''' Binding is rebuilt from scratch: the old bindings are cleared first, each control gets its
    ''' column, and the whole set is attached to dcLead in one call at the end. Code editors bound
    ''' to le_ columns are paired with labels bound to the matching xx_ column.
    ''' </summary>
    Overridable Public Sub Bindcontrols()
        Try

            ' Clearing first means a repeated call starts from no bindings, rather than adding a
            ' second set on top of the existing ones.
            NTSFormClearDataBinding(Me)

            ' NTSDbField values take the form "TABLE.column". They only take effect when
            ' NTSFormAddDataBinding runs at the end, so new fields must be set above it.
            edLe_codlead.NTSDbField = "LEADS.le_codlead"

            edLe_titolo.NTSDbField = "LEADS.le_titolo"

            edLe_descr1.NTSDbField = "LEADS.le_descr1"
            edLe_descr2.NTSDbField = "LEADS.le_descr2"
            edLe_indir.NTSDbField = "LEADS.le_indir"
            edLe_cap.NTSDbField = "LEADS.le_cap"
            edLe_citta.NTSDbField = "LEADS.le_citta"
            edLe_prov.NTSDbField = "LEADS.le_prov"
            edLe_stato.NTSDbField = "LEADS.le_stato"
            ' Labels named lbXx_ read the xx_ columns of the same LEADS source, so they refresh
            ' together with their le_ editor when the current row changes.
            lbXx_stato.NTSDbField = "LEADS.xx_stato"

            edLe_codfis.NTSDbField = "LEADS.le_codfis"
            edLe_pariva.NTSDbField = "LEADS.le_pariva"
            edLe_siglaric.NTSDbField = "LEADS.le_siglaric"


            edLe_telef.NTSDbField = "LEADS.le_telef"
            edLe_faxtlx.NTSDbField = "LEADS.le_faxtlx"
            edLe_cell.NTSDbField = "LEADS.le_cell"
            edLe_email.NTSDbField = "LEADS.le_email"
            cbLe_usaem.NTSDbField = "LEADS.le_usaem"
            edLe_contatt.NTSDbField = "LEADS.le_contatt"
            cbLe_privacy.NTSDbField = "LEADS.le_privacy"
            ' Check boxes are bound through their NTSText member, not directly.
            ckLe_contattato.NTSText.NTSDbField = "LEADS.le_contattato"
            ckLe_nonint.NTSText.NTSDbField = "LEADS.le_nonint"
            edLe_latitud.NTSDbField = "LEADS.le_latitud"
            edLe_longitud.NTSDbField = "LEADS.le_longitud"
            edLe_inlavoraz.NTSDbField = "LEADS.le_inlavoraz"

            cbLe_status.NTSDbField = "LEADS.le_status"

            edLe_conto.NTSDbField = "LEADS.le_conto"
            lbXx_conto.NTSDbField = "LEADS.xx_conto"
            edLe_coddest.NTSDbField = "LEADS.le_coddest"
            lbXx_coddest.NTSDbField = "LEADS.xx_coddest"

            edLe_zona.NTSDbField = "LEADS.le_zona"
            lbXx_zona.NTSDbField = "LEADS.xx_zona"
            edLe_categ.NTSDbField = "LEADS.le_categ"
            lbXx_categ.NTSDbField = "LEADS.xx_categ"
            edLe_zona.NTSDbField = "LEADS.le_zona"
            lbXx_zona.NTSDbField = "LEADS.xx_zona"
            edLe_agente.NTSDbField = "LEADS.le_agente"
            lbXx_agente.NTSDbField = "LEADS.xx_agente"
            edLe_agente2.NTSDbField = "LEADS.le_agente2"
            lbXx_agente2.NTSDbField = "LEADS.xx_agente2"
            edLe_codcana.NTSDbField = "LEADS.le_codcana"
            lbXx_codcana.NTSDbField = "LEADS.xx_codcana"
            edLe_codcptr.NTSDbField = "LEADS.le_codcptr"
            lbXx_codcptr.NTSDbField = "LEADS.xx_codcptr"
            edLe_codpartn.NTSDbField = "LEADS.le_codpartn"
            lbXx_codpartn.NTSDbField = "LEADS.xx_codpartn"
            edLe_codperv.NTSDbField = "LEADS.le_codperv"
            lbXx_codperv.NTSDbField = "LEADS.xx_codperv"
            edLe_codling.NTSDbField = "LEADS.le_codling"
            lbXx_codling.NTSDbField = "LEADS.xx_codling"
            edLe_note.NTSDbField = "LEADS.le_note"
            edLe_abi.NTSDbField = "LEADS.le_abi"
            edLe_banc1.NTSDbField = "LEADS.le_banc1"
            edLe_cab.NTSDbField = "LEADS.le_cab"
            edLe_banc2.NTSDbField = "LEADS.le_banc2"

            edLe_listino.NTSDbField = "LEADS.le_listino"
            lbXx_listino.NTSDbField = "LEADS.xx_listino"
            edLe_clascon.NTSDbField = "LEADS.le_clascon"
            lbXx_clascon.NTSDbField = "LEADS.xx_clascon"

            edLe_codling.NTSDbField = "LEADS.le_codling"

            edLe_website.NTSDbField = "LEADS.le_website"
            edLe_webuid.NTSDbField = "LEADS.le_webuid"
            edLe_webpwd.NTSDbField = "LEADS.le_webpwd"

            edLe_codcamp.NTSDbField = "LEADS.le_codcamp"
            lbXx_codcamp.NTSDbField = "LEADS.xx_codcamp"

            edLe_capogruppo.NTSDbField = "LEADS.le_capogruppo"
            lbXx_capogruppo.NTSDbField = "LEADS.xx_capogruppo"

            edLe_codstco.NTSDbField = "LEADS.le_codstco"
            lbXx_codstco.NTSDbField = "LEADS.xx_codstco"

            edLe_note2.NTSDbField = "LEADS.le_note2"

            edLe_notelead.NTSDbField = "LEADS.le_notelead"

            ' dcLead is the single data source for every field named above. A control whose
            ' NTSDbField is not set before this call is not bound.
            NTSFormAddDataBinding(dcLead, Me)
        Catch Err As Exception
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
#End Region 'BindControls

#Region "CaricaCombo"
    ''' <summary>
    ''' Builds three in-memory tables with a "cod" value column and a "val" display column. Through
    ''' the bindings set up in Bindcontrols, the LEADS field stores the code and the combo shows the
    ''' text. AcceptChanges leaves the rows in the unchanged state.
    ''' </summary>
    Overridable Public Sub CaricaCombo()
        Try
            Dim dt As DataTable


            dt = New DataTable
            dt.Columns.Add("cod", GetType(System.String))
            dt.Columns.Add("val", GetType(System.String))
            dt.Rows.Add("H", "HylaFAX")
            dt.Rows.Add("N", "Microsoft Fax")
            dt.Rows.Add("S", "E-mail Internet")
            dt.Rows.Add("W", "WinFax PRO Symantec")
            dt.Rows.Add("X", "Fax service Win XP/2003")
            dt.Rows.Add("Z", "Zetafax MAPI")
            dt.AcceptChanges()
            ' le_usaem holds a one-letter code. For example, a stored "S" is shown as "E-mail
            ' Internet".
            cbLe_usaem.DataSource = dt
            cbLe_usaem.ValueMember = "cod"
            cbLe_usaem.DisplayMember = "val"

            Dim dt2 As DataTable

            dt2 = New DataTable
            dt2.Columns.Add("cod", GetType(System.String))
            dt2.Columns.Add("val", GetType(System.String))
            ' The undefined privacy state is stored as a single space, not as an empty string, so
            ' the stored value must be a space to match this row.
            dt2.Rows.Add(" ", "(Non definita)")
            dt2.Rows.Add("N", "Non concessa")
            dt2.Rows.Add("S", "Concessa")
            dt2.AcceptChanges()
            cbLe_privacy.DataSource = dt2
            cbLe_privacy.ValueMember = "cod"
            cbLe_privacy.DisplayMember = "val"

            Dim dt3 As DataTable

            dt3 = New DataTable
            dt3.Columns.Add("cod", GetType(System.String))
            dt3.Columns.Add("val", GetType(System.String))
            dt3.Rows.Add("A", "Attivo")
            dt3.Rows.Add("I", "Inattivo")
            dt3.Rows.Add("P", "Potenziale")
            dt3.AcceptChanges()
            cbLe_status.DataSource = dt3
            cbLe_status.ValueMember = "cod"
            cbLe_status.DisplayMember = "val"


        Catch Err As Exception
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
#End Region 'CaricaCombo

#Region "GestisciEventiEntity"
    ''' <summary>
    ''' Returns at once unless IsMyThrowRemoteEvent allows the event, and then runs the base
    ''' handler. The base call sits outside the Try, so its exceptions are not caught by this
    ''' method's handler.
    ''' </summary>
    Public Overrides Sub GestisciEventiEntity(ByVal sender As Object, ByRef e As SytaVan.NTSEventArgs)
        Dim index As Integer = 0
        Dim eventi() As String
        Dim myevent As String

        If Not IsMyThrowRemoteEvent() Then
            Exit Sub
        End If

        MyBase.GestisciEventiEntity(sender, e)

        Try
            ' Each event code is its first 10 characters. Shorter strings are ignored.
            If e.TipoEvento.Length < 10 Then
                Exit Sub
            End If

            ' Several codes can arrive joined by "|". For example, "ABCDEFGHIJXY|KLMNOPQRST"
            ' splits into two items, and Left keeps "ABCDEFGHIJ" and "KLMNOPQRST". An item shorter
            ' than 10 characters is kept whole.
            eventi = e.TipoEvento.Split("|"c)
            For index = 0 To eventi.Length - 1
                myevent = Strings.Left(eventi(index), 10)
            Next
        Catch Err As Exception
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
#End Region

#Region "SetStato"
    ''' <summary>
    ''' AbilitaControlli runs first on every state change, then the nStato branch adjusts tabs and
    ''' toolbar buttons. For an open record, AbilitaDisabilitaControlli runs last, so its toolbar
    ''' decisions, such as disabling delete and print for a new record, override the ones made here.
    ''' </summary>
    Overridable Public Sub SetStato(ByVal nStato As Integer)
        Try
            AbilitaControlli()

            ' No record open (gOpNessuna) clears bNew, hides the tabs, disables the toolbar and
            ' hides the acclead controls.
            If nStato = gOpNessuna Then
                oCleLead.bNew = False

                tsLead.Visible = False

                GctlSetVisEnab(tlbNuovo, False)
                GctlSetVisEnab(tlbApri, False)
                tlbSalva.Enabled = False
                tlbRipristina.Enabled = False
                tlbCancella.Enabled = False
                tlbZoom.Enabled = False
                tlbEstensioni.Enabled = False
                tlbOle.Enabled = False
                tlbDatiAssistenza.Enabled = False
                tlbContatti.Enabled = False
                tlbInternet.Enabled = False

                GctlSetVisEnab(tlbApriFittizio, False)
                tlbStampa.Enabled = False
                tlbEmailScambiate.Enabled = False
                tlbStampaVideo.Enabled = False


                lbLe_acclead.Visible = False
                edLe_acclead.Visible = False
                cmdAcclead.Visible = False
                ' The tools button exists in this handling only when IsBis is true, so it is
                ' touched only then.
                If CLN__STD.IsBis Then
                    GctlSetVisEnab(tlbStrumenti, False)
                End If
            Else
                ' Opening a record always resets the tab control to its first page before it is
                ' shown.
                tsLead.SelectedTabPageIndex = 0
                GctlSetVisEnab(tsLead, True)
                tlbNuovo.Enabled = False
                tlbApri.Enabled = False
                GctlSetVisEnab(tlbSalva, False)
                GctlSetVisEnab(tlbRipristina, False)
                ' Delete is routed only for an existing record. For a new one,
                ' AbilitaDisabilitaControlli disables it later.
                If Not bNuovo Then GctlSetVisEnab(tlbCancella, False)
                GctlSetVisEnab(tlbZoom, False)
                ' The extensions button is routed only when extended handling is on, which matches
                ' the rule in AbilitaDisabilitaControlli.
                If oCleLead.bGestAnaExt Then GctlSetVisEnab(tlbEstensioni, False)
                GctlSetVisEnab(tlbOle, False)
                GctlSetVisEnab(tlbDatiAssistenza, False)
                GctlSetVisEnab(tlbContatti, False)
                GctlSetVisEnab(tlbInternet, False)
                tlbApriFittizio.Enabled = False
                GctlSetVisEnab(tlbStampa, False)
                GctlSetVisEnab(tlbStampaVideo, False)
                GctlSetVisEnab(tlbEmailScambiate, False)
                AbilitaDisabilitaControlli()
                If CLN__STD.IsBis Then
                    tlbStrumenti.Enabled = False
                End If
            End If

        Catch Err As Exception
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
#End Region 'SetStato

    ''' <summary>
    ''' Prints the current lead to the destination in nDestin. The record is saved first, and
    ''' printing stops if Salva returns False. ReportPEInit returns a two-dimensional array with one
    ''' column per report, starting at index 1. Row 0 holds the handle, row 2 a selection formula,
    ''' rows 3-12 formula names and rows 13-22 their expressions.
    ''' </summary>
    Overridable Public Sub Stampa(ByVal nDestin As Integer)
        Dim nHand As Integer = 0
        Dim sSQL As String = ""
        Dim RetVal As Object
        Try
            If Not Salva(False) Then Exit Sub
            ' Restricts the report to the current company and lead. For example, lead code text
            ' "125" ends the formula with "And {leads.le_codlead} = 125".
            sSQL = "{leads.codditt} = " & ConvStrRpt(DittaCorrente) & " And {leads.le_codlead} = " & CLN__STD.NTSCInt(edLe_codlead.Text)


            RetVal = oMenu.ReportPEInit(oApp.Ditta, Me, "BSCRLEAD", "Reports1", " ", 0, nDestin, "BSCRLEAD.RPT", False, "Stampa dati Leads", False)
            ' A Nothing result means no report was set up, so nothing is printed.
            If RetVal Is Nothing Then Exit Sub
            Dim nParam As Integer
            Dim xx As Integer

            ' The loop runs from 1 to the upper bound of dimension 2. Column 1 gets the lead
            ' selection directly. Later columns get their own row-2 formula, resolved by
            ' CrpeResolveFormula against sSQL, but only when that formula is not blank.
            For nParam = 1 To UBound(CType(RetVal, Array), 2)
                If nParam = 1 Then
                    nHand = oMenu.PESetSelectionFormula(CLN__STD.NTSCInt(CType(RetVal, Array).GetValue(0, nParam)), sSQL)
                    nHand = oMenu.ReportPEVai(CLN__STD.NTSCInt(CType(RetVal, Array).GetValue(0, nParam)))
                Else
                    If Trim(CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(2, nParam))) <> "" Then nHand = oMenu.PESetSelectionFormula(CLN__STD.NTSCInt(CType(RetVal, Array).GetValue(0, nParam)), CrpeResolveFormula(Me, CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(2, nParam)), sSQL))
                    ' Each formula name in rows 3-12 is paired with the expression ten rows below
                    ' it. For example, the name in row 3 takes its expression from row 13. Blank
                    ' names are skipped.
                    For xx = 3 To 12
                        If Trim(CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(xx, nParam))) <> "" Then nHand = oMenu.PESetFormula(CInt(CType(RetVal, Array).GetValue(0, nParam)), CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(xx, nParam)), CrpeResolveFormula(Me, CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(xx + 10, nParam)), ""))
                    Next
                    nHand = oMenu.ReportPEVai(CLN__STD.NTSCInt(CType(RetVal, Array).GetValue(0, nParam)))
                End If
            Next
        Catch Err As Exception
            ' Errors from saving or from the report calls are logged through GestError, and
            ' printing ends at the failing step.
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
End Class
