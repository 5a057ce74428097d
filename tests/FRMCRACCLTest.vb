''' <summary>The operators of a lead, in FRMCRACCL opened from the lead window.</summary>
Public Class FRMCRACCLTest

    ''' <summary>Opens lead 7 (operators Admin and Rossi, who may only see it, and strAltri) and its operators window, then runs azione on it.</summary>
    Private Shared Sub ConGliOperatori(ByVal oApp As AppDiProva, ByVal azione As Action(Of FRMCRACCL), Optional ByVal bAccmod As Boolean = True, Optional ByVal strAltri As String = "")
        ' LeadDiProva gets lead code 7, and the acclead rows inserted next hang on that same code.
        FRMCRLEADTest.LeadDiProva(7, "Beta Spa")
        ' strAltri is appended straight after the Rossi tuple, so it must begin with a comma. In
        ' each tuple the fourth value is visibility and the fifth the modify right; the first test
        ' reads Rossi back as S and N.
        Sql("INSERT INTO acclead VALUES ('PROVA', 7, 'Rossi', 'S', 'N')" & strAltri)
        Dim wnd As FRMCRLEAD = ApriFinestra(oApp)
        FRMCRLEADTest.ApriLead(wnd, 7)
        ' The right is set after the lead is open and before the operators window opens, so
        ' FRMCRACCL finds it when it starts. The last test passes False and finds the editing
        ' commands off.
        wnd.oCleLead.bAccmod = bAccmod
        ' The click returns only when the modal window closes, which is why NellaFinestra arms its
        ' timer before running it. NellaFinestra disposes the window after azione and rethrows any
        ' failure of azione here.
        NellaFinestra(Of FRMCRACCL)(Sub() wnd.cmdAcclead.PerformClick(), azione)
    End Sub

    ''' <summary>
    ''' Finds the row of strOperatore by scanning dcAccl in order. It makes that row current both in
    ''' the binding (Position) and in the grid (CurrentCell), so the window and the grid agree. It
    ''' gives Nothing when no row matches, and a caller that indexes the result then fails.
    ''' </summary>
    Private Shared Function Riga(ByVal w As FRMCRACCL, ByVal strOperatore As String) As DataRowView
        For i As Integer = 0 To w.dcAccl.Count - 1
            If CType(w.dcAccl(i), DataRowView)!opcr_opnome.ToString = strOperatore Then
                w.dcAccl.Position = i
                w.grAccl.Grid.CurrentCell = w.grAccl.Grid.Rows(i).Cells(0)
                ' Moving to another row can make the window save or refuse the row being left, as
                ' LasciareUnaRigaCambiata shows; two rounds of events let that run first.
                Attendi(2)
                ' Returning the DataRowView lets tests write fields straight into the data,
                ' bypassing the grid's cells.
                Return CType(w.dcAccl(i), DataRowView)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Ticks or clears the check cell of column nColonna in the current row as a click does, leaving its edit open.</summary>
    Private Shared Sub Spunta(ByVal w As FRMCRACCL, ByVal nColonna As Integer, ByVal bValore As Boolean)
        Dim g As DataGridView = w.grAccl.Grid
        g.CurrentCell = g.CurrentRow.Cells(nColonna)
        g.BeginEdit(True)
        ' The value goes only into the cell being edited, not into the DataRow. The change stays
        ' pending, and the tests check that Salva, Esci or leaving the row commit it.
        CType(g.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = bValore
        ' Marking the cell dirty, as a click does, is what makes the grid count the edit as an
        ' unsaved change.
        g.NotifyCurrentCellDirty(True)
    End Sub

    <Fact>
    Public Sub LaGrigliaMostraGliOperatoriConVisibilitaEModifica()
        Esegui(Sub()
                   ConGliOperatori(New AppDiProva, Sub(w)
                                                       ' Two rows, Admin and Rossi, so the grid shows no
                                                       ' empty row for new entries.
                                                       Assert.Equal(2, w.grAccl.Grid.Rows.Count)
                                                       Assert.IsType(Of DataGridViewCheckBoxColumn)(w.opcr_crmmod.GridViewColumn)
                                                       Riga(w, "Rossi")
                                                       ' The data keeps the flags as "S"/"N" text while the
                                                       ' check columns show booleans. For Rossi the value
                                                       ' is "N", column 1 (visibility) is True and column 2
                                                       ' (modify) is False.
                                                       Assert.Equal("N", w.grvAccl.GetFocusedRowCellValue(w.opcr_crmmod))
                                                       Assert.Equal("Rossi", w.grAccl.Grid.CurrentRow.Cells(0).FormattedValue)
                                                       Assert.Equal(True, w.grAccl.Grid.CurrentRow.Cells(1).Value)
                                                       Assert.Equal(False, w.grAccl.Grid.CurrentRow.Cells(2).Value)
                                                       ' The operator of a saved row cannot be edited;
                                                       ' after tlbNuovo it can, as the next test checks.
                                                       Assert.False(w.opcr_opnome.Enabled)
                                                   End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub NuovoOperatoreDalloZoomSalvato()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ConGliOperatori(oApp, Sub(w)
                                             w.tlbNuovo.PerformClick()
                                             Attendi()
                                             Assert.True(w.opcr_opnome.Enabled)
                                             ' The operator column is made current and the grid
                                             ' focused before tlbZoom, so the zoom starts from
                                             ' that column.
                                             w.grAccl.Grid.CurrentCell = w.grAccl.Grid.CurrentRow.Cells(0)
                                             w.grAccl.Grid.Focus()
                                             ' The handler is armed before tlbZoom because the
                                             ' zoom is modal and PerformClick blocks until it
                                             ' closes. The handler picks the Bianchi row and
                                             ' confirms with OK.
                                             QuandoAperta(Of NTSZOOM)(Sub(z)
                                                                          For Each r As DataGridViewRow In z.grZoom.Rows
                                                                              If CStr(r.Cells(0).Value) = "Bianchi" Then z.grZoom.CurrentCell = r.Cells(0)
                                                                          Next
                                                                          z.cmdOk.PerformClick()
                                                                      End Sub)
                                             w.tlbZoom.PerformClick()
                                             w.tlbSalva.PerformClick()
                                         End Sub)
                   ' The save question was shown, and with no answer queued AppDiProva answered
                   ' Yes.
                   Assert.Contains("Salvare le modifiche apportate alla riga?", oApp.Messaggi)
                   Dim dt As DataTable = Sql("SELECT opcr_crmvis, opcr_crmmod FROM acclead WHERE opcr_codlead = 7 AND opcr_opnome = 'Bianchi'")
                   ' Nobody ticked visibility, so S is the value the saved new row got. Rows(0)
                   ' fails the test if the row was never written.
                   Assert.Equal("S", dt.Rows(0)!opcr_crmvis)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnaRigaSenzaOperatoreNonSiSalva()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ConGliOperatori(oApp, Sub(w)
                                             w.tlbNuovo.PerformClick()
                                             Attendi()
                                             ' Salva refuses the row because its operator is
                                             ' empty, and it reports why.
                                             Assert.False(w.Salva())
                                         End Sub)
                   Assert.Contains("Il campo 'Operatore' è obbligatorio.", oApp.Messaggi)
                   ' Still only the two rows of ConGliOperatori: nothing of the blank row reached
                   ' the table.
                   Assert.Equal(2, Sql("SELECT * FROM acclead WHERE opcr_codlead = 7").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub NoRipristinaLaRigaAnnullaVIResta_RipristinaLaRiporta()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ConGliOperatori(oApp, Sub(w)
                                             ' The field is written in the data, not in the grid,
                                             ' so the row is changed without any cell edit.
                                             Riga(w, "Rossi")!opcr_crmmod = "S"
                                             ' Cancel to the save question makes Salva give False
                                             ' and leaves the change in place.
                                             oApp.Risposte.Enqueue(DialogResult.Cancel)
                                             Assert.False(w.Salva())
                                             Assert.Equal("S", Riga(w, "Rossi")!opcr_crmmod)
                                             ' No to the save question makes Salva give True yet
                                             ' drops the change, so the row is back to N.
                                             oApp.Risposte.Enqueue(DialogResult.No)
                                             Assert.True(w.Salva())
                                             Assert.Equal("N", Riga(w, "Rossi")!opcr_crmmod)
                                             Riga(w, "Rossi")!opcr_crmvis = "N"
                                             ' Ripristina brings back the value last read, S,
                                             ' without saving; the table keeps N for the modify
                                             ' right.
                                             w.tlbRipristina.PerformClick()
                                             Assert.Equal("S", Riga(w, "Rossi")!opcr_crmvis)
                                         End Sub)
                   Assert.Equal("N", Sql("SELECT opcr_crmmod FROM acclead WHERE opcr_opnome = 'Rossi'").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub CancellaUnaRigaMaMaiLUltima()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ConGliOperatori(oApp, Sub(w)
                                             Riga(w, "Rossi")
                                             ' The delete question is answered Yes by default,
                                             ' leaving one row in the window's table.
                                             w.tlbCancella.PerformClick()
                                             Assert.Equal(1, w.dsAccl.Tables("ACCLEAD").Rows.Count)
                                             ' This delete hits the last row and is refused with a
                                             ' message.
                                             w.tlbCancella.PerformClick()
                                         End Sub)
                   Assert.Contains("Eliminare la riga corrente?", oApp.Messaggi)
                   Assert.Contains("Impossibile eliminare l'ultima riga.", oApp.Messaggi)
                   ' Single fails unless exactly one row remains, so this checks both that the
                   ' delete reached the table and that Admin is the row kept.
                   Assert.Equal("Admin", Sql("SELECT opcr_opnome FROM acclead WHERE opcr_codlead = 7").Rows.Cast(Of DataRow).Single()(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub LaRigaCancellataLasciaIlPostoAllaSeguente()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ConGliOperatori(oApp, Sub(w)
                                             ' In name order the rows are Admin, Bianchi, Pippo,
                                             ' Rossi and ZZZ. Deleting Pippo focuses the next row,
                                             ' Rossi; deleting Rossi focuses ZZZ; deleting ZZZ,
                                             ' the last row, focuses the new last row, Bianchi.
                                             Riga(w, "Pippo")
                                             w.tlbCancella.PerformClick()
                                             Assert.Equal("Rossi", w.grvAccl.GetFocusedRowCellValue(w.opcr_opnome))
                                             Riga(w, "Rossi")
                                             w.tlbCancella.PerformClick()
                                             Assert.Equal("ZZZ", w.grvAccl.GetFocusedRowCellValue(w.opcr_opnome))
                                             Riga(w, "ZZZ")
                                             w.tlbCancella.PerformClick()
                                             Assert.Equal("Bianchi", w.grvAccl.GetFocusedRowCellValue(w.opcr_opnome))
                                         End Sub, True, ", ('PROVA', 7, 'Bianchi', 'S', 'N'), ('PROVA', 7, 'Pippo', 'S', 'N'), ('PROVA', 7, 'ZZZ', 'S', 'N')")
                   ' The test counts any message starting with "FRMCRACCL:" as an error of the
                   ' window. After the three deletes only Admin and Bianchi stay in the table.
                   Assert.DoesNotContain(oApp.Messaggi, Function(m) m.StartsWith("FRMCRACCL:"))
                   Assert.Equal(2, Sql("SELECT * FROM acclead WHERE opcr_codlead = 7").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub EsciSalvaIlPendente_RestaApertaSeNonPuo()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim bAperta As Boolean
                   ConGliOperatori(oApp, Sub(w)
                                             Riga(w, "Rossi")!opcr_crmmod = "S"
                                             w.ValidaLastControl()
                                             ' tlbNuovo leaves Rossi with its change pending and
                                             ' adds a row whose operator is empty.
                                             w.tlbNuovo.PerformClick()
                                             w.ValidaLastControl()
                                             ' Esci cannot save the blank row, whose operator is
                                             ' required, so the window stays visible.
                                             w.tlbEsci.PerformClick()
                                             bAperta = w.Visible
                                             ' The blank row's operator is an empty string, not
                                             ' null; otherwise this filter would find nothing and
                                             ' (0) would throw. Deleting the row lets the second
                                             ' Esci close the window.
                                             w.dsAccl.Tables("ACCLEAD").Select("opcr_opnome = ''")(0).Delete()
                                             w.tlbEsci.PerformClick()
                                         End Sub)
                   Assert.True(bAperta)
                   Assert.Contains("Il campo 'Operatore' è obbligatorio.", oApp.Messaggi)
                   ' Rossi's change reached the table even though the first Esci was refused.
                   Assert.Equal("S", Sql("SELECT opcr_crmmod FROM acclead WHERE opcr_opnome = 'Rossi'").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub NessunErroreDopoSalvaRipristinaCancellaEdEsci()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ConGliOperatori(oApp, Sub(w)
                                             Riga(w, "Rossi")
                                             ' The tick stays in an open cell edit, so Salva has
                                             ' to commit it first.
                                             Spunta(w, 2, True)
                                             w.tlbSalva.PerformClick()
                                             w.tlbNuovo.PerformClick()
                                             ' Writing the cell's Value sets the operator without
                                             ' going through the zoom.
                                             w.grAccl.Grid.CurrentRow.Cells(0).Value = "Bianchi"
                                             w.tlbSalva.PerformClick()
                                             Attendi()
                                             ' Admin, Rossi and Bianchi, with no extra empty row
                                             ' left after the save.
                                             Assert.Equal(3, w.grAccl.Grid.Rows.Count)
                                             ' Ripristina, Cancella (answered Yes by default) and
                                             ' Esci then run on the saved state, and none of them
                                             ' may report an error.
                                             w.tlbRipristina.PerformClick()
                                             w.tlbCancella.PerformClick()
                                             w.tlbEsci.PerformClick()
                                         End Sub)
                   Assert.DoesNotContain(oApp.Messaggi, Function(m) m.StartsWith("FRMCRACCL:"))
               End Sub)
    End Sub

    <Fact>
    Public Sub LasciareUnaRigaCambiataLaSalva_SenzaOperatoreRestaSullaRiga()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   ConGliOperatori(oApp, Sub(w)
                                             Dim g As DataGridView = w.grAccl.Grid
                                             Riga(w, "Rossi")
                                             Spunta(w, 2, True)
                                             ' Leaving Rossi for row 0 with the tick still in edit
                                             ' saves the row at once: the table holds S before any
                                             ' Salva.
                                             g.CurrentCell = g.Rows(0).Cells(0)
                                             Assert.Equal("S", Sql("SELECT opcr_crmmod FROM acclead WHERE opcr_opnome = 'Rossi'").Rows(0)(0))
                                             w.tlbNuovo.PerformClick()
                                             ' The new row is row 2. Without an operator it cannot
                                             ' be left, so the focus stays there and the
                                             ' required-field message is shown.
                                             g.CurrentCell = g.Rows(0).Cells(0)
                                             Assert.Equal(2, w.grvAccl.FocusedRowHandle)
                                         End Sub)
                   Assert.Contains("Il campo 'Operatore' è obbligatorio.", oApp.Messaggi)
               End Sub)
    End Sub

    <Fact>
    Public Sub EsciChiedeESalvaLaCellaInModifica()
        Esegui(Sub()
                   Dim oApp As New AppDiProva
                   Dim bAperta As Boolean
                   ConGliOperatori(oApp, Sub(w)
                                             Riga(w, "Rossi")
                                             ' Visibility (column 1) is cleared and left in an
                                             ' open cell edit.
                                             Spunta(w, 1, False)
                                             ' Cancel to the save question keeps the window open.
                                             ' The second Esci finds no answer queued, gets Yes,
                                             ' saves and closes.
                                             oApp.Risposte.Enqueue(DialogResult.Cancel)
                                             w.tlbEsci.PerformClick()
                                             bAperta = w.Visible
                                             w.tlbEsci.PerformClick()
                                         End Sub)
                   Assert.True(bAperta)
                   Assert.Contains("Salvare le modifiche apportate alla riga?", oApp.Messaggi)
                   ' The visibility cleared in the open edit was saved, so Esci committed the cell
                   ' as part of its save.
                   Assert.Equal("N", Sql("SELECT opcr_crmvis FROM acclead WHERE opcr_opnome = 'Rossi'").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub LaGuidaDegliOperatori()
        Esegui(Sub()
                   Dim strGuida As String = ""
                   ConGliOperatori(New AppDiProva, Sub(w)
                                                       ' NTSHelpViewer labels its topic "Guida di "
                                                       ' followed by the window's Name, so the start of the
                                                       ' label shows which window asked for help.
                                                       strGuida = ArgomentoDellaGuida(Sub() w.tlbGuida.PerformClick())
                                                   End Sub)
                   Assert.StartsWith("Guida di FRMCRACCL", strGuida)
               End Sub)
    End Sub

    <Fact>
    Public Sub SenzaDirittiDiModificaTuttoESpentoTranneGuidaEdEsci()
        Esegui(Sub()
                   ConGliOperatori(New AppDiProva, Sub(w)
                                                       ' With bAccmod False only the help and exit commands
                                                       ' stay enabled, and the grid is off as well.
                                                       Assert.False(w.tlbNuovo.Enabled)
                                                       Assert.False(w.tlbSalva.Enabled)
                                                       Assert.False(w.tlbCancella.Enabled)
                                                       Assert.False(w.grvAccl.Enabled)
                                                       Assert.True(w.tlbGuida.Enabled)
                                                       Assert.True(w.tlbEsci.Enabled)
                                                   End Sub, False)
               End Sub)
    End Sub
End Class
