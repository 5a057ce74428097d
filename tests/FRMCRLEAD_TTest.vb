''' <summary>The lead window in the touch layout: the lead jobs from its toolbar, menus and contact buttons.</summary>
Public Class FRMCRLEAD_TTest

    ''' <summary>
    ''' Every touch test uses lead 7 linked to account 1001 in the touch window. The link is why
    ''' deletion is refused and why the account button has an account to open.
    ''' </summary>
    Private Shared Function LeadAperto(ByVal oApp As AppDiProva) As FRMCRLEAD_T
        Return FRMCRLEADTest.LeadAperto(oApp, 1001, "FRMCRLEAD_T")
    End Function

    <Fact>
    Public Sub NuovoSalvaRipristinaFittizioEdEsci()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD_T = ApriFinestra(oApp, "FRMCRLEAD_T")
                   Assert.True(wnd.tlbNuovo.Enabled)
                   Assert.False(wnd.tsLead.Visible)
                   ' The same New, Save, Restore, dummy and Exit sequence as the standard window.
                   ' The first lead saved also gets code 1 here.
                   wnd.tlbNuovo.PerformClick()
                   Scrivi(wnd.edLe_descr1, "Delta Srl", wnd.edLe_titolo)
                   wnd.tlbSalva.PerformClick()
                   Assert.Equal("Delta Srl", Sql("SELECT le_descr1 FROM leads WHERE le_codlead = 1").Rows(0)(0))
                   Scrivi(wnd.edLe_descr1, "Cambiato", wnd.edLe_titolo)
                   wnd.tlbRipristina.PerformClick()
                   Assert.False(wnd.tsLead.Visible)
                   wnd.tlbApriFittizio.PerformClick()
                   Assert.Equal("Lead fittizio", wnd.edLe_descr1.Text)
                   wnd.tlbEsci.PerformClick()
                   Assert.True(wnd.IsDisposed OrElse Not wnd.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ApriZoomContoECancellaRifiutata()
        Esegui(Sub()
                   ' The registry row turns on VisLeadConto for BSCRLEAD. With it, the asserts
                   ' expect the account's payment description on screen and the company name
                   ' locked.
                   Sql("INSERT INTO registro VALUES ('BSCRLEAD', 'OPZIONI', '.', 'VisLeadConto', '1')")
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD_T = LeadAperto(oApp)
                   Assert.Equal("Beta Spa", wnd.edLe_descr1.Text)
                   Assert.Equal("Bonifico 30 gg", wnd.lbXxPagaConto.Text)
                   Assert.False(wnd.edLe_descr1.Enabled)
                   ' The account button sits on the second tab, so that tab is selected before the
                   ' click.
                   wnd.tsLead.SelectedTabPageIndex = 1
                   ' The text captured for the customer window must contain the open parameter
                   ' with type "C" and account 1001.
                   Assert.Contains("strParam: APRI;C;1001", DatiDelModulo(Of FRM__CLIE)(Sub() wnd.cmdConto.PerformClick()))
                   ' The zoom acts on the focused field, so the partner field gets focus before
                   ' the Zoom click. The zoom handler picks the first row and confirms.
                   wnd.edLe_codpartn.Focus()
                   QuandoAperta(Of NTSZOOM)(Sub(z)
                                                z.grZoom.CurrentCell = z.grZoom.Rows(0).Cells(0)
                                                z.cmdOk.PerformClick()
                                            End Sub)
                   wnd.tlbZoom.PerformClick()
                   Assert.Equal("Partner Beta", wnd.lbXx_codpartn.Text)
                   ' Deletion is refused through the same customer-link message as in the standard
                   ' window.
                   wnd.tlbCancella.PerformClick()
                   Assert.Contains("collegato all'Anagrafica Clienti", String.Join("|", oApp.Messaggi))
               End Sub)
    End Sub

    <Fact>
    Public Sub ContattiDaiBottoniDellaScheda()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD_T = LeadAperto(oApp)
                   ' The contact buttons sit on tsPage4, and the tab is selected again before each
                   ' button is pressed.
                   wnd.tsLead.SelectedTab = wnd.tsPage4
                   QuandoAperta(Of FRMCRORGA)(Sub(w)
                                                  Attendi()
                                                  Scrivi(w.edOg_descont, "Neri", w.edOg_descont2)
                                                  w.tlbEsci.PerformClick()
                                              End Sub)
                   ' After the new contact is saved through Exit, the grid holds the existing
                   ' contact plus the new one: 2 rows.
                   wnd.cmdContNuovo.PerformClick()
                   Assert.Equal(2, wnd.grOrga.Grid.Rows.Count)
                   Dim strApri As String = ""
                   QuandoAperta(Of FRMCRORGA)(Sub(w)
                                                  Attendi()
                                                  strApri = w.edOg_descont.Text
                                                  w.Close()
                                              End Sub)
                   wnd.tsLead.SelectedTab = wnd.tsPage4
                   ' Open uses the grid's current row, which is the contact just added, as the
                   ' captured name shows.
                   wnd.cmdContApri.PerformClick()
                   Assert.Equal("Neri", strApri)
                   wnd.tsLead.SelectedTab = wnd.tsPage4
                   ' With the AttivaRuoliMultipli option off, Roles only shows a message naming
                   ' that option.
                   wnd.cmdContRuoli.PerformClick()
                   Assert.Contains("Funzionalità disponibile attivando l'opzione di registro 'OPZIONI\AttivaRuoliMultipli'", oApp.Messaggi)
               End Sub)
    End Sub

    <Fact>
    Public Sub EstensioniOggettiAssistenzaWebEmailMappaSkype()
        Esegui(Sub()
                   ' GestAnaExt for BS--CLIE enables the extensions command tested first.
                   Sql("INSERT INTO registro VALUES ('BS--CLIE', 'OPZIONI', '.', 'GestAnaExt', '1')")
                   Dim wnd As FRMCRLEAD_T = LeadAperto(New AppDiProva)
                   ' Each module gets the lead in its parameters. The extensions get type "L", the
                   ' OLE command gets lead 7, and assistance gets lead 7 and account 1001, each
                   ' zero-padded to nine digits.
                   Assert.Contains("strPar1: L", DatiDelModulo(Of FRM__ANEX)(Sub() wnd.tlbEstensioni.PerformClick()))
                   Assert.Contains("strParam: APRI§R§0§7", DatiDelModulo(Of CLS__AOLE)(Sub() wnd.tlbOle.PerformClick()))
                   Assert.Contains("strParam: 04;000000007;000001001;", DatiDelModulo(Of CLSCSSTAA)(Sub() wnd.tlbDatiAssistenza.PerformClick()))
                   Assert.Equal("http://www.beta.example", IndirizzoAperto(Sub() wnd.tlbInternetWeb.PerformClick()))
                   Assert.Equal("mailto:info@beta.example", IndirizzoAperto(Sub() wnd.tlbEmail.PerformClick()))
                   Assert.StartsWith("http://maps.google.it/maps?q=%20Milano", IndirizzoAperto(Sub() wnd.tlbGoogleMaps.PerformClick()))
                   wnd.tlbSkype.PerformClick()
                   ' The Skype window receives the lead code, 7, in dPar1.
                   Assert.Equal(7, Application.OpenForms.OfType(Of FRM__SKYP).Single.oCallParams.dPar1)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmailScambiateConLaMailIntegrata()
        Esegui(Sub()
                   ' With integrated mail on, exchanged mails open FRMEMCMAI with the lead code
                   ' passed as text.
                   Sql("INSERT INTO registro VALUES ('OPZIONI', '.', '.', 'UsaEmailIntegrata', '1')")
                   Dim wnd As FRMCRLEAD_T = LeadAperto(New AppDiProva)
                   wnd.tlbEmailScambiate.PerformClick()
                   Assert.Equal("7", Application.OpenForms.OfType(Of FRMEMCMAI).Single.oCallParams.strPar1)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmailDalMenuStrumentiAlContattoDellaGriglia()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD_T = LeadAperto(New AppDiProva)
                   wnd.tsLead.SelectedTab = wnd.tsPage4
                   ' With focus in the contacts grid, the mail command addresses the grid's
                   ' contact, not the lead's own e-mail.
                   wnd.grOrga.Grid.Focus()
                   ' Menu items are found by their Tag, which refers to the toolbar object each
                   ' item stands for.
                   Dim mnuStrumenti As ToolStripDropDownItem = wnd.tlbMain.ToolStrip.Items.OfType(Of ToolStripDropDownItem).Single(Function(i) i.Tag Is wnd.tlbStrumenti)
                   ' Opening the drop-down and focusing it takes the focus off the grid, yet the
                   ' mail must still go to the grid's contact.
                   mnuStrumenti.ShowDropDown()
                   ' As Mono's menu does when one of its items is clicked.
                   mnuStrumenti.DropDown.Focus()
                   Dim mnuInternet As ToolStripDropDownItem = mnuStrumenti.DropDownItems.OfType(Of ToolStripDropDownItem).Single(Function(i) i.Tag Is wnd.tlbInternet)
                   Dim mnuEmail As ToolStripItem = mnuInternet.DropDownItems.Cast(Of ToolStripItem).Single(Function(i) i.Tag Is wnd.tlbEmail)
                   Assert.Equal("mailto:verdi@example.com", IndirizzoAperto(Sub() mnuEmail.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Public Sub StampaAnteprimaStampanteGuidaEOperatori()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD_T = LeadAperto(New AppDiProva)
                   ' The print folder is set to the temp folder and any old BSCRLEAD.txt is
                   ' deleted, so the file existing afterwards proves the print wrote it.
                   NTSReportEngine.CartellaStampa = IO.Path.GetTempPath()
                   IO.File.Delete(IO.Path.Combine(IO.Path.GetTempPath(), "BSCRLEAD.txt"))
                   wnd.tlbStampa.PerformClick()
                   Assert.True(IO.File.Exists(IO.Path.Combine(IO.Path.GetTempPath(), "BSCRLEAD.txt")))
                   Dim bAnteprima, bGuida, bOperatori As Boolean
                   QuandoAperta(Of NTSReportEngine.Anteprima)(Sub(w)
                                                                  bAnteprima = True
                                                                  w.Close()
                                                              End Sub)
                   wnd.tlbStampaVideo.PerformClick()
                   ' A non-null result shows that a printer dialog was shown and closed.
                   Dim dlg As Form = DialogoChiuso(wnd, Sub() wnd.tlbImpostaStampante.PerformClick())
                   bGuida = ArgomentoDellaGuida(Sub() wnd.tlbGuida.PerformClick()).StartsWith("Guida di FRMCRLEAD_T")
                   QuandoAperta(Of FRMCRACCL)(Sub(w)
                                                  Attendi()
                                                  ' The operators window must list exactly one row,
                                                  ' the acclead row from LeadDiProva.
                                                  bOperatori = w.grAccl.Grid.Rows.Count = 1
                                                  w.Close()
                                              End Sub)
                   wnd.cmdAcclead.PerformClick()
                   ' The flags are set inside the handlers and checked only after every command
                   ' has run.
                   Assert.True(bAnteprima)
                   Assert.NotNull(dlg)
                   Assert.True(bGuida)
                   Assert.True(bOperatori)
               End Sub)
    End Sub
End Class
