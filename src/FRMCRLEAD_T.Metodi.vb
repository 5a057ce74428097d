Imports SytaVan.CLN__STD

Partial Public Class FRMCRLEAD_T
    Inherits FRM__CHIL


    ''' <summary>
    ''' Prepares the form before it is shown. It stores the menu, application and call parameters
    ''' and picks the company. It then builds the controls and creates the lead entity, wires the
    ''' entity's events to it and initializes it. The result is False when the entity cannot be
    ''' created or its Init fails; only True means oCleLead is ready for the Load handler and every
    ''' later method, all of which use it without a null check.
    ''' </summary>
    Public Overloads Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param
        ' An empty Ditta argument falls back to the application's current company, so callers that
        ' pass nothing work on the logged-in company.
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        Me.GctlTipoDoc = ""

        If oApp.strInputMode = "IPAD" Or oApp.strInputMode = "TOUCHBIGCHAR" Or oApp.strInputMode = "TOUCH" Then
            InitializeComponent()
        Else
            InitializeComponent()
        End If
        ' The minimum size is taken from the bounds that InitializeComponent has just set. The
        ' window can then be enlarged but never shrunk below its designed size.
        Me.MinimumSize = New System.Drawing.Size(Bounds.Width, Bounds.Height)

        Dim sErr As String = ""
        Dim Entity As Object = Nothing
        ' The entity is created by name at run time. On failure sErr carries the reason, which is
        ' shown in the error box, and Init returns False before oCleLead is assigned.
        If Not SytaVan.CLN__STD.NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNCRLEAD", "BECRLEAD", Entity, sErr, False, "", "") = True Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128271029889882656, "ERRORE in fase di creazione Entity:" & vbCrLf & sErr))
            Return False
        End If
        Me.oCleLead = CType(Entity, CLECRLEAD)

        ' Remoting fills bRemoting, strRemoteServer and strRemotePort. All three are passed on to
        ' the entity's Init below, so this call must stay before it.
        bRemoting = Menu.Remoting("BNCRLEAD", strRemoteServer, strRemotePort)

        ' The handler is attached before oCleLead.Init, so any RemoteEvent the entity raises from
        ' this point on reaches GestisciEventiEntity.
        AddHandler oCleLead.RemoteEvent, AddressOf GestisciEventiEntity

        ' "LEADS" is the table name the entity works on. The same name is used for
        ' dsLead.Tables("LEADS") and in every NTSDbField string in Bindcontrols, so the three must
        ' stay in step.
        If Not Me.oCleLead.Init(oApp, Me.NTSScript, Me.oMenu.oCleComm, "LEADS", bRemoting, strRemoteServer, strRemotePort) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Sets the toolbar images and tooltips and gives each editor its caption, size and lookup
    ''' parameters. The work sits between the two InitControlsBeginEndInit calls. Load calls this
    ''' before CaricaCombo and before any data is bound, so the editors are already configured when
    ''' Bindcontrols attaches them to the LEADS table.
    ''' </summary>
    Public Overridable Sub InitControls()
        InitControlsBeginEndInit(Me, False)
        Try
            ' The image paths have their own Try with an empty Catch. A missing image folder then
            ' skips only the glyphs, and the editor setup below still runs.
            Try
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
            tlbMain.NTSSetToolTip()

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
            ' The "S" default matches the "S" code that CaricaCombo puts in the cbLe_usaem lookup
            ' table.
            cbLe_usaem.NTSSetParam(oApp.Tr(Me, 128892600000000017, "Mod. corrisp."), "S")
            edLe_contatt.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000018, "Contatto"), 30, True)
            ' The blank default matches the " " code that CaricaCombo adds to the privacy list,
            ' which shows as the undefined entry.
            cbLe_privacy.NTSSetParam(oApp.Tr(Me, 128892600000000019, "Aut. privacy"), " ")
            edLe_latitud.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000020, "Latitudine"), 20, True)
            edLe_longitud.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000021, "Longitudine"), 20, True)
            edLe_inlavoraz.NTSSetParam(oMenu, oApp.Tr(Me, 128892600000000022, "In lavorazione"), 30, True)
            ' The "P" default matches the "P" row of the status list that CaricaCombo builds.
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
            ' The script hook runs after every editor has its parameters, so a script sees the
            ' controls fully configured and can change them.
            NTSScriptExec("InitControls", Me, Nothing)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        ' This call is outside the Try, so the closing InitControlsBeginEndInit call still runs
        ' when an editor setup above throws and is logged.
        InitControlsBeginEndInit(Me, True)
    End Sub

    ''' <summary>
    ''' Runs the startup sequence in a fixed order. It hands the company to the entity, configures
    ''' the controls and combos, reads the mail options, takes the lead code from the call string,
    ''' applies roles, resets the form to the empty state and loads the entity's option flags.
    ''' Opening a lead waits for ActivatedFirst, which depends on the lCodlead computed here.
    ''' </summary>
    Public Overridable Sub FRMCRLEAD_T_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            oCleLead.strDittaCorrente = DittaCorrente
            Call InitControls()
            Call CaricaCombo()
            ' CBool of the "0" default gives False, so without the UsaEmailIntegrata setting the
            ' exchanged-mail button is hidden and disabled, and tlbEmail takes the mailto path.
            bUsaMailIntegrata = CBool(oMenu.GetSettingBus("OPZIONI", ".", ".", "UsaEmailIntegrata", "0", "", "0"))
            strCreaAttivitàInvioEmail = oMenu.GetSettingBus("OPZIONI", ".", ".", "CreaAttivitàInvioEmail", "P", "", "P")
            If bUsaMailIntegrata Then
                tlbEmailScambiate.Enabled = True
                tlbEmailScambiate.Visible = True
            Else
                tlbEmailScambiate.Enabled = False
                tlbEmailScambiate.Visible = False
            End If
            ' Two call-string formats are read. If "APRI" or "NUOV" appears anywhere, case aside,
            ' the code is read from character 5 on. For example, "APRI;123" gives "123", which is
            ' 123. Otherwise the first nine characters are read, so "000000123;..." gives 123.
            ' That branch needs at least nine characters.
            If Not oCallParams Is Nothing AndAlso oCallParams.strParam <> "" Then
                If oCallParams.strParam.IndexOf("APRI", StringComparison.CurrentCultureIgnoreCase) > -1 _
                OrElse oCallParams.strParam.IndexOf("NUOV", StringComparison.CurrentCultureIgnoreCase) > -1 _
               Then
                    lCodlead = NTSCInt(oCallParams.strParam.Substring(5))
                Else
                    lCodlead = NTSCInt(oCallParams.strParam.Substring(0, 9))
                End If
            End If
            Call GctlSetRoules()
            ' Starting in the empty state hides the lead tab. FormClosing then does not try to
            ' save before a lead has been opened.
            Call SetStato(gOpNessuna)
            oCleLead.bNonProporreSiglaRic = CBool(oMenu.GetSettingBus("BSCRGLEA", "OPZIONI", ".", "NonProporreSiglaRic", "0", " ", "0"))
            oCleLead.bDisattivaMessaggioPrivacy = CBool(oMenu.GetSettingBus("BSCRGLEA", "OPZIONI", ".", "DisattivaMessaggioPrivacy", "0", " ", "0"))
            oCleLead.bGestAnaExt = CBool(oMenu.GetSettingBus("BS--CLIE", "OPZIONI", ".", "GestAnaExt", "0", " ", "0"))
            ' The per-user OPZIONIUT value is read first. The general OPZIONI value is consulted
            ' only when the user value is off, so either setting turned on makes the account
            ' button visible in CaricaCampiConto.
            oCleLead.bVisLeadConto = CBool(oMenu.GetSettingBus("BSCRLEAD", "OPZIONIUT", ".", "VisLeadConto", "0", " ", "0"))
            If Not oCleLead.bVisLeadConto Then
                oCleLead.bVisLeadConto = CBool(oMenu.GetSettingBus("BSCRLEAD", "OPZIONI", ".", "VisLeadConto", "0", " ", "0"))
            End If
            ' When the global option is "S", the discount class editor, its label and its
            ' description are all hidden.
            If oApp.oGvar.strSconClCliDaList = "S" Then
                lbLe_clascon.Visible = False
                edLe_clascon.Visible = False
                lbXx_clascon.Visible = False
            End If
            If Not oCleLead.VerificaEstensioni Then
                Exit Sub
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs once, on the first activation, after Load has computed lCodlead. It does something only
    ''' when the form was opened with call parameters. Code 0 starts a new lead. When ctlPar1
    ''' carries a DataRow, that row's organisation data is then copied onto the new lead row 0,
    ''' which must already exist. A nonzero code opens that lead through tlbApri, which in turn uses
    ''' Me.lCodlead instead of showing the picker.
    ''' </summary>
    Public Overridable Sub FRMCRLEAD_T_ActivatedFirst(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ActivatedFirst
        Try
            If Not oCallParams Is Nothing Then
                If lCodlead = 0 Then
                    Call tlbNuovo_ItemClick(Nothing, Nothing)
                    If Not oCallParams.ctlPar1 Is Nothing Then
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
    ''' Closing a lead form that was opened with parameters goes through the save prompt. dPar1 is
    ''' cleared first, so a caller sees 0 unless an existing or just-saved lead remains. If Salva
    ''' fails, the close is cancelled. For example, after a new lead is saved, Salva clears bNuovo,
    ''' so its code is handed back in dPar1.
    ''' </summary>
    Public Overridable Sub FRMCRLEAD_T_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' tsLead is visible only while a lead is in edit, because SetStato hides it in the
            ' empty state. Closing with no lead open therefore skips the prompt.
            If tsLead.Visible And Not oCallParams Is Nothing Then
                oCallParams.dPar1 = 0
                If Not Salva(True) Then
                    e.Cancel = True
                End If
                ' If the user declines saving a new lead, Salva(True) restores it and bNuovo stays
                ' True. dPar1 then stays 0, so the caller gets no code for an unsaved lead.
                If Not bNuovo Then
                    oCallParams.dPar1 = NTSCInt(edLe_codlead.Text)
                End If
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' The binding source and the dataset are released when the form closes. Any error during
    ''' disposal is ignored, so closing always completes.
    ''' </summary>
    Public Overridable Sub FRMCRLEAD_T_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            dcLead.Dispose()
            dsLead.Dispose()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Flags the entity as new before opening. Apri(True, True, False) shows no picker for a new
    ''' lead and takes code 0, or Me.lCodlead when called with parameters. Defaults are applied only
    ''' after a successful open, because they need the new row to be bound.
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
    ''' With no call parameters, Apri shows the FRMCRAPLE picker. A cancelled picker makes Apri
    ''' return False and leaves the form as it was.
    ''' </summary>
    Public Overridable Sub tlbApri_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbApri.ItemClick
        Try
            oCleLead.bNew = False
            If Not Apri(False, True, False) Then Exit Sub
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' With bShowDialog False, Apri reads the code back from edLe_codlead, so ApriTutto receives
    ''' -1. Since -1 is not above 0, the CRM access check in Apri is skipped.
    ''' </summary>
    Public Overridable Sub tlbApriFittizio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbApriFittizio.ItemClick
        Try
            oCleLead.bNew = False
            edLe_codlead.TextInt = -1
            If Not Apri(False, False, False) Then Exit Sub
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' bRipristina is False here, so answering No to the prompt keeps the edits on screen instead
    ''' of restoring them.
    ''' </summary>
    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            Call Salva(False)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Discards unsaved edits and returns the form to the empty state. When the entity reports no
    ''' changes, it restores at once without asking. A call with sender Nothing, as from Salva, also
    ''' skips the question and is treated as Yes. In both restore paths, a form opened with call
    ''' parameters closes afterwards.
    ''' </summary>
    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Dim bFocused As Boolean = False
        Dim dRes As System.Windows.Forms.DialogResult
        Try
            If Not oCleLead.bHasChanges Then
                Call oCleLead.RipristinaLead()
                Call SetStato(gOpNessuna)
                If Not oCallParams Is Nothing Then Me.Close()
                Exit Sub
            End If
            If Not sender Is Nothing Then
                dRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128892742049205521, "Ripristinare le modifiche apportate?"))
            Else
                dRes = DialogResult.Yes
            End If
            Select Case dRes
                Case DialogResult.No : Exit Sub
                Case DialogResult.Yes
                    Call oCleLead.RipristinaLead()
                    Call SetStato(gOpNessuna)
                    If Not oCallParams Is Nothing Then Me.Close()
            End Select
        Catch ex As Exception
            If bFocused Then
                Call NTSFormAddDataBinding(dcLead, Me)
            End If
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick
        Dim bFocused As Boolean = False
        Try
            ' IsLeadDeletable fills strMsg with the reason when the lead cannot be deleted. That
            ' reason is what the box shows.
            If Not oCleLead.IsLeadDeletable(NTSCInt(edLe_codlead.Text), strMsg) Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128913430093523975, strMsg))
                Exit Sub
            End If
            ' The confirmation defaults to No. dRes is a form field here, not a local, shared with
            ' Salva.
            dRes = oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 128913430892742725, "Confermare la cancellazione del Lead e degli eventuali contatti collegati?"))
            If dRes = DialogResult.No Then Exit Sub
            If Not oCleLead.CancellaLead(NTSCInt(edLe_codlead.Text)) Then Exit Sub
            Call SetStato(gOpNessuna)
            ' After a successful delete the form goes to the empty state. A form opened with call
            ' parameters then closes, as after a restore.
            If Not oCallParams Is Nothing Then Me.Close()
        Catch ex As Exception
            If bFocused Then
                Call NTSFormAddDataBinding(dcLead, Me)
            End If
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' The Finally resets the cursor on every path, including the early exits.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the lookup that fits the focused editor and then returns focus to it. The city and
    ''' postal-code editors share the municipality zoom, and the commercial-status editor has its
    ''' own zoom. Every other editor uses the standard zoom.
    ''' </summary>
    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
        Dim dtRet As New DataTable
        Dim myParam As New CLE__PATB
        Dim cFind As Control
        Dim strReturnValue As String = ""

        Try
            cFind = Me.NTSFindControlForZoom
            If cFind Is Nothing Then Exit Sub
            ' The picked municipality code is checked against COMUNI. On success the returned row
            ' fills the postal code, city and province together, whichever of the two editors
            ' started the zoom. An empty selection leaves before the focus is restored.
            If edLe_citta.ContainsFocus Or edLe_cap.ContainsFocus Then
                NTSZOOM.strIn = ""
                NTSZOOM.ZoomStrIn("ZOOMCOMUNI", DittaCorrente, myParam)
                If NTSZOOM.strIn.Trim = "" Then Exit Sub
                If Not oMenu.ValCodiceDb(NTSZOOM.strIn, DittaCorrente, "COMUNI", "S", strReturnValue, dtRet, "", "", "") Then
                    oApp.MsgBoxErr(oApp.Tr(Me, 129313465215323626, "Codice comune inesistente"))
                Else
                    edLe_cap.NTSTextDB = NTSCStr(dtRet.Rows(0)("co_cap"))
                    edLe_citta.NTSTextDB = NTSCStr(dtRet.Rows(0)("co_denom"))
                    edLe_prov.NTSTextDB = NTSCStr(dtRet.Rows(0)("co_prov"))
                End If
            ElseIf edLe_codstco.Focused Then
                ' strTipo "L" is passed to the status zoom. The editor is written only when the
                ' selection differs, so an unchanged pick does not mark the record as edited.
                myParam.strTipo = "L"
                NTSZOOM.strIn = edLe_codstco.Text
                NTSZOOM.ZoomStrIn("ZOOMTABSTCO", DittaCorrente, myParam)
                If NTSZOOM.strIn <> edLe_codstco.Text Then
                    edLe_codstco.NTSTextDB = NTSZOOM.strIn
                End If
            Else
                Call Me.NTSCallStandardZoom()

            End If
            cFind.Focus()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the extensions form on the lead's ANAEXT table from dsAnaext. bPar1 tells the child
    ''' whether a conto is linked, for example True for conto 1001 and False for 0. bHasChanges is
    ''' then forced True whatever the child did, so tlbRipristina asks before discarding.
    ''' </summary>
    Public Overridable Sub tlbEstensioni_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEstensioni.ItemClick
        Dim oCallPar As New CLE__CLDP
        Try
            oCallPar.Ditta = DittaCorrente
            oCallPar.bAddNew = oCleLead.bNew
            oCallPar.strNomProg = "BNCRLEAD"
            oCallPar.strPar1 = "L"
            oCallPar.dPar1 = 0
            oCallPar.ctlPar1 = dsAnaext.Tables("ANAEXT")
            oCallPar.bPar1 = NTSCInt(edLe_conto.Text) <> 0
            oMenu.RunChild("SytaVan", "FRM__ANEX", "", DittaCorrente, "", "BN__ANEX", oCallPar, "", True, True)
            bEntratoInAnaext = True
            oCleLead.bHasChanges = True
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbOle_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbOle.ItemClick
        Dim strParam As String = ""
        Try
            ' Associated objects need a saved lead code, so a lead still flagged new is refused
            ' with a message.
            If oCleLead.bNew Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128931730815794075, "Salvare il Lead prima di accedere agli oggetti associati"))
                Exit Sub
            End If
            ' The call string uses § as its separator. For example, lead 42 gives "APRI§R§0§42".
            strParam = "APRI§R§0§" & edLe_codlead.Text
            oMenu.RunChild("BS__AOLE", "CLS__AOLE", oApp.Tr(Me, 128931732085634675, "Oggetti associati"), DittaCorrente, _
                           "", "", Nothing, strParam, True, True)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbDatiAssistenza_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbDatiAssistenza.ItemClick
        Dim strParam As String = ""
        Try
            If oCleLead.bNew Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128931745460784470, "Salvare il Lead prima di accedere alla visualizzazione dei dati assistenza"))
                Exit Sub
            End If
            ' Both codes are zero-padded to nine digits. For example, lead 42 with no conto gives
            ' "04;000000042;000000000;".
            strParam = "04;" _
                       & NTSCInt(edLe_codlead.Text).ToString("000000000") & ";" _
                       & NTSCInt(edLe_conto.Text).ToString("000000000") & ";"
            oMenu.RunChild("BSCSSTAA", "CLSCSSTAA", oApp.Tr(Me, 128931745862145500, "Stampa/visualizzazione Chiamate/Attività/Contratti/Matricole"), DittaCorrente, _
                           "", "", Nothing, strParam, True, True)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbInternetWeb_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbInternetWeb.ItemClick
        Dim strSitoWeb As String = ""
        Try
            ' Text shorter than four characters is rejected before Substring(0, 4) can throw.
            If edLe_website.Text.Length < 4 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128931751111155245, "Manca sito Web oppure nome sito non valido."))
                Exit Sub
            End If
            If edLe_website.Text.Substring(0, 4).ToLower = "http" Then
                strSitoWeb = edLe_website.Text
            Else
                strSitoWeb = "http://" & edLe_website.Text
            End If
            If IsBis() Then
                Call IS_ExecOnSbc("", strSitoWeb)
            Else
                Call NTSProcessStart(strSitoWeb, "")
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the map query. Coordinates win when both are filled; otherwise the query is assembled
    ''' from city, country and address, each piece prefixed by %20. A city is required in that case,
    ''' and the action stops with a message without one.
    ''' </summary>
    Public Overridable Sub tlbGoogleMaps_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGoogleMaps.ItemClick
        Dim strAddress As String = ""
        Dim stato As String = ""
        Try
            Dim dtToReturn As DataTable
            If edLe_latitud.Text.Trim <> "" And edLe_longitud.Text.Trim <> "" Then
                ' Comma decimal separators become dots and the two values are joined by a comma.
                ' For example, "45,5" and "9,2" give "45.5,9.2".
                strAddress = edLe_latitud.Text.Trim.Replace(",", ".") & "," & edLe_longitud.Text.Trim.Replace(",", ".")
            Else
                If edLe_citta.Text.Trim <> "" Then
                    strAddress += "%20" & edLe_citta.Text.Replace(" ", "%20")
                Else
                    oApp.MsgBoxErr(oApp.Tr(Me, 128907642952895815, "Specificare la città (oppure latitudine e longitudine) per poter procedere alla localizzazione"))
                    Exit Sub
                End If
                ' An empty country code, or one that TABSTAT does not know, falls back to Italia.
                ' A known code is replaced by the description ValCodiceDb returns in stato.
                If edLe_stato.Text = "" Then
                    strAddress += "%20Italia"
                Else
                    dtToReturn = Nothing
                    If Not oMenu.ValCodiceDb(edLe_stato.Text, DittaCorrente, "TABSTAT", "S", stato, dtToReturn, "", "", "") Then
                        strAddress += "%20Italia"
                    Else
                        strAddress += "%20" & stato
                    End If
                End If
                If edLe_indir.Text.Trim <> "" Then
                    strAddress += "%20" & edLe_indir.Text.Trim
                End If
            End If
            If IsBis() Then
                Call IS_ExecOnSbc("", "http://maps.google.it/maps?q=" & strAddress)
            Else
                Call NTSProcessStart("http://maps.google.it/maps?q=" & strAddress, "")
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Offers to save pending lead edits, then opens a new organisation entry through
    ''' ApriOrganizzazione(0). The contacts dataset is cleared and the lead is reloaded by its code
    ''' so the grid shows the new entry. bDaModale True keeps bAccmod unchanged and skips the CRM
    ''' access check during that reload.
    ''' </summary>
    Public Overridable Sub cmdContNuovo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdContNuovo.Click
        Try
            Call Salva(False)
            Call ApriOrganizzazione(0)
            dsOrga.Clear()
            If Not Apri(False, False, True) Then Exit Sub
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdContApri_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdContApri.Click
        Try
            Call Salva(False)
            ' A current contact row is needed. Its og_progr chooses the entry that
            ' ApriOrganizzazione edits, and afterwards the lead is reloaded the same way as for a
            ' new contact.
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
            ' Stampa first runs the save prompt. The argument is the destination code passed on to
            ' ReportPEInit, 1 here and 0 for the video button.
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
            oMenu.ReportImposta(Me)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        NTSGuida()
    End Sub

    ''' <summary>
    ''' Closes only when Salva(True) succeeds. Declining the save restores the lead and still
    ''' returns True, so the form closes without the edits.
    ''' </summary>
    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        If Not Me.Salva(True) Then
            Exit Sub
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Uses the selected contact's address when the contacts grid has focus and a current row, and
    ''' otherwise the lead's own address. With integrated mail, it opens the composer with all five
    ''' flags set. Otherwise it may first open a new CRM activity and then starts the default mail
    ''' client through mailto. A blank address is replaced by the placeholder in both paths.
    ''' </summary>
    Public Overridable Sub tlbEmail_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEmail.ItemClick
        Dim iNumeroAttivitaCrmDaEmail As Integer = 0
        Dim oParams As New CLE__CLDP
        Dim strEmailAddress As String
        Dim strData As String = "01011900"
        Dim strOrario As String = "0000"
        Dim strDitta As String = ""
        Dim lNumeroAttivita As Integer = 0

        Try
            Dim bFocused As Boolean = Me.grvOrga.Focused
            If bFocused = True AndAlso Me.grvOrga.NTSGetCurrentDataRow() IsNot Nothing Then
                strEmailAddress = NTSCStr(Me.grvOrga.NTSGetCurrentDataRow().Item("og_email"))
            Else
                strEmailAddress = Me.edLe_email.Text
            End If
            If Me.bUsaMailIntegrata Then
                oParams.bPar1 = True
                oParams.bPar2 = True
                oParams.bPar3 = True
                oParams.bPar4 = True
                oParams.bPar5 = True
                oParams.dPar3 = iNumeroAttivitaCrmDaEmail
                If strEmailAddress.Trim = "" Then strEmailAddress = "nome_utente@dominio..."
                oParams.strPar3 = strEmailAddress
                oMenu.RunChild("SytaVan", "FRMEMWMAI", oApp.Tr(Me, 128992049516638268, "Composizione e-mail"), strDitta, "", "BNEMWMAI", oParams, "", False, True)
            Else
                ' With option P or S, an activity number is taken from the C7 counter. LegNuma
                ' reads it and AggNuma stores the update, and the result is used. The call string
                ' holds that number, the CRM activity number, nine zeros, the date and the time.
                ' For example, activity 15 at 14:05 gives
                ' "000000015;000000000;000000000;<ddMMyyyy>;1405;".
                If strCreaAttivitàInvioEmail = "P" Or strCreaAttivitàInvioEmail = "S" Then
                    ' strDitta starts empty, so the activity is always opened for the current
                    ' company.
                    If strDitta = "" Then strDitta = DittaCorrente
                    strData = Now.ToString("ddMMyyyy")
                    strOrario = Now.ToString("HHmm")
                    lNumeroAttivita = oCleLead.LegNuma("C7", " ", 0)
                    lNumeroAttivita = oCleLead.AggNuma("C7", " ", 0, lNumeroAttivita)
                    oParams.strParam = lNumeroAttivita.ToString("000000000") + ";" + iNumeroAttivitaCrmDaEmail.ToString().PadLeft(9, "0"c) + ";" + "".PadLeft(9, "0"c) + ";" + strData + ";" + strOrario + ";"
                    oMenu.RunChild("SytaVan", "FRMCRCRAC", oApp.Tr(Me, 128989741303364215, "Gestione Attività"), strDitta, "", "BNCRCRAC", oParams, "", False, True)
                End If

                If strEmailAddress.Trim = "" Then strEmailAddress = "nome_utente@dominio..."
                If IsBis() Then
                    IS_ExecOnSbc("", "mailto:" + strEmailAddress)
                Else
                    NTSProcessStart("mailto:" + strEmailAddress, "")
                End If
            End If
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Sub
        End Try
    End Sub

    Public Overridable Sub tlbEmailScambiate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEmailScambiate.ItemClick
        Dim oParams As New CLE__CLDP
        Try
            ' The console is told that the code in strPar1 belongs to a lead, for example "Lead"
            ' with "42".
            oParams.strPar3 = "Lead"
            oParams.strPar1 = Me.edLe_codlead.Text
            oMenu.RunChild("SytaVan", "FRMEMCMAI", oApp.Tr(Me, 129048283640958247, "Console e-mail"), DittaCorrente, "", "BNEMCMAI", oParams, "", False, False)
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Sub
        End Try
    End Sub

    Public Overridable Sub cmdContRuoli_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdContRuoli.Click
        Dim oParams As New CLE__CLDP
        Try

            If Me.grvOrga.NTSGetCurrentDataRow Is Nothing Then Exit Sub

            ' Multiple roles must be enabled in the OPZIONI registry key. When they are, the
            ' selected contact's og_progr is passed in dPar1; otherwise a message names the option
            ' to turn on.
            Dim bAttivaRuoliMultipli As Boolean = CType(oMenu.GetSettingBus("OPZIONI", ".", ".", "AttivaRuoliMultipli", "0", ".", "0"), Boolean)
            If bAttivaRuoliMultipli Then
                oParams.dPar1 = NTSCInt(Me.grvOrga.NTSGetCurrentDataRow().Item("og_progr"))
                oMenu.RunChild("SytaVan", "FRM__ORRU", "", DittaCorrente, "", "BN__ORRU", oParams, "", True, True)
            Else
                oApp.MsgBoxErr(Me.oApp.Tr(Me, 129375725652977265, "Funzionalità disponibile attivando l'opzione di registro 'OPZIONI\AttivaRuoliMultipli'"))
            End If

        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Sub
        End Try

    End Sub

    Public Overridable Sub tlbSkype_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSkype.ItemClick
        Dim oParams As New CLE__CLDP
        Try
            ' Lead code 0 means nothing is open, so the action does nothing. Otherwise "L" and the
            ' code tell the child which lead to use.
            If NTSCInt(Me.edLe_codlead.Text) = 0 Then Exit Sub
            oParams.strPar1 = "L"
            oParams.dPar1 = NTSCInt(Me.edLe_codlead.Text)
            oMenu.RunChild("SytaVan", "FRM__SKYP", "", DittaCorrente, "", "BN__SKYP", oParams, "", False, True)
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' ValidaLastControl commits the editor being typed in before the code is read. Only a positive
    ''' lead code opens the modal operators window, and the Finally disposes it even when ShowDialog
    ''' throws.
    ''' </summary>
    Public Overridable Sub cmdAcclead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAcclead.Click
        Dim wndChild As FRMCRACCL = Nothing
        Try
            ValidaLastControl()
            If NTSCInt(Me.edLe_codlead.Text) <= 0 Then Exit Sub
            wndChild = NTSNewFormModal("FRMCRACCL")
            wndChild.Init(oMenu, Nothing, DittaCorrente, Nothing)
            wndChild.lCodlead = NTSCInt(Me.edLe_codlead.Text)
            wndChild.InitEntity(oCleLead)
            wndChild.ShowDialog()
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Sub
        Finally
            If wndChild Is Nothing = False Then
                wndChild.Dispose()
            End If
            wndChild = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Loads a lead, new or existing, into the form and puts it in edit state. It returns False
    ''' when the picker is cancelled, the load fails, the lead does not exist or CRM access is
    ''' refused. The steps run in order: choose the code, load all three datasets, bind the lead,
    ''' check CRM rights, bind contacts, set state, then load the account fields that read the bound
    ''' conto.
    ''' </summary>
    Public Overridable Function Apri(ByVal bNew As Boolean, ByVal bShowDialog As Boolean, ByVal bDaModale As Boolean) As Boolean
        ' This local lCodlead shadows the form field of the same name, so Me.lCodlead is written
        ' out where the field is meant.
        Dim lCodlead As Integer = 0
        Dim wndChild As FRMCRAPLE = Nothing
        Try
            bNuovo = bNew
            ' bAccmod is reset to True before each normal open so the CRM check below starts from
            ' full access. Reloads after the contacts window keep whatever rights were already
            ' set.
            If Not bDaModale Then
                oCleLead.bAccmod = True
            End If
            ' Code sources: call parameters give Me.lCodlead; no parameters and not new gives the
            ' picker's code; a new lead without parameters stays 0; bShowDialog False reads
            ' edLe_codlead.
            If bShowDialog Then
                If Not oCallParams Is Nothing Then
                    lCodlead = Me.lCodlead
                Else
                    If bNew = False Then
                        wndChild = NTSNewFormModal("FRMCRAPLE")
                        wndChild.Init(oMenu, Nothing, DittaCorrente, Nothing)
                        wndChild.edCodlead.Text = "0"
                        wndChild.InitEntity(oCleLead)
                        wndChild.ShowDialog()
                        If wndChild.bOk = False Then
                            Apri = False
                            Exit Function
                        End If
                        lCodlead = NTSCInt(wndChild.edCodlead.Text)
                    End If
                End If
            Else
                lCodlead = NTSCInt(Me.edLe_codlead.Text)
            End If
            Me.Cursor = Cursors.WaitCursor
            ' ApriTutto fills dsLead, dsOrga and dsAnaext together. A False result leaves the form
            ' unchanged and returns False.
            If oCleLead.ApriTutto(bNuovo, lCodlead, dsLead, dsOrga, dsAnaext) = False Then
                Apri = False
                Exit Function
            End If
            Me.dcLead.DataSource = dsLead.Tables("LEADS")
            ' An existing lead's rows are accepted so the loaded values become the baseline for
            ' change tracking. A new lead's rows are left unaccepted.
            If bNuovo = False Then
                dsLead.AcceptChanges()
            End If
            ' An existing code that loads no row shows "Lead inesistente" and stops before any
            ' binding.
            If bNuovo = False And dsLead.Tables("LEADS").Rows.Count = 0 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128892720377799611, "Lead inesistente."))
                Apri = False
                Exit Function
            End If
            Me.dcLead.ResetBindings(False)
            Me.dcLead.MoveFirst()
            ' NumeroPost reads the row at dcLead.Position, so it runs after MoveFirst and only for
            ' saved leads, which have a code to show posts for.
            If bNew = False Then
                NumeroPost()
            End If
            Bindcontrols()
            ' The access check runs only for a normal open of a saved lead when the company has
            ' module bit 32. For example, modules value 40 has bit 32 set, while 8 does not. A
            ' non-CRM user or a company without the module gets full modify rights.
            If bNuovo = False And bDaModale = False AndAlso lCodlead > 0 Then
                If (oMenu.ModuliExtDittaDitt(DittaCorrente) And 32) <> 0 Then
                    Dim bIsUtenteCrm As Boolean = False
                    Dim sDefaultCrmUser As String = ""
                    Dim sDefaultQuoUser As String = ""
                    Dim sIdProfiloCrm As String = ""
                    Dim sProfiloQuo As String = ""
                    If oMenu.IsCrmUser(DittaCorrente, bIsUtenteCrm, sDefaultCrmUser, sDefaultQuoUser, sIdProfiloCrm, sProfiloQuo) = True Then
                        Me.strMsg = oApp.Tr(Me, 128920315706999275, "Accesso non consentito : operatore non autorizzato ad operare in modifica con il lead '|" + Me.edLe_codlead.Text + "|'")
                        ' A False lookup blocks the open entirely. If the lookup succeeds but
                        ' bAccmod ends up False, the message is shown and the lead still opens.
                        ' AbilitaDisabilitaControlli, reached through SetStato below, then
                        ' disables the editors.
                        If Not oMenu.CercaAccessiCrmDaLead(DittaCorrente, NTSCInt(Me.edLe_codlead.Text), oCleLead.bAccmod) Then
                            oApp.MsgBoxErr(Me.strMsg)
                            Apri = False
                            Exit Function
                        End If
                        If oCleLead.bAccmod = False Then
                            oApp.MsgBoxErr(Me.strMsg)
                        End If
                    Else
                        oCleLead.bAccmod = True
                    End If
                Else
                    oCleLead.bAccmod = True
                End If
            End If
            ' The contacts grid is bound through dcOrga to the ORGANIG table just loaded.
            ' Accepting it makes the grid start with no pending changes.
            Me.dcOrga.DataSource = dsOrga.Tables("ORGANIG")
            dsOrga.AcceptChanges()

            Me.grOrga.DataSource = Me.dcOrga

            ' SetStato comes after binding, so AbilitaDisabilitaControlli reads the bound conto
            ' and coddest values. CaricaCampiConto follows for the same reason.
            Me.SetStato(NTSStateChild.InEdit)
            Me.CaricaCampiConto()
            Me.edLe_descr1.Focus()
            Apri = True
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Function
        Finally
            ' The Finally disposes the picker and restores the cursor on every exit, including the
            ' early returns. On an exception the function returns its default, False.
            If Not wndChild Is Nothing Then wndChild.Dispose()
            wndChild = Nothing
            Me.Cursor = Cursors.Default
        End Try
    End Function


    ''' <summary>
    ''' Asks to save only when the entity reports the record changed. It returns True when there was
    ''' nothing to save, the save succeeded or, with bRipristina, the edits were restored. It
    ''' returns False when the checks fail, the user declines without restore, the save fails or an
    ''' error is logged. Every True path clears the entity's new flag.
    ''' </summary>
    Public Overridable Function Salva(ByVal bRipristina As Boolean) As Boolean
        Try
            ' ValidaLastControl commits the editor still being typed in, so RecordIsChanged sees
            ' the latest keystrokes.
            ValidaLastControl()
            If oCleLead.RecordIsChanged = True Then
                If GctlControllaOutNotEqual() = False Then
                    Salva = False
                    Exit Function
                End If
                dRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128909284894843554, "Confermi il salvataggio?"))
                Select Case dRes
                    Case DialogResult.Yes
                        ' The operator text and the extensions dataset are saved with the lead. On
                        ' success bNuovo is cleared and SetStato re-runs, so a lead that was new
                        ' gets the buttons of a saved lead.
                        If oCleLead.SalvaLead(False, Me.edLe_acclead.Text, dsAnaext) = False Then
                            Return False
                        End If
                        Me.bNuovo = False
                        Me.SetStato(NTSStateChild.InEdit)
                    Case DialogResult.No
                        ' Passing sender Nothing makes tlbRipristina restore without a second
                        ' question. For example, leaving with tlbEsci and answering No discards
                        ' the edits and closes.
                        If bRipristina Then
                            tlbRipristina_ItemClick(Nothing, Nothing)
                        Else
                            Return False
                        End If
                    Case DialogResult.Cancel
                        Return False
                End Select
            End If
            oCleLead.bNew = False
            Salva = True
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Passes every lead editor and the main toolbar buttons through GctlSetVisEnab with False as a
    ''' common baseline. SetStato calls it first on each state change, before it applies the state's
    ''' own settings.
    ''' </summary>
    Public Overridable Sub AbilitaControlli()
        Try
            Me.GctlSetVisEnab(Me.edLe_titolo, False)
            Me.GctlSetVisEnab(Me.edLe_descr1, False)
            Me.GctlSetVisEnab(Me.edLe_descr2, False)
            Me.GctlSetVisEnab(Me.edLe_indir, False)
            Me.GctlSetVisEnab(Me.edLe_cap, False)
            Me.GctlSetVisEnab(Me.edLe_citta, False)
            Me.GctlSetVisEnab(Me.edLe_prov, False)
            Me.GctlSetVisEnab(Me.edLe_stato, False)
            Me.GctlSetVisEnab(Me.edLe_codfis, False)
            Me.GctlSetVisEnab(Me.edLe_pariva, False)
            Me.GctlSetVisEnab(Me.edLe_siglaric, False)
            Me.GctlSetVisEnab(Me.edLe_telef, False)
            Me.GctlSetVisEnab(Me.edLe_faxtlx, False)
            Me.GctlSetVisEnab(Me.edLe_cell, False)
            Me.GctlSetVisEnab(Me.edLe_email, False)
            Me.GctlSetVisEnab(Me.cbLe_usaem, False)
            Me.GctlSetVisEnab(Me.edLe_contatt, False)
            Me.GctlSetVisEnab(Me.cbLe_privacy, False)
            Me.GctlSetVisEnab(Me.ckLe_contattato, False)
            Me.GctlSetVisEnab(Me.ckLe_nonint, False)
            Me.GctlSetVisEnab(Me.edLe_zona, False)
            Me.GctlSetVisEnab(Me.edLe_categ, False)
            Me.GctlSetVisEnab(Me.edLe_agente, False)
            Me.GctlSetVisEnab(Me.edLe_agente2, False)
            Me.GctlSetVisEnab(Me.edLe_codcana, False)
            Me.GctlSetVisEnab(Me.edLe_codcptr, False)
            Me.GctlSetVisEnab(Me.edLe_codpartn, False)
            Me.GctlSetVisEnab(Me.edLe_codperv, False)
            Me.GctlSetVisEnab(Me.edLe_codling, False)
            Me.GctlSetVisEnab(Me.edLe_note, False)
            Me.GctlSetVisEnab(Me.edLe_abi, False)
            Me.GctlSetVisEnab(Me.edLe_banc1, False)
            Me.GctlSetVisEnab(Me.edLe_cab, False)
            Me.GctlSetVisEnab(Me.edLe_banc2, False)
            Me.GctlSetVisEnab(Me.edLe_listino, False)
            Me.GctlSetVisEnab(Me.edLe_clascon, False)
            Me.GctlSetVisEnab(Me.edLe_website, False)
            Me.GctlSetVisEnab(Me.edLe_webuid, False)
            Me.GctlSetVisEnab(Me.edLe_webpwd, False)
            Me.GctlSetVisEnab(Me.edLe_latitud, False)
            Me.GctlSetVisEnab(Me.edLe_longitud, False)
            Me.GctlSetVisEnab(Me.edLe_note2, False)
            Me.GctlSetVisEnab(Me.tlbNuovo, False)
            Me.GctlSetVisEnab(Me.tlbSalva, False)
            Me.GctlSetVisEnab(Me.tlbApri, False)
            Me.GctlSetVisEnab(Me.tlbRipristina, False)
            Me.GctlSetVisEnab(Me.tlbCancella, False)
            Me.GctlSetVisEnab(Me.tlbZoom, False)
            Me.GctlSetVisEnab(Me.tlbEstensioni, False)
            Me.GctlSetVisEnab(Me.tlbOle, False)
            Me.GctlSetVisEnab(Me.tlbDatiAssistenza, False)
            Me.GctlSetVisEnab(Me.pnContattiTop, False)
            Me.GctlSetVisEnab(Me.cmdContNuovo, False)
            Me.GctlSetVisEnab(Me.tlbInternet, False)
            Me.GctlSetVisEnab(Me.tlbStrumenti, False)
            Me.GctlSetVisEnab(Me.tlbStampa, False)
            Me.GctlSetVisEnab(Me.tlbStampaVideo, False)
            Me.GctlSetVisEnab(Me.edLe_inlavoraz, False)
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Narrows what can be edited once a lead is open. Without modify rights, the editors and the
    ''' save, open, delete, zoom and new-contact controls are disabled. With rights and a linked
    ''' conto, the master-data editors, conto and destination are disabled and the operator field is
    ''' hidden. Without a conto, each editor goes through GctlSetVisEnab. The new-versus-saved
    ''' settings below then apply in all cases.
    ''' </summary>
    Overridable Public Sub AbilitaDisabilitaControlli()
        Try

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
                cmdContNuovo.Enabled = False

            Else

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
                    lbLe_acclead.Visible = False
                    edLe_acclead.Visible = False
                    GctlSetVisEnab(edLe_notelead, False)

                    ' When a destination is also linked, the three web-site editors are passed
                    ' through GctlSetVisEnab again after being disabled above.
                    If CLN__STD.NTSCInt(edLe_coddest.Text) <> 0 Then
                        GctlSetVisEnab(edLe_website, False)
                        GctlSetVisEnab(edLe_webuid, False)
                        GctlSetVisEnab(edLe_webpwd, False)
                    End If

                Else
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

            ' A new lead shows the operator editor and prefills it. A CRM user of a company with
            ' module bit 32 gets their own name; anyone else gets the UtentePredefinitoCrm
            ' setting, with "Admin" as the default. Delete, extensions, objects, assistance,
            ' contacts, internet and print stay disabled until the lead is saved.
            If bNuovo Then
                GctlSetVisEnab(lbLe_acclead, True)
                GctlSetVisEnab(edLe_acclead, True)
                cmdAcclead.Visible = False
                If (oMenu.ModuliExtDittaDitt(DittaCorrente) And 32) <> 0 Then
                    Dim bIsUtenteCrm As Boolean = False
                    Dim sDefaultCrmUser As String = ""
                    Dim sDefaultQuoUser As String = ""
                    Dim sIdProfiloCrm As String = ""
                    Dim sProfiloQuo As String = ""
                    If oMenu.IsCrmUser(DittaCorrente, bIsUtenteCrm, sDefaultCrmUser, sDefaultQuoUser, sIdProfiloCrm, sProfiloQuo) Then
                        edLe_acclead.Text = oApp.User.Nome
                    Else
                        edLe_acclead.Text = oMenu.GetSettingBus("BS--CLIE", "OPZIONI", ".", "UtentePredefinitoCrm", "Admin", " ", "Admin")
                    End If
                Else
                    edLe_acclead.Text = oMenu.GetSettingBus("BS--CLIE", "OPZIONI", ".", "UtentePredefinitoCrm", "Admin", " ", "Admin")
                End If
                tlbCancella.Enabled = False

                tlbEstensioni.Enabled = False
                tlbOle.Enabled = False
                tlbDatiAssistenza.Enabled = False
                pnContattiTop.Enabled = False
                tlbInternet.Enabled = False

                tlbStampa.Enabled = False
                tlbStampaVideo.Enabled = False
            Else
                ' The operator field lies under the button in the lead window; here it would cover it.
                lbLe_acclead.Visible = False
                edLe_acclead.Visible = False
                GctlSetVisEnab(cmdAcclead, True)
                GctlSetVisEnab(tlbCancella, False)

                ' With extensions off, the shortcut is also removed, so the disabled button cannot
                ' be reached from the keyboard.
                If oCleLead.bGestAnaExt Then
                    GctlSetVisEnab(tlbEstensioni, True)
                Else
                    tlbEstensioni.Enabled = False
                    tlbEstensioni.ItemShortcut = Nothing
                End If

                GctlSetVisEnab(tlbOle, False)
                GctlSetVisEnab(tlbDatiAssistenza, False)
                GctlSetVisEnab(pnContattiTop, False)
                GctlSetVisEnab(tlbInternet, False)
                GctlSetVisEnab(tlbStampa, False)
                GctlSetVisEnab(tlbStampaVideo, False)
            End If

        Catch Err As Exception
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the data binding of the whole form. Old bindings are cleared first, then each
    ''' control gets its "TABLE.column" field, and the bindings are attached to dcLead only at the
    ''' end. The lbXx labels take the xx_ description columns next to each code. Apri calls this
    ''' after dcLead points at the loaded LEADS table.
    ''' </summary>
    Overridable Public Sub Bindcontrols()
        Try

            NTSFormClearDataBinding(Me)

            edLe_codlead.NTSDbField = "LEADS.le_codlead"

            edLe_titolo.NTSDbField = "LEADS.le_titolo"

            edLe_descr1.NTSDbField = "LEADS.le_descr1"
            edLe_descr2.NTSDbField = "LEADS.le_descr2"
            edLe_indir.NTSDbField = "LEADS.le_indir"
            edLe_cap.NTSDbField = "LEADS.le_cap"
            edLe_citta.NTSDbField = "LEADS.le_citta"
            edLe_prov.NTSDbField = "LEADS.le_prov"
            edLe_stato.NTSDbField = "LEADS.le_stato"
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
            ' Check boxes are bound through their NTSText part rather than the control itself.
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

            ' NTSFormAddDataBinding binds every control that has an NTSDbField. It must come after
            ' all the assignments above, or a field set later stays unbound.
            NTSFormAddDataBinding(dcLead, Me)
        Catch Err As Exception
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the three code lists as two-column tables. The combo shows val and stores cod in the
    ''' bound field, so the stored values are the one-letter codes. Each table is accepted so it
    ''' starts with no pending changes.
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
            cbLe_usaem.DataSource = dt
            cbLe_usaem.ValueMember = "cod"
            cbLe_usaem.DisplayMember = "val"

            Dim dt2 As DataTable

            dt2 = New DataTable
            dt2.Columns.Add("cod", GetType(System.String))
            dt2.Columns.Add("val", GetType(System.String))
            ' The single-space code is the undefined privacy entry and matches the " " default
            ' given in InitControls.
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

    ''' <summary>
    ''' Handles events raised by the entity. It reacts only when IsMyThrowRemoteEvent confirms the
    ''' event belongs to this form, and the base class handles it first. Event strings shorter than
    ''' ten characters are ignored. Longer ones are split on "|", and the first ten characters of
    ''' each piece are read.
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
            If e.TipoEvento.Length < 10 Then
                Exit Sub
            End If

            eventi = e.TipoEvento.Split("|"c)
            For index = 0 To eventi.Length - 1
                myevent = Strings.Left(eventi(index), 10)
            Next
        Catch Err As Exception
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the form between the empty state and edit. AbilitaControlli always runs first as
    ''' the common baseline. gOpNessuna clears the entity's new flag, hides the lead tab and
    ''' disables the working buttons. Any other value shows the first tab and the working buttons,
    ''' then calls AbilitaDisabilitaControlli last so its restrictions take effect over the settings
    ''' above.
    ''' </summary>
    Overridable Public Sub SetStato(ByVal nStato As Integer)
        Try
            AbilitaControlli()

            If nStato = gOpNessuna Then
                oCleLead.bNew = False

                ' tsLead.Visible is what FormClosing tests to decide whether a save prompt is
                ' needed.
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
                pnContattiTop.Enabled = False
                tlbInternet.Enabled = False

                GctlSetVisEnab(tlbApriFittizio, False)
                tlbStampa.Enabled = False
                tlbEmailScambiate.Enabled = False
                tlbStampaVideo.Enabled = False

                lbLe_acclead.Visible = False
                edLe_acclead.Visible = False
                cmdAcclead.Visible = False
                If CLN__STD.IsBis Then
                    GctlSetVisEnab(tlbStrumenti, False)
                End If
            Else
                tsLead.SelectedTabPageIndex = 0
                GctlSetVisEnab(tsLead, True)
                tlbNuovo.Enabled = False
                tlbApri.Enabled = False
                GctlSetVisEnab(tlbSalva, False)
                GctlSetVisEnab(tlbRipristina, False)
                ' Delete is passed through GctlSetVisEnab only for a saved lead, so a new lead
                ' keeps delete disabled.
                If Not bNuovo Then GctlSetVisEnab(tlbCancella, False)
                GctlSetVisEnab(tlbZoom, False)
                If oCleLead.bGestAnaExt Then GctlSetVisEnab(tlbEstensioni, False)
                GctlSetVisEnab(tlbOle, False)
                GctlSetVisEnab(tlbDatiAssistenza, False)
                GctlSetVisEnab(pnContattiTop, False)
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

    ''' <summary>
    ''' Prints the current lead with the BSCRLEAD report after the save prompt, which can cancel the
    ''' print. ReportPEInit returns a two-dimensional array whose columns 1 to its upper bound
    ''' describe the report parts. Row 0 holds each part's handle, row 2 a selection formula, rows 3
    ''' to 12 formula names, and rows 13 to 22 their values.
    ''' </summary>
    Overridable Public Sub Stampa(ByVal nDestin As Integer)
        Dim nHand As Integer = 0
        Dim sSQL As String = ""
        Dim RetVal As Object
        Try
            If Not Salva(False) Then Exit Sub
            ' The selection formula limits the report to this company and lead. For example, lead
            ' 42 gives "{leads.codditt} = <quoted company> And {leads.le_codlead} = 42".
            sSQL = "{leads.codditt} = " & ConvStrRpt(DittaCorrente) & " And {leads.le_codlead} = " & CLN__STD.NTSCInt(edLe_codlead.Text)

            RetVal = oMenu.ReportPEInit(oApp.Ditta, Me, "BSCRLEAD", "Reports1", " ", 0, nDestin, "BSCRLEAD.RPT", False, "Stampa dati Leads", False)
            If RetVal Is Nothing Then Exit Sub
            Dim nParam As Integer
            Dim xx As Integer

            For nParam = 1 To UBound(CType(RetVal, Array), 2)
                ' The first part gets the lead filter directly. The other parts get their own
                ' selection formula, resolved against that filter, only when row 2 is not blank.
                ' Each formula named in rows 3 to 12 takes its value from ten rows below: xx = 3
                ' reads its value from row 13.
                If nParam = 1 Then
                    nHand = oMenu.PESetSelectionFormula(CLN__STD.NTSCInt(CType(RetVal, Array).GetValue(0, nParam)), sSQL)
                    nHand = oMenu.ReportPEVai(CLN__STD.NTSCInt(CType(RetVal, Array).GetValue(0, nParam)))
                Else
                    If Trim(CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(2, nParam))) <> "" Then nHand = oMenu.PESetSelectionFormula(CLN__STD.NTSCInt(CType(RetVal, Array).GetValue(0, nParam)), CrpeResolveFormula(Me, CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(2, nParam)), sSQL))
                    For xx = 3 To 12
                        If Trim(CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(xx, nParam))) <> "" Then nHand = oMenu.PESetFormula(CInt(CType(RetVal, Array).GetValue(0, nParam)), CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(xx, nParam)), CrpeResolveFormula(Me, CLN__STD.NTSCStr(CType(RetVal, Array).GetValue(xx + 10, nParam)), ""))
                    Next
                    nHand = oMenu.ReportPEVai(CLN__STD.NTSCInt(CType(RetVal, Array).GetValue(0, nParam)))
                End If
            Next
        Catch Err As Exception
            CLN__STD.GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the contact editor for one organisation entry, where 0 asks ApriOrganig for a new one,
    ''' and writes the result back to ORGANIG. cpar is passed to the child, which reports back
    ''' through it: bPar2 whether to save, bPar4 whether to go on with another entry, and rows in
    ''' dtOrg to ask for a deletion. Errors go to GestError, and callers then reload the lead.
    ''' </summary>
    Public Overridable Sub ApriOrganizzazione(ByVal lOrganig As Integer)

        Dim cpar As New CLE__CLDP
        Dim dtMem As DataTable
        Dim dtOrg As DataTable

        Try

            Do While True

                oCleLead.ApriOrganig(lOrganig = 0, lOrganig _
                                        , NTSCInt(edLe_conto.Text) _
                                        , NTSCInt(edLe_coddest.Text), dsOrga)

                ' dtMem keeps a full copy of the loaded rows, because RejectChanges below can
                ' remove the child's edits and row 0 of the copy is what the deletion path
                ' re-adds. dtOrg has the columns only.
                dtMem = dsOrga.Tables("ORGANIG").Copy
                dtOrg = dsOrga.Tables("ORGANIG").Clone

                cpar.ctlPar1 = dsOrga
                cpar.ctlPar2 = dtOrg
                cpar.dPar1 = NTSCInt(edLe_conto.Text)
                cpar.dPar2 = NTSCInt(edLe_codlead.Text)
                cpar.dPar3 = NTSCInt(edLe_coddest.Text)
                cpar.bPar1 = True
                cpar.strPar1 = "L"
                cpar.bPar2 = True
                cpar.bPar4 = False

                Dim wndOrga As FRMCRORGA = NTSNewFormModal("FRMCRORGA")
                wndOrga.Init(oMenu, cpar, DittaCorrente, Nothing)
                ' lProgr, account, destination and lead code are set after Init and before
                ' InitEntity and ShowDialog, so the child has them when it loads.
                wndOrga.lProgr = lOrganig
                wndOrga.lConto = NTSCInt(edLe_conto.Text)
                wndOrga.lCoddest = NTSCInt(edLe_coddest.Text)
                wndOrga.lCodlead = NTSCInt(edLe_codlead.Text)
                wndOrga.InitEntity(oCleLead)
                wndOrga.ShowDialog()
                wndOrga.Dispose()

                If Not cpar.bPar2 Then

                    dsOrga.Tables("ORGANIG").RejectChanges()

                    If dtOrg.Rows.Count > 0 Then
                        dsOrga.Tables("ORGANIG").Rows.Add(dtMem.Rows(0).ItemArray)
                        dsOrga.Tables("ORGANIG").AcceptChanges()
                        dsOrga.Tables("ORGANIG").Rows(0).Delete()
                        oCleLead.SalvaOrganig(True, lOrganig)

                    Else
                        ' A new entry, with lOrganig 0, is saved as an insert and an existing one
                        ' as an update, both through row 0 of ORGANIG.
                        If lOrganig = 0 Then
                            dsOrga.Tables("ORGANIG").Rows(0).SetAdded()
                        Else
                            dsOrga.Tables("ORGANIG").Rows(0).SetModified()
                        End If

                        oCleLead.SalvaOrganig(False, lOrganig)

                    End If

                End If

                If Not cpar.bPar4 Then Exit Do
                ' A further pass always works on a new entry, whatever entry the first pass
                ' edited.
                lOrganig = 0

            Loop

        Catch Err As Exception

            GestError(Err, Me)

        End Try

    End Sub

    ''' <summary>
    ''' A double-click on a contact row works like the open button. It goes through
    ''' cmdContApri_Click, so pending lead edits are offered for saving and the lead is reloaded
    ''' afterwards.
    ''' </summary>
    Public Overridable Sub grvOrga_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grvOrga.DoubleClick

        Try

            If grvOrga.NTSGetCurrentDataRow IsNot Nothing Then cmdContApri_Click(cmdContApri, Nothing)

        Catch Err As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows the payment and delivery-terms codes of the linked customer account and their
    ''' descriptions. With no conto, the six controls are hidden; otherwise they are shown and
    ''' filled from ANAGRA. Apri calls this last, after binding, because it reads edLe_conto.
    ''' </summary>
    Public Overridable Sub CaricaCampiConto()

        Dim dtwMycf As New DataTable
        Dim strErrore As String = ""
        Dim bCtrl As Boolean

        Try
            If NTSCInt(edLe_conto.Text) = 0 Then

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

                bCtrl = oMenu.ValCodiceDb(edLe_conto.Text, DittaCorrente, "ANAGRA", "N", "", dtwMycf)
                If bCtrl = True Then

                    ' The payment code goes through NTSCInt before becoming text, so a missing
                    ' value shows as "0". That "0" then fails the non-zero test below and clears
                    ' the description.
                    edPagaConto.Text = NTSCStr(NTSCInt(dtwMycf.Rows(0)("an_codpag")))

                    edPortoConto.Text = NTSCStr(dtwMycf.Rows(0)("an_porto"))

                    ' strErrore is reused for both lookups. Each successful ValCodiceDb call
                    ' overwrites it with the description of the code just checked, and that is
                    ' copied to the label right away.
                    bCtrl = (NTSCInt(edPagaConto.Text) <> 0) And _
                            oMenu.ValCodiceDb(edPagaConto.Text, DittaCorrente, "TABPAGA", "N", strErrore)
                    If bCtrl = True Then
                        lbXxPagaConto.Text = strErrore
                    Else
                        lbXxPagaConto.Text = ""
                    End If

                    ' The delivery-terms code is kept as text, so a blank value clears its
                    ' description label.
                    bCtrl = (Not Trim(edPortoConto.Text) = "") And _
                            oMenu.ValCodiceDb(edPortoConto.Text, DittaCorrente, "TABPORT", "S", strErrore)
                    If bCtrl = True Then
                        lbXxPortoConto.Text = strErrore
                    Else
                        lbXxPortoConto.Text = ""
                    End If

                End If

                If oCleLead.bVisLeadConto Then
                    GctlSetVisEnab(cmdConto, True)
                End If

            End If

        Catch ex As Exception
            GestError(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the customer form on the linked account through an "APRI;C;" call string, as the
    ''' customer module expects. It does nothing when no conto is linked.
    ''' </summary>
    Public Overridable Sub cmdConto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdConto.Click

        Dim strParam As String = ""

        Try

            If NTSCInt(edLe_conto.Text) = 0 Then Exit Sub

            strParam = "APRI;C;" & edLe_conto.Text

            oMenu.RunChild("SytaVan", "FRM__CLIE", "", DittaCorrente, "", "BN__CLIE", Nothing, strParam, True, False)

        Catch Err As Exception

            GestError(Err, Me)

        End Try

    End Sub



End Class
