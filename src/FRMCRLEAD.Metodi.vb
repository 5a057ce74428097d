' Code-behind for the lead editing form. It opens a lead, guards access to it and saves it, and
' its toolbar handlers start related child forms. Apri loads the lead, its contacts and extra data
' through oCleLead.ApriTutto into dsLead, dsOrga and dsAnaext, binds them, and may limit editing
' through oCleLead.bAccmod. Salva writes the same datasets back through oCleLead.SalvaLead. The
' toolbar handlers read the lead code from edLe_codlead or the focused row of grvOrga, pack it
' into a CLE__CLDP, and pass it to oMenu.RunChild or to a modal form that shares oCleLead. Apri
' must therefore run before the other methods have data to work on.
Imports SytaVan.CLN__STD

Partial Public Class FRMCRLEAD
    Inherits FRM__CHIL

#Region " Dichiarazioni "

#End Region

#Region " Metodi Eventi Toolbar di Default"

    ''' <summary>
    ''' Sends e-mail to the focused contact's address when the contacts grid has focus on a contact,
    ''' otherwise to the lead's own address.
    ''' </summary>
    Public Overridable Sub tlbEmail_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEmail.ItemClick
        ' Stays 0 in every path here, so the mail composer gets 0 in dPar3 and the activity string
        ' gets nine zeros in its second field.
        Dim iNumeroAttivitaCrmDaEmail As Integer = 0
        Dim oParams As New CLE__CLDP
        Dim strEmailAddress As String
        ' These defaults are replaced with the current date and time before they are used in the
        ' activity string.
        Dim strData As String = "01011900"
        Dim strOrario As String = "0000"
        ' Left empty for the integrated composer, which gets an empty company; the activity path
        ' replaces it with DittaCorrente.
        Dim strDitta As String = ""
        Dim lNumeroAttivita As Integer = 0

        Try
            ' The contact's address is used only when the contacts grid itself has focus and a row
            ' exists. Otherwise the lead's address is used.
            Dim bFocused As Boolean = Me.grvOrga.Focused
            If bFocused = True AndAlso Me.grvOrga.NTSGetCurrentDataRow() IsNot Nothing Then
                strEmailAddress = NTSCStr(Me.grvOrga.NTSGetCurrentDataRow().Item("og_email"))
            Else
                strEmailAddress = Me.edLe_email.Text
            End If
            ' The integrated composer is opened when bUsaMailIntegrata is set. Otherwise an
            ' activity may be created first and then the system mail handler is opened.
            If Me.bUsaMailIntegrata Then
                oParams.bPar1 = True
                oParams.bPar2 = True
                oParams.bPar3 = True
                oParams.bPar4 = True
                oParams.bPar5 = True
                oParams.dPar3 = iNumeroAttivitaCrmDaEmail
                ' A blank address is replaced with fixed text, so the composer always receives a
                ' non-empty recipient.
                If strEmailAddress.Trim = "" Then strEmailAddress = "nome_utente@dominio..."
                oParams.strPar3 = strEmailAddress
                oMenu.RunChild("SytaVan", "FRMEMWMAI", oApp.Tr(Me, 128992049516638268, "Composizione e-mail"), strDitta, "", "BNEMWMAI", oParams, "", False, True)
            Else
                ' posso anche non inserire automaticamente l'attività perchè posso chiederlo dall'apposita console
                If strCreaAttivitàInvioEmail = "P" Or strCreaAttivitàInvioEmail = "S" Then
                    If strDitta = "" Then strDitta = DittaCorrente
                    strData = Now.ToString("ddMMyyyy")
                    strOrario = Now.ToString("HHmm")
                    ' The counter is read with LegNuma, then passed to AggNuma. The value AggNuma
                    ' returns becomes the activity number, so the two calls must stay in this
                    ' order.
                    lNumeroAttivita = oCleLead.LegNuma("C7", " ", 0)
                    lNumeroAttivita = oCleLead.AggNuma("C7", " ", 0, lNumeroAttivita)
                    ' Builds a semicolon-terminated string of five fields: the activity number in
                    ' nine digits, two more nine-digit fields, the date as ddMMyyyy and the time
                    ' as HHmm. For example, number 42 gives "000000042;000000000;000000000;"
                    ' followed by the date and time.
                    oParams.strParam = lNumeroAttivita.ToString("000000000") + ";" + iNumeroAttivitaCrmDaEmail.ToString().PadLeft(9, "0"c) + ";" + "".PadLeft(9, "0"c) + ";" + strData + ";" + strOrario + ";"
                    oMenu.RunChild("SytaVan", "FRMCRCRAC", oApp.Tr(Me, 128989741303364215, "Gestione Attività"), strDitta, "", "BNCRCRAC", oParams, "", False, True)
                End If

                ' The same fallback is applied as in the integrated branch, so the mailto target
                ' is never blank.
                If strEmailAddress.Trim = "" Then strEmailAddress = "nome_utente@dominio..."
                ' IsBis() chooses how the mailto link is launched: through IS_ExecOnSbc, or
                ' locally through NTSProcessStart.
                If IsBis() Then
                    IS_ExecOnSbc("", "mailto:" + strEmailAddress)
                Else
                    NTSProcessStart("mailto:" + strEmailAddress, "")
                End If
            End If
        Catch ex As Exception
            ' Any failure is reported through GestError and the handler simply ends. A failure
            ' after the activity form was launched does not undo that activity.
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Sub
        End Try
    End Sub

    Public Overridable Sub tlbEmailScambiate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEmailScambiate.ItemClick
        Dim oParams As New CLE__CLDP
        Try
            ' The console receives the entity kind "Lead" in strPar3 and the lead code as text in
            ' strPar1. It opens even when edLe_codlead is empty.
            oParams.strPar3 = "Lead"
            oParams.strPar1 = Me.edLe_codlead.Text
            oMenu.RunChild("SytaVan", "FRMEMCMAI", oApp.Tr(Me, 129048283640958247, "Console e-mail"), DittaCorrente, "", "BNEMCMAI", oParams, "", False, False)
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Sub
        End Try
    End Sub

    Public Overridable Sub tlbRuoliMultipli_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRuoliMultipli.ItemClick
        Dim oParams As New CLE__CLDP
        Try

            ' Without a current contact row there is no og_progr to pass, so nothing is opened.
            If Me.grvOrga.NTSGetCurrentDataRow Is Nothing Then Exit Sub

            ' Reads the registry option with default "0". The string "0" converts to False, so the
            ' feature is off unless the option is set.
            Dim bAttivaRuoliMultipli As Boolean = CType(oMenu.GetSettingBus("OPZIONI", ".", ".", "AttivaRuoliMultipli", "0", ".", "0"), Boolean)
            If bAttivaRuoliMultipli Then
                ' The selected contact's og_progr is the key passed to the roles form.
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
            ' A lead code of 0 means no saved lead is loaded, so nothing is opened.
            If NTSCInt(Me.edLe_codlead.Text) = 0 Then Exit Sub
            ' Sends "L" together with the numeric lead code, so the target form knows the code
            ' refers to a lead.
            oParams.strPar1 = "L"
            oParams.dPar1 = NTSCInt(Me.edLe_codlead.Text)
            oMenu.RunChild("SytaVan", "FRM__SKYP", "", DittaCorrente, "", "BN__SKYP", oParams, "", False, True)
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Sub
        End Try
    End Sub

#End Region

#Region " Metodi Eventi Toolbar Specifici "
    Public Overridable Sub cmdAcclead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAcclead.Click
        Dim wndChild As FRMCRACCL = Nothing
        '----
        Try
            ' Runs before edLe_codlead is read, so the check below sees the control's current
            ' value.
            ValidaLastControl()
            If NTSCInt(Me.edLe_codlead.Text) <= 0 Then Exit Sub
            wndChild = NTSNewFormModal("FRMCRACCL")
            wndChild.Init(oMenu, Nothing, DittaCorrente, Nothing)
            ' The lead code is set before InitEntity. The modal form then works on the same
            ' oCleLead instance as this form.
            wndChild.lCodlead = NTSCInt(Me.edLe_codlead.Text)
            wndChild.InitEntity(oCleLead)
            wndChild.ShowDialog()
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Sub
        Finally
            ' The modal form is disposed on every path, including an early error, since it was
            ' created here.
            If wndChild Is Nothing = False Then
                wndChild.Dispose()
            End If
            wndChild = Nothing
        End Try
    End Sub
#End Region

#Region " Dichiarazioni controlli toolbar "
#End Region

#Region " Metodi "

    Public Overridable Function Apri(ByVal bNew As Boolean, ByVal bShowDialog As Boolean, ByVal bDaModale As Boolean) As Boolean
        Dim lCodlead As Integer = 0
        Dim wndChild As FRMCRAPLE = Nothing
        '----
        Try
            bNuovo = bNew
            ' Opening from outside a modal call starts with edit permission granted. The CRM check
            ' further down may still show a refusal for an existing lead.
            If Not bDaModale Then
                oCleLead.bAccmod = True
            End If
            If bShowDialog Then
                ' Se passato codice lead carica in automatico quel lead altrimenti apre il dialog per la scelta del lead
                If Not oCallParams Is Nothing Then
                    lCodlead = Me.lCodlead
                Else
                    ' For a new lead with no call parameters, no chooser is shown and lCodlead
                    ' stays 0.
                    If bNew = False Then
                        wndChild = NTSNewFormModal("FRMCRAPLE")
                        wndChild.Init(oMenu, Nothing, DittaCorrente, Nothing)
                        wndChild.edCodlead.Text = "0"
                        wndChild.InitEntity(oCleLead)
                        wndChild.ShowDialog()
                        ' Cancelling the chooser makes Apri return False without loading anything.
                        If wndChild.bOk = False Then
                            Apri = False
                            Exit Function
                        End If
                        lCodlead = NTSCInt(wndChild.edCodlead.Text)
                    End If
                End If
            Else
                ' Without a dialog, the lead currently shown in edLe_codlead is reloaded.
                lCodlead = NTSCInt(Me.edLe_codlead.Text)
            End If
            Me.Cursor = Cursors.WaitCursor
            ' ApriTutto fills all three datasets at once. If it fails, Apri stops before any
            ' binding is touched.
            If oCleLead.ApriTutto(bNuovo, lCodlead, dsLead, dsOrga, dsAnaext) = False Then
                Apri = False
                Exit Function
            End If
            Me.dcLead.DataSource = dsLead.Tables("LEADS")
            If bNuovo = False Then
                ' For an existing lead, the loaded rows are marked unchanged so RecordIsChanged in
                ' Salva reflects only user edits. A new lead keeps its rows as added.
                dsLead.AcceptChanges()
            End If
            ' A non-new open that returns no LEADS row means the code does not exist.
            If bNuovo = False And dsLead.Tables("LEADS").Rows.Count = 0 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128892720377799611, "Lead inesistente."))
                Apri = False
                Exit Function
            End If
            ' Refreshes the bindings and moves to the first row, so the controls show the row just
            ' loaded.
            Me.dcLead.ResetBindings(False)
            Me.dcLead.MoveFirst()
            If bNew = False Then
                NumeroPost()
            End If
            Bindcontrols()
            ' dopo aver aperto il lead occorre bloccare i campi di inserimento se non siamo in caso di nuovo lead o chiamata da fuori modale
            If bNuovo = False And bDaModale = False AndAlso lCodlead > 0 Then
                ' The CRM access check applies only when value 32 is set in the company's extended
                ' module mask. Otherwise edit permission is granted.
                If (oMenu.ModuliExtDittaDitt(DittaCorrente) And 32) <> 0 Then
                    Dim bIsUtenteCrm As Boolean = False
                    Dim sDefaultCrmUser As String = ""
                    Dim sDefaultQuoUser As String = ""
                    Dim sIdProfiloCrm As String = ""
                    Dim sProfiloQuo As String = ""
                    ' controlliamo se l'utilizzatore è abilitato al CRM
                    If oMenu.IsCrmUser(DittaCorrente, bIsUtenteCrm, sDefaultCrmUser, sDefaultQuoUser, sIdProfiloCrm, sProfiloQuo) = True Then
                        ' The message is built once with the lead code between '|' marks and
                        ' reused by both refusals below.
                        Me.strMsg = oApp.Tr(Me, 128920315706999275, "Accesso non consentito : operatore non autorizzato ad operare in modifica con il lead '|" + Me.edLe_codlead.Text + "|'")
                        ' When CercaAccessiCrmDaLead returns False, opening is refused. The lead
                        ' data has already been loaded and bound at this point.
                        If Not oMenu.CercaAccessiCrmDaLead(DittaCorrente, NTSCInt(Me.edLe_codlead.Text), oCleLead.bAccmod) Then
                            oApp.MsgBoxErr(Me.strMsg)
                            Apri = False
                            Exit Function
                        End If
                        ' The lead still opens here; only the message is shown when bAccmod ended
                        ' up False.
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
            ' The contacts are bound after the access checks, so a refused open leaves the grid's
            ' earlier source in place.
            Me.dcOrga.DataSource = dsOrga.Tables("ORGANIG")
            dsOrga.AcceptChanges()

            Me.grOrga.DataSource = Me.dcOrga

            ' The form is put in edit state and the account-related fields are loaded only after a
            ' successful load.
            Me.SetStato(NTSStateChild.InEdit)
            Me.CaricaCampiConto()
            Me.edLe_descr1.Focus()
            Apri = True
        Catch ex As Exception
            ' After an error, Apri returns its default value, False.
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Function
        Finally
            If Not wndChild Is Nothing Then wndChild.Dispose()
            wndChild = Nothing
            ' The wait cursor is reset in Finally, so every early exit above also restores it.
            Me.Cursor = Cursors.Default
        End Try
    End Function

    Public Overridable Function IsLeadDeletable() As Boolean

        Try
            'Se il Lead è Salvato in Anagrafica Clienti e il controllo non è abilitato alla
            'modifica non è possibile cancellare il lead
            If NTSCInt(Me.edLe_conto.Text) <> 0 And Me.edLe_conto.Enabled = False Then
                ' Deletion is blocked only when the lead has a non-zero account and edLe_conto is
                ' disabled. A non-zero account in an enabled field does not block it.
                oApp.MsgBoxInfo(oApp.Tr(Me, 128913421062586475, "Attenzione!" + vbCrLf + "Il Lead che si vuole eliminare è collegato all'Anagrafica Clienti." + vbCrLf + "Cancellazione non possibile."))
                Return False
            End If
            '----
            Return True
        Catch ex As Exception
            ' After an error, the function returns its default value, False, so the lead is
            ' treated as not deletable.
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Function
        End Try
    End Function

    Public Overridable Function Salva(ByVal bRipristina As Boolean) As Boolean
        Try
            ' Runs before RecordIsChanged is checked, so the control being edited is taken into
            ' account.
            ValidaLastControl()
            ' When nothing changed, no question is asked and Salva returns True.
            If oCleLead.RecordIsChanged = True Then
                ' If GctlControllaOutNotEqual returns False, the save stops before the
                ' confirmation prompt.
                If GctlControllaOutNotEqual() = False Then
                    Salva = False
                    Exit Function
                End If
                ' The default answer is Yes. The result is kept in the dRes field.
                dRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128909284894843554, "Confermi il salvataggio?"))
                Select Case dRes
                    Case DialogResult.Yes
                        ' The lead is saved together with the edLe_acclead text and the extra data
                        ' in dsAnaext. On failure, Salva returns False and the form keeps its
                        ' new/edit state.
                        If oCleLead.SalvaLead(False, Me.edLe_acclead.Text, dsAnaext) = False Then
                            Return False
                        End If
                        ' After a successful save, the lead is no longer treated as new.
                        Me.bNuovo = False
                        Me.SetStato(NTSStateChild.InEdit)
                    Case DialogResult.No
                        ' Answering No discards the edits through tlbRipristina when bRipristina
                        ' is True, and Salva then returns True. Otherwise it returns False.
                        If bRipristina Then
                            tlbRipristina_ItemClick(Nothing, Nothing)
                        Else
                            Return False
                        End If
                    Case DialogResult.Cancel
                        Return False
                End Select
            End If
            ' Reset even when nothing changed, so the entity is not left flagged as new after a
            ' successful Salva.
            oCleLead.bNew = False
            '----
            Salva = True
        Catch ex As Exception
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Gives every lead field and most toolbar commands back their normal state, enabled.
    ''' edLe_codlead, edLe_conto, edLe_acclead and the contacts grid are not in this list.
    ''' </summary>
    Public Overridable Sub AbilitaControlli()
        Try
            ' Every listed control gets the same GctlSetVisEnab call. A control added to the form
            ' but not to this list keeps whatever state it already had.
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
            Me.GctlSetVisEnab(Me.tlbContatti, False)
            Me.GctlSetVisEnab(Me.tlbNuovoContatto, False)
            Me.GctlSetVisEnab(Me.tlbInternet, False)
            Me.GctlSetVisEnab(Me.tlbStrumenti, False)
            Me.GctlSetVisEnab(Me.tlbStampa, False)
            Me.GctlSetVisEnab(Me.tlbStampaVideo, False)
            ' edLe_inlavoraz is handled last, after the toolbar items. An error in an earlier call
            ' leaves it unchanged.
            Me.GctlSetVisEnab(Me.edLe_inlavoraz, False)
        Catch ex As Exception
            ' An error here leaves the controls already processed enabled and the rest unchanged.
            ' Nothing is rethrown.
            GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

#Region "Excel"
#End Region

#Region " Controls IDE-managed "
#End Region

#Region "Property Eventi Toolbar"
#End Region

End Class
