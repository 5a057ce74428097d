' Event handlers for the lead maintenance form: control setup, form lifecycle and toolbar buttons.
' Load configures the editors, reads program options and decodes the caller's parameter string
' into lCodlead. On first activation, lCodlead decides between starting a new lead and opening an
' existing one. Toolbar handlers pass the work to Apri, Salva, Stampa and the oCleLead business
' object, whose bNew and bHasChanges flags they both read and set. When another program opened the
' form (oCallParams set), restore, delete and close end by closing the form, and closing returns
' the saved lead code in oCallParams.dPar1.
Imports DevExpress.XtraBars

Imports SytaVan.CLN__STD
Imports SytaVan.CLS__STD
Imports SytaVan.CLT__STD
Imports SytaVan.CLA__STD
Imports SytaVan.CLU__STD
Imports SytaVan.CLI__STD
Imports SytaVan.CLC__STD
Partial Public Class FRMCRLEAD
    Inherits FRM__CHIL

#Region " Declare variables and objects"
    '
    '
    '

#End Region

#Region "Form"
    ''' <summary>
    ''' Configures every editor on the form and then runs the script hook. InitControlsBeginEndInit
    ''' brackets the work with False before and True after. The closing call sits outside the Try,
    ''' so it still runs after an error has been reported by GestError.
    ''' </summary>
    Public Overridable Sub InitControls()
        InitControlsBeginEndInit(Me, False)
        Try
            Try
                ' A missing image file only leaves a button without an icon.
                tlbNuovo.GlyphPath = oApp.ChildImageDir & "\new.gif"
                tlbApri.GlyphPath = oApp.ChildImageDir & "\open.gif"
                tlbSalva.GlyphPath = oApp.ChildImageDir & "\save.gif"
                tlbRipristina.GlyphPath = oApp.ChildImageDir & "\restore.gif"
                tlbCancella.GlyphPath = oApp.ChildImageDir & "\delete.gif"
                tlbZoom.GlyphPath = oApp.ChildImageDir & "\zoom.gif"
                tlbStampa.GlyphPath = oApp.ChildImageDir & "\print.gif"
                tlbStampaVideo.GlyphPath = oApp.ChildImageDir & "\preview.gif"
                tlbGuida.GlyphPath = oApp.ChildImageDir & "\help.gif"
                tlbEsci.GlyphPath = oApp.ChildImageDir & "\exit.gif"
            Catch ex As Exception
            End Try
            ' Called after the glyph block, so the tooltips are set up even when assigning an icon
            ' path failed.
            tlbMain.NTSSetToolTip()

            ' Each caption is fetched through oApp.Tr with a numeric key, and the Italian text is
            ' used as the fallback. Editors set up with NTSSetParamTabe take a table-lookup
            ' argument in place of the other settings.
            edLe_codlead.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000001, "ID Lead"), "0", -1)
            edLe_titolo.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000002, "Titolo"), 8, True)
            edLe_descr1.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000003, "Ragione sociale"), 50, False)
            edLe_descr2.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000004, "Ragione sociale (seguito)"), 50, True)
            edLe_indir.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000005, "Indirizzo"), 70, True)
            edLe_cap.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000006, "C.A.P."), 9, True)
            edLe_citta.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000007, "Città"), 50, True)
            edLe_prov.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000008, "Provincia"), 2, True)
            edLe_stato.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000009, "Stato"), 264, True)
            edLe_codfis.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000010, "Codice Fiscale"), 16, True)
            edLe_pariva.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000011, "Partita Iva"), 11, True)
            edLe_siglaric.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000012, "Sigla di ricerca"), 15, True)
            edLe_telef.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000013, "Telefono"), 18, True)
            edLe_faxtlx.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000014, "Fax"), 18, True)
            edLe_cell.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000015, "Cellulare"), 18, True)
            edLe_email.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000016, "E-mail"), 100, True)
            cbLe_usaem.NTSSetParam(oApp.Tr(Me, 128892600000000017, "Mod. corrisp."), "S")
            edLe_contatt.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000018, "Contatto"), 30, True)
            cbLe_privacy.NTSSetParam(oApp.Tr(Me, 128892600000000019, "Aut. privacy"), " ")
            edLe_latitud.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000020, "Latitudine"), 20, True)
            edLe_longitud.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000021, "Longitudine"), 20, True)
            edLe_inlavoraz.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000022, "In lavorazione"), 30, True)
            cbLe_status.NTSSetParam(oApp.Tr(Me, 128892600000000023, "Status"), "P")
            edLe_acclead.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000024, "Operat. associato"), 19, True)
            edLe_conto.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000025, "Conto"), 1)
            edLe_coddest.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000026, "Destinazione diversa"), 2)
            edLe_zona.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000027, "Zona"), 3)
            edLe_categ.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000028, "Categoria"), 4)
            edLe_agente.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000029, "Agente 1"), 5)
            edLe_agente2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000030, "Agente 2"), 5)
            edLe_codcana.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000031, "Canale di vendita"), 6)
            edLe_codcptr.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000032, "Concorrente principale"), 7)
            edLe_codpartn.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000033, "Partner"), 8)
            edLe_codperv.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000034, "Modalità di acquisizione"), 9)
            edLe_codling.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000035, "Lingua"), 10)
            edLe_listino.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000036, "Listino"), 11)
            edLe_clascon.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000037, "Classe di sconto"), 12)
            edLe_codcamp.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000038, "Campagna"), 13)
            edLe_capogruppo.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000039, "Lead capogruppo"), 14)
            edLe_codstco.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892600000000040, "Status Commerciale"), 15)
            edLe_note.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000041, "Note"), 100, True)
            edLe_abi.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000042, "ABI Banca"), "0", 0, 99999)
            edLe_banc1.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000043, "Banca"), 50, True)
            edLe_cab.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000044, "CAB Filiale"), "0", 0, 99999)
            edLe_banc2.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000045, "Filiale"), 50, True)
            edLe_website.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000046, "Web-site"), 100, True)
            edLe_webuid.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000047, "UserID Web-site"), 30, True)
            edLe_webpwd.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000048, "Password Web-site"), 30, True)
            edLe_note2.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000049, "Note"), 0, True)
            edLe_notelead.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000050, "Note lead"), 0, True)
            ' Runs after all standard settings, so a script for this form sees the controls
            ' already configured and can change them.
            NTSScriptExec("InitControls", Me, Nothing)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        InitControlsBeginEndInit(Me, True)
    End Sub

    ''' <summary>
    ''' Order matters here: the company is given to oCleLead before the controls and combos are
    ''' loaded, and lCodlead is decoded here for FRMCRLEAD_ActivatedFirst to use later. If the
    ''' parameter string is too short for its Substring, the exception goes to GestError and the
    ''' remaining setup in this method is skipped.
    ''' </summary>
    Public Overridable Sub FRMCRLEAD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            oCleLead.strDittaCorrente = DittaCorrente
            Call InitControls()
            Call CaricaCombo()
            '
            bUsaMailIntegrata = CBool(oMenu.GetSettingBus("OPZIONI", ".", ".", "UsaEmailIntegrata", "0", "", "0"))
            strCreaAttivitàInvioEmail = oMenu.GetSettingBus("OPZIONI", ".", ".", "CreaAttivitàInvioEmail", "P", "", "P")
            '
            If bUsaMailIntegrata Then
                tlbEmailScambiate.Enabled = True
                tlbEmailScambiate.Visible = True
            Else
                tlbEmailScambiate.Enabled = False
                tlbEmailScambiate.Visible = False
            End If
            '
            If Not oCallParams Is Nothing AndAlso oCallParams.strParam <> "" Then
                ' The string only needs to contain APRI or NUOV somewhere, in any case. The lead
                ' code is then read from character 5 onward, so "APRI;000000042" gives 42.
                If oCallParams.strParam.IndexOf("APRI", StringComparison.CurrentCultureIgnoreCase) > -1 _
                OrElse oCallParams.strParam.IndexOf("NUOV", StringComparison.CurrentCultureIgnoreCase) > -1 _
               Then
                    lCodlead = NTSCInt(oCallParams.strParam.Substring(5))
                Else
                    ' With no keyword, the code must sit in the first nine characters, so
                    ' "000000042;..." gives 42.
                    lCodlead = NTSCInt(oCallParams.strParam.Substring(0, 9))
                End If
            End If
            '
            Call GctlSetRoules()
            ' Roles are applied before the form is put into the idle state, so the state change
            ' sees the final control permissions.
            Call SetStato(gOpNessuna)
            '
            oCleLead.bNonProporreSiglaRic = CBool(oMenu.GetSettingBus("BSCRGLEA", "OPZIONI", ".", "NonProporreSiglaRic", "0", " ", "0"))
            oCleLead.bDisattivaMessaggioPrivacy = CBool(oMenu.GetSettingBus("BSCRGLEA", "OPZIONI", ".", "DisattivaMessaggioPrivacy", "0", " ", "0"))
            oCleLead.bGestAnaExt = CBool(oMenu.GetSettingBus("BS--CLIE", "OPZIONI", ".", "GestAnaExt", "0", " ", "0"))
            ' The user-level section (OPZIONIUT) is read first. Only when it yields False does the
            ' general OPZIONI value get a chance to turn the option on.
            oCleLead.bVisLeadConto = CBool(oMenu.GetSettingBus("BSCRLEAD", "OPZIONIUT", ".", "VisLeadConto", "0", " ", "0"))
            If Not oCleLead.bVisLeadConto Then
                oCleLead.bVisLeadConto = CBool(oMenu.GetSettingBus("BSCRLEAD", "OPZIONI", ".", "VisLeadConto", "0", " ", "0"))
            End If
            '
            If oApp.oGvar.strSconClCliDaList = "S" Then
                lbLe_clascon.Visible = False
                edLe_clascon.Visible = False
                lbXx_clascon.Visible = False
            End If
            '
            If Not oCleLead.VerificaEstensioni Then
                Exit Sub
            End If
            '
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs once the form is shown. A lead code of 0 starts a new lead, filled from the
    ''' organisation row passed in ctlPar1 when there is one. A non-zero code together with a
    ''' non-empty parameter opens that lead. With no oCallParams, the form waits for the user.
    ''' </summary>
    Public Overridable Sub FRMCRLEAD_ActivatedFirst(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ActivatedFirst
        Try
            If Not oCallParams Is Nothing Then
                If lCodlead = 0 Then
                    Call tlbNuovo_ItemClick(Nothing, Nothing)
                    If Not oCallParams.ctlPar1 Is Nothing Then
                        ' Must follow tlbNuovo_ItemClick, because it writes into row 0 of the
                        ' LEADS table that the new-lead path has just created.
                        Call oCleLead.CopiaOrganizzazioneSuLead(dsLead.Tables("LEADS").Rows(0), CType(oCallParams.ctlPar1, DataRow))
                    End If
                ElseIf oCallParams.strParam <> "" Then
                    Call tlbApri_ItemClick(Nothing, Nothing)
                End If
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Applies only when the lead panel is visible and another program is waiting for a result.
    ''' dPar1 is cleared first, so a caller reads 0 unless an existing lead remains on screen.
    ''' </summary>
    Public Overridable Sub FRMCRLEAD_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If tsLead.Visible And Not oCallParams Is Nothing Then
                oCallParams.dPar1 = 0
                ' Salva(True) returning False cancels the close, which keeps unsaved edits from
                ' being lost.
                If Not Salva(True) Then
                    e.Cancel = True
                End If
                ' For a lead that is no longer new, the code in the ID editor is handed back to
                ' the caller in dPar1.
                If Not bNuovo Then
                    oCallParams.dPar1 = NTSCInt(edLe_codlead.Text)
                End If
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the binding source and the dataset. Any error here is swallowed, because the form
    ''' is already closed.
    ''' </summary>
    Public Overridable Sub FRMCRLEAD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            dcLead.Dispose()
            dsLead.Dispose()
        Catch
        End Try
    End Sub
#End Region

#Region " Gestione delle ToolBar "
    ''' <summary>
    ''' bNew is set before Apri so the business object treats the load as a new record. Defaults are
    ''' applied only after Apri succeeds, so they fill the fresh row.
    ''' </summary>
    Public Overridable Sub tlbNuovo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick
        Try
            oCleLead.bNew = True
            If Not Apri(True, True, False) Then Exit Sub
            Call GctlApplicaDefaultValue(False)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the new-lead path, except with bNew False and Apri's first argument False, and no
    ''' defaults are applied.
    ''' </summary>
    Public Overridable Sub tlbApri_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbApri.ItemClick
        Try
            oCleLead.bNew = False
            If Not Apri(False, True, False) Then Exit Sub
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbApriFittizio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbApriFittizio.ItemClick
        Try
            oCleLead.bNew = False
            ' Puts -1 into the ID editor before calling Apri with its second argument False,
            ' unlike the normal open button.
            edLe_codlead.TextInt = -1
            If Not Apri(False, False, False) Then Exit Sub
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' The result of Salva is ignored here, because the save path itself reports any problem.
    ''' </summary>
    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            Call Salva(False)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Discards the pending edits. When the form serves a caller, the form then closes.
    ''' </summary>
    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Dim bFocused As Boolean = False
        Dim dRes As System.Windows.Forms.DialogResult
        '
        Try
            ' With nothing changed, the lead is reloaded and the form goes idle without asking for
            ' confirmation.
            If Not oCleLead.bHasChanges Then
                Call oCleLead.RipristinaLead()
                Call SetStato(gOpNessuna)
                If Not oCallParams Is Nothing Then Me.Close()
                Exit Sub
            End If
            '
            'richiesta conferma
            If Not sender Is Nothing Then
                ' A click from the toolbar (sender set) asks the user, with Yes as the default.
                ' Internal calls that pass Nothing skip the question and restore directly.
                dRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128892742049205521, "Ripristinare le modifiche apportate?"))
            Else
                dRes = DialogResult.Yes
            End If
            '
            Select Case dRes
                ' Only No and Yes are handled. Any other result leaves the form untouched.
                Case DialogResult.No : Exit Sub
                Case DialogResult.Yes
                    Call oCleLead.RipristinaLead()
                    Call SetStato(gOpNessuna)
                    If Not oCallParams Is Nothing Then Me.Close()
            End Select
        '
        Catch ex As Exception
            If bFocused Then
                Call NTSFormAddDataBinding(dcLead, Me)
            End If
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the lead shown in the ID editor after two gates. IsLeadDeletable returns False with
    ''' the reason in strMsg, which is then shown to the user. After that, a confirmation defaults
    ''' to No. The form is reset only if CancellaLead reports success.
    ''' </summary>
    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick
        Dim bFocused As Boolean = False
        '
        Try
            '
            If Not oCleLead.IsLeadDeletable(NTSCInt(edLe_codlead.Text), strMsg) Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128913430093523975, strMsg))
                Exit Sub
            End If
            '
            dRes = oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 128913430892742725, "Confermare la cancellazione del Lead e degli eventuali contatti collegati?"))
            If dRes = DialogResult.No Then Exit Sub
            '
            If Not oCleLead.CancellaLead(NTSCInt(edLe_codlead.Text)) Then Exit Sub
            ' Returns the form to the idle state and, when a caller opened it, closes it, since
            ' the lead it was handling no longer exists.
            Call SetStato(gOpNessuna)
            If Not oCallParams Is Nothing Then Me.Close()
            '
        Catch ex As Exception
            If bFocused Then
                Call NTSFormAddDataBinding(dcLead, Me)
            End If
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' Restores the cursor on every exit path, including early exits and errors.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens a lookup for the editor that has focus. City and postal code share a lookup of
    ''' municipalities that fills three fields at once. The commercial-status field uses its own
    ''' lookup. Every other field goes to the standard lookup. Focus then returns to the control
    ''' found at the start.
    ''' </summary>
    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
        '
        Dim dtRet As New DataTable
        Dim myParam As New CLE__PATB
        Dim cFind As Control
        Dim strReturnValue As String = ""

        '
        Try
            '
            cFind = Me.NTSFindControlForZoom
            ' With no control eligible for a lookup, nothing happens.
            If cFind Is Nothing Then Exit Sub
            '
            If edLe_citta.ContainsFocus Or edLe_cap.ContainsFocus Then
                '
                NTSZOOM.strIn = ""
                NTSZOOM.ZoomStrIn("ZOOMCOMUNI", DittaCorrente, myParam)
                ' A blank result means the user cancelled the lookup, so no field is changed.
                If NTSZOOM.strIn.Trim = "" Then Exit Sub
                '
                If Not oMenu.ValCodiceDb(NTSZOOM.strIn, DittaCorrente, "COMUNI", "S", strReturnValue, dtRet, "", "", "") Then
                    ' The chosen code was not confirmed by ValCodiceDb, so the postal code, city
                    ' and province keep their values.
                    oApp.MsgBoxErr(oApp.Tr(Me, 129313465215323626, "Codice comune inesistente"))
                Else
                    ' All three values come from the first row returned by ValCodiceDb, so picking
                    ' a municipality overwrites any postal code, city or province typed by hand.
                    edLe_cap.NTSTextDB = NTSCStr(dtRet.Rows(0)("co_cap"))
                    edLe_citta.NTSTextDB = NTSCStr(dtRet.Rows(0)("co_denom"))
                    edLe_prov.NTSTextDB = NTSCStr(dtRet.Rows(0)("co_prov"))
                End If
                '
            ElseIf edLe_codstco.Focused Then
                '
                myParam.strTipo = "L"
                ' The lookup starts from the current code, with strTipo "L" set in myParam.
                NTSZOOM.strIn = edLe_codstco.Text
                NTSZOOM.ZoomStrIn("ZOOMTABSTCO", DittaCorrente, myParam)
                ' The field is written only when the lookup returns a different code.
                If NTSZOOM.strIn <> edLe_codstco.Text Then
                    edLe_codstco.NTSTextDB = NTSZOOM.strIn
                End If
                '
            Else
                '
                Call Me.NTSCallStandardZoom()

            End If
            '
            cFind.Focus()
            '
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the extended-data form on the ANAEXT table of dsAnaext. The new-record flag and
    ''' whether the lead has an account (non-zero Conto) are passed along with it.
    ''' </summary>
    Public Overridable Sub tlbEstensioni_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEstensioni.ItemClick
        Dim oCallPar As New CLE__CLDP
        '
        Try
            '
            oCallPar.Ditta = DittaCorrente
            oCallPar.bAddNew = oCleLead.bNew
            oCallPar.strNomProg = "BNCRLEAD"
            oCallPar.strPar1 = "L"
            oCallPar.dPar1 = 0
            ' The DataTable object itself is handed over, so whatever the child form does to it is
            ' held in dsAnaext.
            oCallPar.ctlPar1 = dsAnaext.Tables("ANAEXT")
            oCallPar.bPar1 = NTSCInt(edLe_conto.Text) <> 0
            ' The extension form is opened by RunChild. This method continues only after that call
            ' returns.
            oMenu.RunChild("SytaVan", "FRM__ANEX", "", DittaCorrente, "", "BN__ANEX", oCallPar, "", True, True)
            ' Visiting the extensions is recorded, and the lead is marked as changed whatever
            ' happened there. A later restore or close therefore treats the form as modified.
            bEntratoInAnaext = True
            oCleLead.bHasChanges = True
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbOle_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbOle.ItemClick
        Dim strParam As String = ""
        '
        Try
            '
            If oCleLead.bNew Then
                ' Linked objects are keyed on the saved lead code, so a lead that has not been
                ' saved yet is refused.
                oApp.MsgBoxErr(oApp.Tr(Me, 128931730815794075, "Salvare il Lead prima di accedere agli oggetti associati"))
                Exit Sub
            End If
            '
            strParam = "APRI§R§0§" & edLe_codlead.Text
            ' The parameter joins fixed fields and the lead code with "§". For code 42 it is
            ' "APRI§R§0§42".
            oMenu.RunChild("BS__AOLE", "CLS__AOLE", oApp.Tr(Me, 128931732085634675, "Oggetti associati"), DittaCorrente, _
                           "", "", Nothing, strParam, True, True)
            '
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbDatiAssistenza_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbDatiAssistenza.ItemClick
        Dim strParam As String = ""
        '
        Try
            '
            If oCleLead.bNew Then
                ' As with linked objects, support data needs a saved lead code.
                oApp.MsgBoxErr(oApp.Tr(Me, 128931745460784470, "Salvare il Lead prima di accedere alla visualizzazione dei dati assistenza"))
                Exit Sub
            End If
            '
            strParam = "04;" _
                       & NTSCInt(edLe_codlead.Text).ToString("000000000") & ";" _
                       & NTSCInt(edLe_conto.Text).ToString("000000000") & ";"
            '
            oMenu.RunChild("BSCSSTAA", "CLSCSSTAA", oApp.Tr(Me, 128931745862145500, "Stampa/visualizzazione Chiamate/Attività/Contratti/Matricole"), DittaCorrente, _
                           "", "", Nothing, strParam, True, True)
            '
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the lead's website. Text shorter than four characters, including an empty field, is
    ''' rejected. Text that starts with "http" in any case, which also covers https, is used as it
    ''' is. Anything else gets the http scheme put in front.
    ''' </summary>
    Public Overridable Sub tlbInternetWeb_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbInternetWeb.ItemClick
        Dim strSitoWeb As String = ""
        '
        Try
            '
            'verifico che ci sia il sito web
            If edLe_website.Text.Length < 4 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128931751111155245, "Manca sito Web oppure nome sito non valido."))
                Exit Sub
            End If
            '
            If edLe_website.Text.Substring(0, 4).ToLower = "http" Then
                ' The first four characters are compared in lower case, so "HTTP" and "Http" are
                ' also left unchanged.
                strSitoWeb = edLe_website.Text
            Else
                strSitoWeb = "http://" & edLe_website.Text
            End If
            '
            If IsBis() Then
                'connessioni terminal server
                Call IS_ExecOnSbc("", strSitoWeb)
            Else
                'connessioni normali
                Call NTSProcessStart(strSitoWeb, "")
            End If
            '
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a map query. Latitude and longitude take priority when both are filled. Otherwise the
    ''' query is city, then country, then street address. The finished query goes to the
    ''' terminal-server helper or to a local process start, like the website button.
    ''' </summary>
    Public Overridable Sub tlbGoogleMaps_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGoogleMaps.ItemClick
        Dim strAddress As String = ""
        Dim stato As String = ""
        '
        Try
            Dim dtToReturn As DataTable
            '
            If edLe_latitud.Text.Trim <> "" And edLe_longitud.Text.Trim <> "" Then
                ' Decimal commas become dots and the two values are joined by a comma, so "45,46"
                ' and "9,19" give "45.46,9.19".
                strAddress = edLe_latitud.Text.Trim.Replace(",", ".") & "," & edLe_longitud.Text.Trim.Replace(",", ".")
            Else
                If edLe_citta.Text.Trim <> "" Then
                    ' Spaces in the city become %20, so "San Donato" adds "%20San%20Donato". The
                    ' country and the street address below are appended without replacing their
                    ' spaces.
                    strAddress += "%20" & edLe_citta.Text.Replace(" ", "%20")
                Else
                    oApp.MsgBoxErr(oApp.Tr(Me, 128907642952895815, "Specificare la città (oppure latitudine e longitudine) per poter procedere alla localizzazione"))
                    Exit Sub
                End If
                '
                If edLe_stato.Text = "" Then
                    ' With no country code on the lead, Italia is used.
                    strAddress += "%20Italia"
                Else
                    'stato
                    dtToReturn = Nothing
                    ' An unknown country code also falls back to Italia. A valid code adds the
                    ' description that ValCodiceDb returns in stato.
                    If Not oMenu.ValCodiceDb(edLe_stato.Text, DittaCorrente, "TABSTAT", "S", stato, dtToReturn, "", "", "") Then
                        strAddress += "%20Italia"
                    Else
                        strAddress += "%20" & stato
                    End If
                End If
                '
                If edLe_indir.Text.Trim <> "" Then
                    ' The street address is appended last, trimmed.
                    strAddress += "%20" & edLe_indir.Text.Trim
                End If
            End If
            '
            If IsBis() Then
                Call IS_ExecOnSbc("", "http://maps.google.it/maps?q=" & strAddress)
            Else
                Call NTSProcessStart("http://maps.google.it/maps?q=" & strAddress, "")
            End If
            '
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the lead first. It then prepares a contact with code 0 and reopens the form on it
    ''' through Apri's third argument. dsOrga is emptied in between so that no rows from the
    ''' previous load remain.
    ''' </summary>
    Public Overridable Sub tlbNuovoContatto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovoContatto.ItemClick
        Try
            Call Salva(False)
            Call ApriOrganizzazione(0)
            dsOrga.Clear()
            If Not Apri(False, False, True) Then Exit Sub
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Like the new-contact button, but the contact comes from og_progr of the grid's current row.
    ''' With no row selected, the save has already happened and nothing else does.
    ''' </summary>
    Public Overridable Sub tlbApriContatto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbApriContatto.ItemClick
        Try
            Call Salva(False)
            If grvOrga.NTSGetCurrentDataRow Is Nothing Then Exit Sub

            Call ApriOrganizzazione(NTSCInt(grvOrga.NTSGetCurrentDataRow()("og_progr")))
            dsOrga.Clear()
            If Not Apri(False, False, True) Then Exit Sub
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbStampa_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampa.ItemClick
        Try
            ' The print button passes 1 to Stampa, and the preview button below passes 0.
            Call Stampa(1)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbStampaVideo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaVideo.ItemClick
        Try
            Call Stampa(0)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbImpostaStampante_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbImpostaStampante.ItemClick
        Try
            ' Lets the user choose printer settings for this form's reports.
            oMenu.ReportImposta(Me)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Help is asked for as the F1 key does (Mono's SendKeys sends P for {F1}).
        NTSGuida()
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        ' Closes only when Salva(True) succeeds, so a failed save leaves the form open with the
        ' edits still in place.
        If Not Me.Salva(True) Then
            Exit Sub
        Else
            Me.Close()
        End If
    End Sub
#End Region

End Class
