''' <summary>The lead window's fields: lookups, code descriptions, checks, account, call parameters, access rules, posts.</summary>
Public Class FRMCRLEADCampiTest

    ''' <summary>Picks the row of code strCodice in the next lookup window, and remembers the codes it offered.</summary>
    Private Shared Sub ScegliNelloZoom(ByVal strCodice As String, Optional ByVal offerti As List(Of String) = Nothing)
        ' The loop walks every row of the lookup grid. It adds each first-column code to offerti
        ' only when a list was passed, since ?. skips the call on Nothing. It moves the current
        ' cell to the row whose code equals strCodice. If no row matches, OK confirms whichever
        ' row was already current.
        QuandoAperta(Of NTSZOOM)(Sub(z)
                                     For Each r As DataGridViewRow In z.grZoom.Rows
                                         offerti?.Add(CStr(r.Cells(0).Value))
                                         If CStr(r.Cells(0).Value) = strCodice Then z.grZoom.CurrentCell = r.Cells(0)
                                     Next
                                     z.cmdOk.PerformClick()
                                 End Sub)
    End Sub

    <Fact>
    Public Sub ZoomDelComuneRiempieCapCittaEProvincia()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   ' Focus decides which field the zoom button serves. Picking L219 in the lookup
                   ' fills postcode, city and province together, and the province is read back
                   ' from the LEADS row.
                   wnd.edLe_citta.Focus()
                   ScegliNelloZoom("L219")
                   wnd.tlbZoom.PerformClick()
                   Assert.Equal("10121", wnd.edLe_cap.Text)
                   Assert.Equal("Torino", wnd.edLe_citta.Text)
                   Assert.Equal("TO", wnd.dsLead.Tables("LEADS").Rows(0)!le_prov)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZoomDelloStatusCommercialeOffreQuelliDeiLead()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   wnd.tsLead.SelectedTabPageIndex = 1
                   wnd.edLe_codstco.Focus()
                   Dim offerti As New List(Of String)
                   ' The status lookup offers only codes 1 and 2, and picking 2 shows its
                   ' description. After a zone pick of 3 in between, the status lookup reopens
                   ' positioned on the field's own value 2, not on 3. Annulla then leaves
                   ' le_codstco at 2.
                   ScegliNelloZoom("2", offerti)
                   wnd.tlbZoom.PerformClick()
                   Assert.Equal({"1", "2"}, offerti)
                   Assert.Equal("Offerta inviata", wnd.lbXx_codstco.Text)
                   wnd.edLe_zona.Focus()
                   ScegliNelloZoom("3")
                   wnd.tlbZoom.PerformClick()
                   wnd.edLe_codstco.Focus()
                   Dim strAperto As String = ""
                   QuandoAperta(Of NTSZOOM)(Sub(z)
                                                strAperto = CStr(z.grZoom.CurrentRow.Cells(0).Value)
                                                z.cmdAnnulla.PerformClick()
                                            End Sub)
                   wnd.tlbZoom.PerformClick()
                   Assert.Equal("2", strAperto)
                   Assert.Equal(2, wnd.dsLead.Tables("LEADS").Rows(0)!le_codstco)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZoomStandardDiUnCampoCodificato()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   wnd.tsLead.SelectedTabPageIndex = 1
                   wnd.edLe_zona.Focus()
                   ScegliNelloZoom("3")
                   wnd.tlbZoom.PerformClick()
                   ' The zone lookup writes the chosen code as the number 3 into le_zona and shows
                   ' its description next to the field.
                   Assert.Equal(3, wnd.dsLead.Tables("LEADS").Rows(0)!le_zona)
                   Assert.Equal("Sud", wnd.lbXx_zona.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnValoreRifiutatoTornaIlVecchioELasciaIlLeadComEra_VuotoScriveZero()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(oApp)
                   wnd.tsLead.SelectedTabPageIndex = 1
                   Scrivi(wnd.edLe_zona, "2", wnd.edLe_categ)
                   Assert.Equal("Centro", wnd.lbXx_zona.Text)
                   ' Text that is not a number raises exactly one message, and the editor goes
                   ' back to the last accepted value 2. An empty value is stored as 0, and that 0
                   ' reaches the database on save.
                   Scrivi(wnd.edLe_zona, "abc", wnd.edLe_categ)
                   Assert.Single(oApp.Messaggi, "Il campo 'Zona' deve essere un numero.")
                   Assert.Equal("2", wnd.edLe_zona.Text)
                   Scrivi(wnd.edLe_zona, "", wnd.edLe_categ)
                   Assert.Equal("0", wnd.edLe_zona.Text)
                   Assert.True(wnd.Salva(False))
                   Assert.Equal(0, Sql("SELECT le_zona FROM leads WHERE le_codlead = 7").Rows(0)(0))
                   oApp.Messaggi.Clear()
                   wnd.tsLead.SelectedTabPageIndex = 1
                   Scrivi(wnd.edLe_zona, "99", wnd.edLe_categ)
                   Assert.Equal("0", wnd.edLe_zona.Text)
                   wnd.tsLead.SelectedTabPageIndex = 0
                   NellaFinestra(Of FRMCRACCL)(Sub() wnd.cmdAcclead.PerformClick(), Sub(w)
                                                                                       w.dsAccl.Tables("ACCLEAD").Rows(0)!opcr_crmmod = "N"
                                                                                       w.tlbSalva.PerformClick()
                                                                                       w.tlbEsci.PerformClick()
                                                                                   End Sub)
                   wnd.tlbSalva.PerformClick()
                   wnd.tlbRipristina.PerformClick()
                   Assert.Equal({"Codice '99' inesistente.", "Salvare le modifiche apportate alla riga?"}, oApp.Messaggi)
                   Assert.Equal("N", Sql("SELECT opcr_crmmod FROM acclead WHERE opcr_codlead = 7").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub SalvaRifiutaUnValoreFuoriIntervalloNominandoIlCampo()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(oApp)
                   wnd.tsLead.SelectedTabPageIndex = 1
                   ' 123456 is outside the 0 to 99999 range of this field. Salva returns False,
                   ' the message names the field by its label, and the stored value stays 0.
                   Scrivi(wnd.edLe_abi, "123456", wnd.edLe_cab)
                   Assert.False(wnd.Salva(False))
                   Assert.Contains("Il campo 'ABI Banca' deve essere compreso tra 0 e 99999.", oApp.Messaggi)
                   Assert.Equal(0, Sql("SELECT le_abi FROM leads WHERE le_codlead = 7").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub UnLeadCollegatoAUnContoMostraPagamentoEPortoEBloccaLAnagrafica()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva, 1001)
                   ' A lead linked to account 1001 shows payment 2, the payment and delivery
                   ' descriptions, and the account name. On page 1 the account button is hidden
                   ' because VisLeadConto is not set. The name and account fields are locked,
                   ' while the lead notes stay editable.
                   Assert.Equal("2", wnd.edPagaConto.Text)
                   Assert.Equal("Bonifico 30 gg", wnd.lbXxPagaConto.Text)
                   Assert.Equal("Franco", wnd.lbXxPortoConto.Text)
                   Assert.Equal("Bianchi S.p.A.", wnd.lbXx_conto.Text)
                   wnd.tsLead.SelectedTabPageIndex = 1
                   Assert.False(wnd.cmdConto.Visible)
                   Assert.False(wnd.edLe_descr1.Enabled)
                   Assert.False(wnd.edLe_conto.Enabled)
                   Assert.True(wnd.edLe_notelead.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub NuovoDaOrganizzazioneSalvatoAllaChiusuraRestituisceIlCodice()
        Esegui(Sub()
                   ' The row with og_ columns is passed as ctlPar1, and RunChild with "NUOV" opens
                   ' a new lead prefilled from it. Closing the window saves the lead and writes
                   ' its new code, 1, back into dPar1. That code is then used to find the stored
                   ' city.
                   Dim dt As New DataTable
                   dt.Columns.Add("og_descont")
                   dt.Columns.Add("og_citta")
                   dt.Columns.Add("og_fax")
                   dt.Rows.Add("Gamma Srl", "Roma", "06 123")
                   Dim oParam As New CLE__CLDP With {.ctlPar1 = dt.Rows(0)}
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = Menu(oApp).RunChild("SytaVan", "FRMCRLEAD", "", "", "", "", oParam, "NUOV", False, True)
                   Attendi()
                   Assert.Equal("Gamma Srl", wnd.edLe_descr1.Text)
                   Assert.Equal("06 123", wnd.edLe_faxtlx.Text)
                   wnd.Close()
                   Assert.Equal(1, oParam.dPar1)
                   Assert.Equal("Roma", Sql("SELECT le_citta FROM leads WHERE le_codlead = 1").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub UnCodiceDiNoveCifreApreIlLead()
        Esegui(Sub()
                   FRMCRLEADTest.LeadDiProva(7, "Beta Spa")
                   ' The parameter begins with the nine-digit code 000000007 before the first ';',
                   ' and the window opens lead 7 from it.
                   Dim wnd As FRMCRLEAD = ApriFinestra(New AppDiProva, "FRMCRLEAD", "000000007;X")
                   Assert.Equal("Beta Spa", wnd.edLe_descr1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DirittiDellOperatoreCrmSulLead()
        Esegui(Sub()
                   FRMCRLEADTest.LeadDiProva(7, "Beta Spa")
                   ' Rossi has an acclead row for lead 7 of company PROVA. IsCrmUser succeeds for
                   ' Rossi and reports the CRM profile. CercaAccessiCrmDaLead returns True for
                   ' lead 7 and changes bAccmod from True to False. For lead 8, which has no row,
                   ' it returns False. For Admin, IsCrmUser returns False.
                   Sql("INSERT INTO acclead VALUES ('PROVA', 7, 'Rossi', 'S', 'N')")
                   Dim oApp As New AppDiProva
                   oApp.User.Nome = "Rossi"
                   Dim oMenu As CLE__MENU = Menu(oApp)
                   Dim bCrm As Boolean, strUtente As String = "", s2 As String = "", strProfilo As String = "", s4 As String = ""
                   Assert.True(oMenu.IsCrmUser("PROVA", bCrm, strUtente, s2, strProfilo, s4))
                   Assert.Equal("CRM", strProfilo)
                   Dim bAccmod As Boolean = True
                   Assert.True(oMenu.CercaAccessiCrmDaLead("PROVA", 7, bAccmod))
                   Assert.False(bAccmod)
                   Assert.False(oMenu.CercaAccessiCrmDaLead("PROVA", 8, bAccmod))
                   oApp.User.Nome = "Admin"
                   Assert.False(oMenu.IsCrmUser("PROVA", bCrm, strUtente, s2, strProfilo, s4))
               End Sub)
    End Sub

    <Fact>
    Public Sub SenzaDirittiDiModificaIlLeadESoloInLettura()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   wnd.oCleLead.bAccmod = False
                   wnd.SetStato(NTSStateChild.InEdit)
                   Assert.False(wnd.edLe_descr1.Enabled)
                   Assert.False(wnd.tlbSalva.Enabled)
                   Assert.False(wnd.edLe_notelead.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub IlPannelloPostContaIPostDelLeadPerUnUtenteSocial()
        Esegui(Sub()
                   ' Two posts are of type L for lead 7 and one is for lead 8. With SocialUser set
                   ' to "I" the post panel is shown, and it counts only lead 7's two posts.
                   Sql("INSERT INTO socpost (codditt, spd_tipo, spd_int1, spd_testo) VALUES ('PROVA', 'L', 7, 'uno'), ('PROVA', 'L', 7, 'due'), ('PROVA', 'L', 8, 'altro')")
                   Dim oApp As New AppDiProva
                   oApp.User.SocialUser = "I"
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(oApp)
                   Assert.True(wnd.ceColl.Visible)
                   Assert.Equal(2, wnd.ceColl.nPost)
               End Sub)
    End Sub
End Class
