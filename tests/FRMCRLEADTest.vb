''' <summary>The lead window: start, new, open, save, restore, delete, exit.</summary>
Public Class FRMCRLEADTest

    <Fact>
    Public Sub L1_SiApreConNuovoEApriEIDatiNascosti()
        Esegui(Sub()
                   Dim wnd As FRMCRLEAD = ApriFinestra(New AppDiProva)
                   Assert.True(wnd.tlbNuovo.Enabled)
                   Assert.True(wnd.tlbApri.Enabled)
                   Assert.False(wnd.tlbSalva.Enabled)
                   Assert.False(wnd.tsLead.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub L2_L5_NuovoLeadSalvatoColCodiceDelContatoreEIlSuoOperatore()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = ApriFinestra(oApp)
                   wnd.tlbNuovo.PerformClick()
                   Assert.True(wnd.tsLead.Visible)
                   Assert.Equal("P", wnd.cbLe_status.SelectedValue)
                   Assert.Equal("Admin", wnd.edLe_acclead.Text)
                   Scrivi(wnd.edLe_descr1, "Acme Srl", wnd.edLe_titolo)
                   Assert.Equal("ACME SRL", wnd.edLe_siglaric.Text)
                   wnd.tlbSalva.PerformClick()
                   Assert.Contains("Confermi il salvataggio?", oApp.Messaggi)
                   Assert.Equal("1", wnd.edLe_codlead.Text)
                   Dim dt As DataTable = Sql("SELECT le_descr1, le_status, opcr_opnome FROM leads JOIN acclead ON opcr_codlead = le_codlead WHERE le_codlead = 1")
                   Assert.Equal("Acme Srl", dt.Rows(0)!le_descr1)
                   Assert.Equal("P", dt.Rows(0)!le_status)
                   Assert.Equal("Admin", dt.Rows(0)!opcr_opnome)
               End Sub)
    End Sub

    <Fact>
    Public Sub L5_SalvaRifiutaUnCampoObbligatorioVuotoNominandolo()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = ApriFinestra(oApp)
                   wnd.tlbNuovo.PerformClick()
                   Assert.False(wnd.Salva(False))
                   Assert.Contains("Il campo 'Ragione sociale' è obbligatorio.", oApp.Messaggi)
                   Assert.Equal(0, Sql("SELECT * FROM leads WHERE le_codlead > 0").Rows.Count)
               End Sub)
    End Sub
End Class
