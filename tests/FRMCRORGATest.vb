''' <summary>The contacts of a lead: FRMCRORGA opened from the lead window.</summary>
Public Class FRMCRORGATest

    ''' <summary>Opens lead 7 (contact 70, Verdi) and runs azione on the contact window that comando opens from it.</summary>
    Private Shared Function ConIlContatto(ByVal oApp As AppDiProva, ByVal comando As Action(Of FRMCRLEAD), ByVal azione As Action(Of FRMCRORGA)) As FRMCRLEAD
        ' Each contact test starts from lead 7 and its contact 70 written by LeadDiProva.
        Dim wnd As FRMCRLEAD = FRMCRLEADTest.LeadAperto(oApp)
        ' comando is wrapped in a lambda so that it runs on this lead window while azione handles
        ' the contact window it opens.
        NellaFinestra(Of FRMCRORGA)(Sub() comando(wnd), azione)
        Return wnd
    End Function

    <Fact>
    Public Sub NuovoContattoSalvatoCompareNellaGriglia()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim wnd As FRMCRLEAD = ConIlContatto(oApp, Sub(l) l.tlbNuovoContatto.PerformClick(),
                                                        Sub(w)
                                                            ' The new contact is numbered 1 although contact 70
                                                            ' exists, so the number does not follow the lead's
                                                            ' existing contacts.
                                                            Assert.Equal("1", w.edOg_progr.Text)
                                                            Assert.Equal("Beta Spa", w.lbXx_codlead.Text)
                                                            Scrivi(w.edOg_descont, "Neri", w.edOg_descont2)
                                                            w.tlbSalva.PerformClick()
                                                            w.tlbEsci.PerformClick()
                                                        End Sub)
                   Assert.Contains("Confermi il salvataggio?", oApp.Messaggi)
                   ' The saved contact carries lead 7, and the lead's grid now shows it next to
                   ' contact 70.
                   Assert.Equal(7, Sql("SELECT og_codlead FROM organig WHERE og_progr = 1 AND og_descont = 'Neri'").Rows(0)(0))
                   Assert.Equal(2, wnd.grOrga.Grid.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ApriContattoDalDoppioClicEsciSalva()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ' The double-click handler is called directly with the grid as sender. It opens
                   ' the contact in the current row, the only one.
                   ConIlContatto(oApp, Sub(l) l.grvOrga_DoubleClick(l.grvOrga, EventArgs.Empty),
                                 Sub(w)
                                     Assert.Equal("Verdi", w.edOg_descont.Text)
                                     Scrivi(w.edOg_telef, "02 999", w.edOg_cell)
                                     ' Exit saves the changed phone, which is then read back from
                                     ' contact 70.
                                     w.tlbEsci.PerformClick()
                                 End Sub)
                   Assert.Equal("02 999", Sql("SELECT og_telef FROM organig WHERE og_progr = 70").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub SalvaENuovoPassaAlContattoSuccessivo()
        Esegui(Sub()
                   Dim strProgr As String = ""
                   ConIlContatto(New AppDiProva, Sub(l) l.tlbNuovoContatto.PerformClick(),
                                 Sub(w)
                                     Scrivi(w.edOg_descont, "Neri", w.edOg_descont2)
                                     ' Save-and-new stores the contact and clears the form with
                                     ' the next number, 2. Restore on that empty form adds
                                     ' nothing, so only one matching row exists.
                                     w.tlbSalvaNuovo.PerformClick()
                                     strProgr = w.edOg_progr.Text
                                     Assert.Equal("", w.edOg_descont.Text)
                                     w.tlbRipristina.PerformClick()
                                 End Sub)
                   Assert.Equal("2", strProgr)
                   Assert.Equal(1, Sql("SELECT * FROM organig WHERE og_descont = 'Neri'").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub RipristinaScartaECancellaEliminaIlContattoDellUltimaRiga()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ' Contact 71 is inserted directly so that the grid has a second row to select.
                   Sql("INSERT INTO organig (codditt, og_progr, og_codlead, og_descont) VALUES ('PROVA', 71, 7, 'Bruni')")
                   Dim wnd As FRMCRLEAD = ConIlContatto(oApp, Sub(l)
                                                                   ' Row index 1 is the second row, so Open loads
                                                                   ' contact 71 rather than 70.
                                                                   l.grOrga.Grid.CurrentCell = l.grOrga.Grid.Rows(1).Cells(0)
                                                                   l.tlbApriContatto.PerformClick()
                                                               End Sub,
                                                        Sub(w)
                                                            Scrivi(w.edOg_descont, "Cambiato", w.edOg_descont2)
                                                            ' Restore brings back the stored name after asking.
                                                            ' Delete then asks and removes contact 71.
                                                            w.tlbRipristina.PerformClick()
                                                            Assert.Equal("Bruni", w.edOg_descont.Text)
                                                            w.tlbCancella.PerformClick()
                                                        End Sub)
                   ' After the deletion the lead still saves with no message from FRMCRLEAD, and
                   ' one contact row is left in the grid.
                   Assert.True(wnd.Salva(False))
                   Assert.Contains("Ripristinare le modifiche apportate?", oApp.Messaggi)
                   Assert.Contains("Cancellare il Contatto?", oApp.Messaggi)
                   Assert.DoesNotContain(oApp.Messaggi, Function(m) m.StartsWith("FRMCRLEAD:"))
                   Assert.Equal(0, Sql("SELECT * FROM organig WHERE og_progr = 71").Rows.Count)
                   Assert.Equal(1, wnd.grOrga.Grid.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZoomDelloStatoEUnaRisorsaBloccaIDatiPersonali()
        Esegui(Sub()
                   ' GestTabcont enables the contact-code table used by edOg_codcont below.
                   Sql("INSERT INTO registro VALUES ('OPZIONI', '.', '.', 'GestTabcont', '1')")
                   ConIlContatto(New AppDiProva, Sub(l) l.tlbApriContatto.PerformClick(),
                                 Sub(w)
                                     w.edOg_stato.Focus()
                                     ' The zoom handler selects the row whose code is "F" and
                                     ' confirms, which the label then shows as its state name.
                                     QuandoAperta(Of NTSZOOM)(Sub(z)
                                                                  For Each r As DataGridViewRow In z.grZoom.Rows
                                                                      If CStr(r.Cells(0).Value) = "F" Then z.grZoom.CurrentCell = r.Cells(0)
                                                                  Next
                                                                  z.cmdOk.PerformClick()
                                                              End Sub)
                                     w.tlbZoom.PerformClick()
                                     Assert.Equal("Francia", w.lbXx_stato.Text)
                                     ' Unknown code 99 is reset to 0 and leaves the personal
                                     ' fields editable. Code 1 locks name and sex while the phone
                                     ' stays editable.
                                     Scrivi(w.edOg_codcont, "99", w.edOg_sede)
                                     Assert.Equal("0", w.edOg_codcont.Text)
                                     Assert.True(w.edOg_descont.Enabled)
                                     Scrivi(w.edOg_codcont, "1", w.edOg_sede)
                                     Assert.False(w.edOg_descont.Enabled)
                                     Assert.False(w.cbOg_sesso.Enabled)
                                     Assert.True(w.edOg_telef.Enabled)
                                     ' Restore discards the changes before the handler returns.
                                     w.tlbRipristina.PerformClick()
                                 End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmailRuoliEGuidaDelContatto()
        Esegui(Sub()
                   ' AttivaRuoliMultipli on makes the Roles command open FRM__ORRU instead of
                   ' showing the option message.
                   Sql("INSERT INTO registro VALUES ('OPZIONI', '.', '.', 'AttivaRuoliMultipli', '1')")
                   Dim strIndirizzo As String = "", strRuoli As String = "", strGuida As String = ""
                   ConIlContatto(New AppDiProva, Sub(l) l.tlbApriContatto.PerformClick(),
                                 Sub(w)
                                     ' The values are captured inside the handler and asserted
                                     ' after the contact window has been dealt with.
                                     strIndirizzo = IndirizzoAperto(Sub() w.tlbEmail.PerformClick())
                                     strRuoli = DatiDelModulo(Of FRM__ORRU)(Sub() w.tlbRuoliMultipli.PerformClick())
                                     strGuida = ArgomentoDellaGuida(Sub() w.tlbGuida.PerformClick())
                                 End Sub)
                   Assert.Equal("mailto:verdi@example.com", strIndirizzo)
                   ' Exactly one FRMCRCRAC window must be open once the contact's commands have
                   ' run.
                   Assert.Single(Application.OpenForms.OfType(Of FRMCRCRAC))
                   ' The roles window receives the contact number, 70, in dPar1.
                   Assert.Contains("dPar1: 70", strRuoli)
                   ' The help topic names the contact form and "CONTATTO".
                   Assert.Equal("Guida di FRMCRORGA: CONTATTO", strGuida)
               End Sub)
    End Sub
End Class
