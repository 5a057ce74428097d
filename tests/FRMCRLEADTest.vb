''' <summary>The lead window: start, new, open, save, restore, delete, exit.</summary>
Public Class FRMCRLEADTest

    ''' <summary>
    ''' The window starts with no lead loaded: New and Open are enabled, Save is not, and the lead
    ''' tabs stay hidden until a lead is created or opened.
    ''' </summary>
    <Fact>
    Public Sub SiApreConNuovoEApriEIDatiNascosti()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = ApriFinestra(New AppDiProva)
                   Assert.True(wnd.tlbNuovo.Enabled)
                   Assert.True(wnd.tlbApri.Enabled)
                   Assert.False(wnd.tlbSalva.Enabled)
                   Assert.False(wnd.tsLead.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub NuovoLeadSalvatoColCodiceDelContatoreEIlSuoOperatore()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = ApriFinestra(oApp)
                   ' New shows the tabs, preselects status "P" and puts the current operator,
                   ' Admin, in the lead's operator field.
                   wnd.tlbNuovo.PerformClick()
                   Assert.True(wnd.tsLead.Visible)
                   Assert.Equal("P", wnd.cbLe_status.SelectedValue)
                   Assert.Equal("Admin", wnd.edLe_acclead.Text)
                   ' After the company name is typed and the field is left for the title, the
                   ' search key holds the same name in upper case.
                   Scrivi(wnd.edLe_descr1, "Acme Srl", wnd.edLe_titolo)
                   Assert.Equal("ACME SRL", wnd.edLe_siglaric.Text)
                   ' Save asks for confirmation first. On an empty leads table the code then shown
                   ' is 1, the first value the counter gives.
                   wnd.tlbSalva.PerformClick()
                   Assert.Contains("Confermi il salvataggio?", oApp.Messaggi)
                   Assert.Equal("1", wnd.edLe_codlead.Text)
                   ' The join on acclead checks that the operator row was written together with
                   ' the lead, under the same code.
                   Dim dt As DataTable = Sql("SELECT le_descr1, le_status, opcr_opnome FROM leads JOIN acclead ON opcr_codlead = le_codlead WHERE le_codlead = 1")
                   Assert.Equal("Acme Srl", dt.Rows(0)!le_descr1)
                   Assert.Equal("P", dt.Rows(0)!le_status)
                   Assert.Equal("Admin", dt.Rows(0)!opcr_opnome)
               End Sub)
    End Sub

    <Fact>
    Public Sub SalvaRifiutaUnCampoObbligatorioVuotoNominandolo()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = ApriFinestra(oApp)
                   wnd.tlbNuovo.PerformClick()
                   ' Salva(False) is called directly so that its result can be checked. With the
                   ' company name empty it returns False and names the field in its message.
                   Assert.False(wnd.Salva(False))
                   Assert.Contains("Il campo 'Ragione sociale' è obbligatorio.", oApp.Messaggi)
                   ' No lead with a positive code reached the table, so a refused save writes
                   ' nothing.
                   Assert.Equal(0, Sql("SELECT * FROM leads WHERE le_codlead > 0").Rows.Count)
               End Sub)
    End Sub

    ''' <summary>A saved lead, with a contact and an operator, as the window writes them.</summary>
    Public Shared Sub LeadDiProva(ByVal lCodlead As Integer, ByVal strDescr As String, Optional ByVal lConto As Integer = 0)
        ' The lead gets a city, state "I", address, e-mail and website because the touch-window
        ' tests check the web, mail and map commands against exactly these values. The default
        ' lConto of 0 is the case where deletion succeeds; 1001 makes deletion refused.
        Sql("INSERT INTO leads (codditt, le_codlead, le_descr1, le_citta, le_conto, le_stato, le_indir, le_email, le_website) VALUES ('PROVA', @p0, @p1, 'Milano', @p2, 'I', 'Via Roma 1', 'info@beta.example', 'www.beta.example')", lCodlead, strDescr, lConto)
        ' The contact's og_progr is ten times the lead code, so lead 7 gets contact 70, which the
        ' contact tests look up by that number.
        Sql("INSERT INTO organig (codditt, og_progr, og_codlead, og_descont, og_email) VALUES ('PROVA', @p0, @p1, 'Verdi', 'verdi@example.com')", lCodlead * 10, lCodlead)
        ' The operator row uses Admin, the operator a new lead gets, and it is the single row the
        ' operators window is expected to list.
        Sql("INSERT INTO acclead (codditt, opcr_codlead, opcr_opnome) VALUES ('PROVA', @p0, 'Admin')", lCodlead)
    End Sub

    ''' <summary>Lead 7 of LeadDiProva, linked to the account lConto, opened with Apri in the window strForm started as the program starts it.</summary>
    Public Shared Function LeadAperto(ByVal oApp As AppDiProva, Optional ByVal lConto As Integer = 0, Optional ByVal strForm As String = "FRMCRLEAD") As Object
        LeadDiProva(7, "Beta Spa", lConto)
        ' strForm chooses which window class is started. The result is typed Object so that one
        ' helper serves both the standard and the touch window, and each caller assigns it to its
        ' own type.
        Dim wnd As Object = ApriFinestra(oApp, strForm)
        ApriLead(wnd, 7)
        Return wnd
    End Function

    ''' <summary>Opens the lead lCodlead with Apri, through the selection dialog.</summary>
    Public Shared Sub ApriLead(ByVal wnd As Object, ByVal lCodlead As Integer)
        ' The selection-dialog handler is passed before the Open click that shows the dialog. It
        ' types the code and confirms with OK.
        QuandoAperta(Of FRMCRAPLE)(Sub(dlg)
                                       Scrivi(dlg.edCodlead, lCodlead.ToString, dlg.cmdOk)
                                       dlg.cmdOk.PerformClick()
                                   End Sub)
        wnd.tlbApri.PerformClick()
    End Sub

    <Fact>
    Public Sub ApriTramiteLaSelezioneMostraIlLead()
        Esegui(Sub()
                   LeadDiProva(7, "Beta Spa")
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = ApriFinestra(oApp)
                   Dim strDescr As String = ""
                   QuandoAperta(Of FRMCRAPLE)(Sub(dlg)
                                                  Scrivi(dlg.edCodlead, "7", dlg.cmdOk)
                                                  ' The label is read before OK is pressed, so it
                                                  ' holds the description looked up for the typed
                                                  ' code.
                                                  strDescr = dlg.lbXx_codlead.Text
                                                  dlg.cmdOk.PerformClick()
                                              End Sub)
                   wnd.tlbApri.PerformClick()
                   Assert.Equal("Beta Spa", strDescr)
                   Assert.Equal("Beta Spa", wnd.edLe_descr1.Text)
                   ' The state code "I" written by LeadDiProva is shown as its name, and the
                   ' contacts grid holds the lead's single contact.
                   Assert.Equal("Italia", wnd.lbXx_stato.Text)
                   Assert.Equal(1, wnd.grvOrga.GridControl.Grid.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub LaSelezioneRifiutaCodiciSconosciutiONonPositivi()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = ApriFinestra(oApp)
                   Dim strDopo As String = ""
                   Dim bAncoraAperta As Boolean
                   QuandoAperta(Of FRMCRAPLE)(Sub(dlg)
                                                  ' An unknown code is reset to "0" with a message
                                                  ' naming it. OK on 0 is then refused with a second
                                                  ' message and the dialog stays visible, so Cancel
                                                  ' closes it without loading any lead.
                                                  Scrivi(dlg.edCodlead, "99", dlg.cmdOk)
                                                  strDopo = dlg.edCodlead.Text
                                                  dlg.cmdOk.PerformClick()
                                                  bAncoraAperta = dlg.Visible
                                                  dlg.cmdAnnulla.PerformClick()
                                              End Sub)
                   wnd.tlbApri.PerformClick()
                   Assert.Equal("0", strDopo)
                   Assert.True(bAncoraAperta)
                   Assert.Contains("Lead '99' inesistente.", oApp.Messaggi)
                   Assert.Contains("Indicare un Codice Lead valido.", oApp.Messaggi)
                   Assert.False(wnd.tsLead.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnCodiceSconosciutoDatoAllaFinestraELeadInesistente()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ' The code can also come in the start parameter as "APRI;code". An unknown code
                   ' there gives a shorter message that does not name the code.
                   ApriFinestra(oApp, "FRMCRLEAD", "APRI;99")
                   Assert.Contains("Lead inesistente.", oApp.Messaggi)
               End Sub)
    End Sub

    <Fact>
    Public Sub ApriLeadFittizio()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = ApriFinestra(New AppDiProva)
                   ' The dummy lead is shown with code -1 and a fixed description.
                   wnd.tlbApriFittizio.PerformClick()
                   Assert.Equal("-1", wnd.edLe_codlead.Text)
                   Assert.Equal("Lead fittizio", wnd.edLe_descr1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RipristinaChiedeEScartaLeModifiche()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = LeadAperto(oApp)
                   Scrivi(wnd.edLe_descr1, "Cambiato", wnd.edLe_titolo)
                   ' Restore asks for confirmation, hides the tabs and puts the stored description
                   ' back into the dataset row. The database row was never changed by the edit.
                   wnd.tlbRipristina.PerformClick()
                   Assert.Contains("Ripristinare le modifiche apportate?", oApp.Messaggi)
                   Assert.False(wnd.tsLead.Visible)
                   Assert.Equal("Beta Spa", wnd.dsLead.Tables("LEADS").Rows(0)!le_descr1)
                   Assert.Equal("Beta Spa", Sql("SELECT le_descr1 FROM leads WHERE le_codlead = 7").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub CancellaChiedeEEliminaIlLeadEISuoiContatti()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = LeadAperto(oApp)
                   ' One confirmation covers the lead and its contacts, and both the leads row and
                   ' its organig rows are removed.
                   wnd.tlbCancella.PerformClick()
                   Assert.Contains("Confermare la cancellazione del Lead e degli eventuali contatti collegati?", oApp.Messaggi)
                   Assert.Equal(0, Sql("SELECT * FROM leads WHERE le_codlead = 7").Rows.Count)
                   Assert.Equal(0, Sql("SELECT * FROM organig WHERE og_codlead = 7").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancellaRifiutaUnLeadCollegatoAUnConto()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ' Account 1001 in le_conto links the lead to the customer records, so deletion
                   ' is refused and the row is kept.
                   Dim wnd As FRMCRLEAD = LeadAperto(oApp, 1001)
                   wnd.tlbCancella.PerformClick()
                   ' The messages are joined with "|" so that Contains does a substring search
                   ' across all of them, since the full message text is not matched.
                   Assert.Contains("collegato all'Anagrafica Clienti", String.Join("|", oApp.Messaggi))
                   Assert.Equal(1, Sql("SELECT * FROM leads WHERE le_codlead = 7").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub OgniMessaggioDellEntitaSiVedeUnaVoltaSola()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = LeadAperto(oApp)
                   ' The phone change plus save raises the privacy warning. The later restore and
                   ' the failed open must not show it again, nor show the unknown-code message
                   ' twice.
                   Scrivi(wnd.edLe_telef, "011 555", wnd.edLe_faxtlx)
                   Assert.True(wnd.Salva(False))
                   wnd.tlbRipristina.PerformClick()
                   QuandoAperta(Of FRMCRAPLE)(Sub(dlg)
                                                  Scrivi(dlg.edCodlead, "99", dlg.cmdOk)
                                                  dlg.cmdAnnulla.PerformClick()
                                              End Sub)
                   wnd.tlbApri.PerformClick()
                   ' Assert.Single with a value counts exact matches over the whole message list,
                   ' which is how repeats are caught.
                   Assert.Single(oApp.Messaggi, "Attenzione: l'autorizzazione privacy del lead non è definita.")
                   Assert.Single(oApp.Messaggi, "Lead '99' inesistente.")
               End Sub)
    End Sub

    <Fact>
    Public Sub EsciSalvaEChiude()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = LeadAperto(oApp)
                   Scrivi(wnd.edLe_telef, "011 555")
                   ' Exit saves the changed phone number before closing, as the database check
                   ' shows, without a separate Save click.
                   wnd.tlbEsci.PerformClick()
                   Attendi()
                   ' Either a disposed or a merely hidden window counts as closed.
                   Assert.True(wnd.IsDisposed OrElse Not wnd.Visible)
                   Assert.Equal("011 555", Sql("SELECT le_telef FROM leads WHERE le_codlead = 7").Rows(0)(0))
               End Sub)
    End Sub
End Class
