''' <summary>The lead window's actions: other modules, web, e-mail, map, Skype, print, printer setup, help.</summary>
Public Class FRMCRLEADAzioniTest

    Private Shared Sub Opzione(ByVal strProgramma As String, ByVal strSezione As String, ByVal strChiave As String, ByVal strValore As String)
        Sql("INSERT INTO registro VALUES (@p0, @p1, '.', @p2, @p3)", strProgramma, strSezione, strChiave, strValore)
    End Sub

    <Fact>
    Public Sub LeEstensioniSiModificanoESiSalvanoColLead()
        Esegui(Sub()
                   Opzione("BS--CLIE", "OPZIONI", "GestAnaExt", "1")
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   Assert.True(wnd.tlbEstensioni.Enabled)
                   QuandoAperta(Of FRM__ANEX)(Sub(w)
                                                  w.cmdNuovaRiga.PerformClick()
                                                  Assert.Equal(1, w.grDati.Rows.Count)
                                                  ' Each entry packs a column name and the text to
                                                  ' type, split on '|', so "ae_campo|Settore" puts
                                                  ' Settore into the ae_campo cell of the current row.
                                                  For Each c As String In {"ae_campo|Settore", "ae_valore|Edilizia"}
                                                      w.grDati.CurrentCell = w.grDati.CurrentRow.Cells(c.Split("|"c)(0))
                                                      w.grDati.BeginEdit(True)
                                                      w.grDati.EditingControl.Text = c.Split("|"c)(1)
                                                  Next
                                                  w.cmdNuovaRiga.PerformClick()
                                                  w.cmdEliminaRiga.PerformClick()
                                                  Assert.Equal(1, w.grDati.Rows.Count)
                                                  w.Close()
                                              End Sub)
                   wnd.tlbEstensioni.PerformClick()
                   ' The extension row is written to the database only when the lead itself is
                   ' saved. Salva(False) returns True on success, and Single() then requires
                   ' exactly one anaext row with type 'L' for lead code 7.
                   Assert.True(wnd.Salva(False))
                   Assert.Equal("Edilizia", Sql("SELECT ae_valore FROM anaext WHERE ae_tipo = 'L' AND ae_codice = 7").Rows.Cast(Of DataRow).Single()!ae_valore)
               End Sub)
    End Sub

    <Fact>
    Public Sub SenzaLOpzioneLeEstensioniSonoSpente()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   Assert.False(wnd.tlbEstensioni.Enabled)
                   ' Without the option the button is disabled and also has no keyboard shortcut,
                   ' so it cannot be reached by key either.
                   Assert.Null(wnd.tlbEstensioni.ItemShortcut)
               End Sub)
    End Sub

    <Fact>
    Public Sub OggettiEDatiAssistenzaColLead_RifiutatiSuUnLeadNuovo()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(oApp)
                   ' On the saved lead 7, the OLE objects action passes "APRI§R§0§7", which ends
                   ' with the lead code. The data-assistance action passes the code padded to nine
                   ' digits as 000000007, followed by a zero-padded second field.
                   Assert.Contains("strParam: APRI§R§0§7", DatiDelModulo(Of CLS__AOLE)(Sub() wnd.tlbOle.PerformClick()))
                   Assert.Contains("strParam: 04;000000007;000000000;", DatiDelModulo(Of CLSCSSTAA)(Sub() wnd.tlbDatiAssistenza.PerformClick()))
                   ' Ripristina followed by Nuovo leaves an unsaved lead in the window. Both
                   ' handlers are then called directly with Nothing as sender and arguments, and
                   ' each must refuse with its own "save first" message instead of opening its
                   ' module.
                   wnd.tlbRipristina.PerformClick()
                   wnd.tlbNuovo.PerformClick()
                   wnd.tlbOle_ItemClick(Nothing, Nothing)
                   wnd.tlbDatiAssistenza_ItemClick(Nothing, Nothing)
                   Assert.Contains("Salvare il Lead prima di accedere agli oggetti associati", oApp.Messaggi)
                   Assert.Contains("Salvare il Lead prima di accedere alla visualizzazione dei dati assistenza", oApp.Messaggi)
               End Sub)
    End Sub

    <Fact>
    Public Sub RuoliCollegatiDelContattoSoloConLOpzione()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(oApp)
                   wnd.tlbRuoliMultipli.PerformClick()
                   Assert.Contains("Funzionalità disponibile attivando l'opzione di registro 'OPZIONI\AttivaRuoliMultipli'", oApp.Messaggi)
                   Opzione("OPZIONI", ".", "AttivaRuoliMultipli", "1")
                   Assert.Contains("dPar1: 70", DatiDelModulo(Of FRM__ORRU)(Sub() wnd.tlbRuoliMultipli.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Public Sub IlSitoWebSiApreConHttp()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(oApp)
                   Assert.Equal("http://www.beta.example", IndirizzoAperto(Sub() wnd.tlbInternetWeb.PerformClick()))
                   ' The web fields are on tab page 1, so that page is selected before writing.
                   ' The text "ab" is then refused as a site name: the action only shows the
                   ' message and opens nothing.
                   wnd.tsLead.SelectedTabPageIndex = 1
                   Scrivi(wnd.edLe_website, "ab", wnd.edLe_webuid)
                   wnd.tlbInternetWeb.PerformClick()
                   Assert.Contains("Manca sito Web oppure nome sito non valido.", oApp.Messaggi)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmailAlLeadConAttivitaEAlContattoDellaGriglia()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   Assert.Equal("mailto:info@beta.example", IndirizzoAperto(Sub() wnd.tlbEmail.PerformClick()))
                   Dim att As FRMCRCRAC = Application.OpenForms.OfType(Of FRMCRCRAC).Single
                   Assert.StartsWith("000000001;000000000;000000000;", att.oCallParams.strParam)
                   Assert.Equal(1, Sql("SELECT nu_valore FROM numeraz WHERE nu_tipo = 'C7'").Rows(0)(0))
                   ' With the organisation grid focused, the address comes from the grid's current
                   ' contact instead of the lead.
                   wnd.grOrga.Grid.Focus()
                   Assert.Equal("mailto:verdi@example.com", IndirizzoAperto(Sub() wnd.tlbEmail.PerformClick()))
                   ' All organig rows are deleted and lead 7 is reloaded, so the grid is empty.
                   ' With focus on an empty grid, the e-mail falls back to the lead's own address.
                   Sql("DELETE FROM organig")
                   wnd.tlbRipristina.PerformClick()
                   FRMCRLEADTest.ApriLead(wnd, 7)
                   wnd.grOrga.Grid.Focus()
                   Assert.Equal("mailto:info@beta.example", IndirizzoAperto(Sub() wnd.tlbEmail.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Public Sub ConLaMailIntegrataSiComponeESiVedonoLeEmailScambiate()
        Esegui(Sub()
                   ' With UsaEmailIntegrata set, the e-mail button opens FRMEMWMAI with the
                   ' address in strPar3 and launches no mailto. The exchanged-mail window receives
                   ' the lead code as the text "7" in strPar1 and "Lead" in strPar3.
                   Opzione("OPZIONI", ".", "UsaEmailIntegrata", "1")
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   Assert.True(wnd.tlbEmailScambiate.Visible)
                   wnd.tlbEmail.PerformClick()
                   Assert.Equal("info@beta.example", Application.OpenForms.OfType(Of FRMEMWMAI).Single.oCallParams.strPar3)
                   wnd.tlbEmailScambiate.PerformClick()
                   Dim cons As FRMEMCMAI = Application.OpenForms.OfType(Of FRMEMCMAI).Single
                   Assert.Equal("7", cons.oCallParams.strPar1)
                   Assert.Equal("Lead", cons.oCallParams.strPar3)
               End Sub)
    End Sub

    <Fact>
    Public Sub LaMappaDaCoordinateODaCittaStatoEIndirizzo()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(oApp)
                   ' With no coordinates, the query is built from the lead's city, country and
                   ' street, each preceded by an encoded space: Milano, Italia and Via Roma 1
                   ' become %20Milano%20Italia%20Via Roma 1.
                   Assert.Equal("http://maps.google.it/maps?q=%20Milano%20Italia%20Via Roma 1", IndirizzoAperto(Sub() wnd.tlbGoogleMaps.PerformClick()))
                   wnd.tsLead.SelectedTabPageIndex = 1
                   ' The coordinates are typed with decimal commas, 45,07 and 7,68, but appear in
                   ' the query with dots as "45.07,7.68". Once both are present they take the
                   ' place of the city and street.
                   Scrivi(wnd.edLe_latitud, "45,07", wnd.edLe_longitud)
                   Scrivi(wnd.edLe_longitud, "7,68", wnd.edLe_latitud)
                   Assert.Equal("http://maps.google.it/maps?q=45.07,7.68", IndirizzoAperto(Sub() wnd.tlbGoogleMaps.PerformClick()))
                   ' Clearing only the latitude leaves an incomplete coordinate pair. Clearing the
                   ' city on page 0 then leaves no usable source at all, so the action shows the
                   ' message instead of opening a map.
                   Scrivi(wnd.edLe_latitud, "", wnd.edLe_longitud)
                   wnd.tsLead.SelectedTabPageIndex = 0
                   Scrivi(wnd.edLe_citta, "", wnd.edLe_indir)
                   wnd.tlbGoogleMaps.PerformClick()
                   Assert.Contains("Specificare la città (oppure latitudine e longitudine) per poter procedere alla localizzazione", oApp.Messaggi)
               End Sub)
    End Sub

    <Fact>
    Public Sub SkypeDelLeadSalvato()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   ' The Skype window receives the numeric lead code 7 in dPar1 and the type "L"
                   ' in strPar1.
                   wnd.tlbSkype.PerformClick()
                   Dim sk As FRM__SKYP = Application.OpenForms.OfType(Of FRM__SKYP).Single
                   Assert.Equal(7, sk.oCallParams.dPar1)
                   Assert.Equal("L", sk.oCallParams.strPar1)
               End Sub)
    End Sub

    <Fact>
    Public Sub StampaEStampaAVideoDelLead()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   NTSReportEngine.CartellaStampa = IO.Path.GetTempPath()
                   Dim strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "BSCRLEAD.txt")
                   IO.File.Delete(strFile)
                   wnd.tlbStampa.PerformClick()
                   Assert.Contains("Selezione: {leads.codditt} = 'PROVA' And {leads.le_codlead} = 7", IO.File.ReadAllText(strFile))
                   Dim strVideo As String = ""
                   QuandoAperta(Of NTSReportEngine.Anteprima)(Sub(w)
                                                                  strVideo = w.txtStampa.Text
                                                                  w.Close()
                                                              End Sub)
                   wnd.tlbStampaVideo.PerformClick()
                   Assert.Contains("Report: BSCRLEAD.RPT", strVideo)
                   Assert.Contains("Titolo: Stampa dati Leads", strVideo)
               End Sub)
    End Sub

    <Fact>
    Public Sub ImpostaStampanteMostraLaScelta()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = ApriFinestra(New AppDiProva)
                   Dim dlg As Form = DialogoChiuso(wnd, Sub() wnd.tlbImpostaStampante.PerformClick())
                   Assert.NotNull(dlg)
                   Assert.Empty(CType(wnd.oApp, AppDiProva).Messaggi)
               End Sub)
    End Sub

    <Fact>
    Public Sub LaGuidaDellaFinestra()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva)
                   ' The help topic text combines the window's name with its title, GESTIONE
                   ' LEADS.
                   Assert.Equal("Guida di FRMCRLEAD: GESTIONE LEADS", ArgomentoDellaGuida(Sub() wnd.tlbGuida.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Public Sub IlBottoneContoApreIlCliente()
        Esegui(Sub()
                   Opzione("BSCRLEAD", "OPZIONI", "VisLeadConto", "1")
                   Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(New AppDiProva, 1001)
                   wnd.tsLead.SelectedTabPageIndex = 1
                   Assert.True(wnd.cmdConto.Visible)
                   Assert.Contains("strParam: APRI;C;1001", DatiDelModulo(Of FRM__CLIE)(Sub() wnd.cmdConto.PerformClick()))
               End Sub)
    End Sub
End Class
