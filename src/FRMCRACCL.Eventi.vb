' Shows the rows of the "ACCLEAD" table for one lead in the grid grvAccl and lets the user add,
' save, delete and restore them. Load asks oCleLead to open the data for lCodlead, binds the table
' to grvAccl through dcAccl and disables editing when the entity forbids it. Salva is the single
' save path, reached from the toolbar, from the grid before a row update and from form closing.
' Each edit action goes through a grid helper first and the entity second, and both share dsAccl
' and dcAccl. oCleLead must already be set through InitEntity when Load runs.
Option Explicit On

Imports System.Data.SqlClient
Imports SytaVan.DittaManager
Imports SytaVan.CLN__STD
Imports BaseNtsCustomControl

Partial Public Class FRMCRACCL
   '-------------------------------------------------
   'p Form_Load disegna la pagina e
   'lancia la ricerca iniziale dei record
   '-------------------------------------------------
   Public Overridable Sub FRMCRACCL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
      '-------------------------------------------------
      Try
         ' Controls are configured first, so the column settings made there are in place before
         ' the grid receives its data source.
         InitControls()

         'Apro i dataset e disegno la pagina
         If Not oCleLead.ApriAcclead(lCodlead, dsAccl) Then Me.Close()

         dcAccl.DataSource = dsAccl.Tables("ACCLEAD")
         ' Accepting changes right after loading makes the loaded rows count as unchanged, so only
         ' later user edits show up as pending.
         dsAccl.AcceptChanges()

         grAccl.DataSource = dcAccl

         GctlSetRoules()

         ' When bAccmod is False the form becomes read-only. Every editing button is disabled, as
         ' are grid insert, update and delete. Only Guida and Esci stay usable.
         If Not oCleLead.bAccmod Then
            tlbNuovo.Enabled = False
            tlbSalva.Enabled = False
            tlbRipristina.Enabled = False
            tlbCancella.Enabled = False
            tlbZoom.Enabled = False

            grvAccl.Enabled = False
            grvAccl.NTSAllowDelete = False
            grvAccl.NTSAllowInsert = False
            grvAccl.NTSAllowUpdate = False
         End If


      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '---------------------------------------------------------
   End Sub

   ''' <summary>
   ''' Closing saves any pending edits as Salva does; if that save fails or is cancelled, the form
   ''' stays open.
   ''' </summary>
   Public Overridable Sub FRMCRACCL_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
      '-------------------------------------------------------------
      Try
         ' Salva also returns True when the user answers No or when there is nothing to decide, so
         ' in those cases the close goes ahead.
         If Not Salva() Then
            e.Cancel = True
         End If

      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '------------------------------------------------------------
   End Sub

   Public Overridable Sub FRMCRACCL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
      '-------------------------------------------------------------
      Try
         ' Disposal happens only after FormClosing has let the close proceed, and any error here
         ' is ignored.
         dcAccl.Dispose()
         dsAccl.Dispose()

      Catch
      End Try

      '------------------------------------------------------------
   End Sub

   '-----------------------------------------------------------------
   ' EVENTI DELLE TOOLBAR
   '-----------------------------------------------------------------
   Public Overridable Sub tlbNuovo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
      Handles tlbNuovo.ItemClick
      '------------------------------------------------------------
      Try
         grvAccl.NTSNuovo("")

      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '-----------------------------------------------------------
   End Sub

   Public Overridable Sub tlbSalva_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
     Handles tlbSalva.ItemClick
      '------------------------------------------------------------
      Try
         ' The Boolean returned by Salva is discarded on this path.
         Salva()

      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '-----------------------------------------------------------
   End Sub

   Public Overridable Sub tlbCancella_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
     Handles tlbCancella.ItemClick
      '------------------------------------------------------------
      Try
         ' At least one row must remain. With a single row, for example, the message is shown and
         ' nothing is deleted.
         If dsAccl.Tables("ACCLEAD").Rows.Count <= 1 Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128933567339361724, "Impossibile eliminare l'ultima riga."))
            Exit Sub
         End If

         ' The grid removes the current row. If it reports False, nothing is persisted.
         If Not grvAccl.NTSDeleteRigaCorrente(dcAccl, True, Nothing) Then Exit Sub
         ' Unlike Salva, which passes False, the delete is written at once with
         ' SalvaAcclead(True). Its result is not checked.
         oCleLead.SalvaAcclead(True)

      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '-----------------------------------------------------------
   End Sub

   Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
      Handles tlbRipristina.ItemClick
      '------------------------------------------------------------
      Try
         ' Restoring is a three-step sequence: the grid's Before step may stop it, the entity
         ' restores its data, then the grid's After step runs.
         If Not grvAccl.NTSRipristinaRigaCorrenteBefore(dcAccl, True) Then Exit Sub
         oCleLead.RipristinaAcclead()
         grvAccl.NTSRipristinaRigaCorrenteAfter()

      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '-----------------------------------------------------------
   End Sub

   Public Overridable Sub tlbZoom_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
      Handles tlbZoom.ItemClick
      '------------------------------------------------------------
      Try
         NTSCallStandardZoom()

      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '-----------------------------------------------------------
   End Sub

   Public Overridable Sub tlbGuida_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
   Handles tlbGuida.ItemClick
      '------------------------------------------------------------
      NTSGuida()
      '------------------------------------------------------------
   End Sub

   Public Overridable Sub tlbEsci_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
      Handles tlbEsci.ItemClick
      '------------------------------------------------------------
      Try
         Me.Close()

      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '------------------------------------------------------------
  End Sub

   '-----------------------------------------------------------------
   ' EVENTI SULLA GRIGLIA
   '-----------------------------------------------------------------
   Public Overridable Sub grvAccl_NTSBeforeRowUpdate(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) _
   Handles grvAccl.NTSBeforeRowUpdate
      '------------------------------------------------------------
      Try
         ' Vetoing the grid's row update when Salva fails keeps the edited row from being
         ' committed.
         If Not Salva() Then e.Allow = False

      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '-----------------------------------------------------
   End Sub

   Public Overridable Sub grvAccl_NTSFocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) _
      Handles grvAccl.NTSFocusedRowChanged
      '-----------------------------------------------------------------
      Try
         ' A row whose operator name is already filled gets the operator column locked, so an
         ' existing association keeps its operator. A blank name leaves the column state to
         ' GctlSetVisEnab.
         If NTSCStr(grvAccl.GetFocusedRowCellValue(opcr_opnome)).Trim <> "" Then
            opcr_opnome.Enabled = False
         Else
            GctlSetVisEnab(opcr_opnome, False)
         End If

      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '-----------------------------------------------------------------
   End Sub

   '-----------------------------------------------------------------
   ' Routine di servizio
   '-----------------------------------------------------------------
   Public Overridable Function Salva() As Boolean
      '-----------------------------------------
      Dim Res As DialogResult
      '-----------------------------------------
      Try
         ' ValidaLastControl runs before NTSSalvaRigaCorrente, whose DialogResult then decides
         ' what Salva does.
         ValidaLastControl()
         Res = grvAccl.NTSSalvaRigaCorrente(dcAccl, oCleLead.RecordIsChanged, False)
         ' Yes saves only if both GctlControllaOutNotEqual and SalvaAcclead(False) succeed,
         ' otherwise it returns False. No discards the edits through the entity using the current
         ' position and filter, and returns True. Cancel returns False. Abort, or any other
         ' result, returns True.
         Select Case Res
            Case DialogResult.Yes ' Ho premuto Sì: devo salvare
               If Not GctlControllaOutNotEqual() Then
                  Return False
               End If
               If Not oCleLead.SalvaAcclead(False) Then Return False
            Case DialogResult.No ' Ho premuto No: non salvo e ripristino
               oCleLead.Ripristina(dcAccl.Position, dcAccl.Filter)
            Case DialogResult.Cancel ' Vuol dire che non devo uscire
               Return False
            Case DialogResult.Abort ' Non devo fare nulla
         End Select
         Return True
      Catch ex As Exception
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
         ' An exception is reported and then turned into a False result.
         GoTo salvaFailed
      End Try
salvaFailed:
      Return False
   End Function

End Class
