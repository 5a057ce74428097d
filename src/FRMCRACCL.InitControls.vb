' Sets up the toolbar images, the toolbar tooltips, the grid and its three columns, then runs the
' "InitControls" script hook. All of this sits between InitControlsBeginEndInit(Me, False) and
' InitControlsBeginEndInit(Me, True). Load calls this before any data is bound.
Option Explicit On

Imports SytaVan.CLN__STD
Imports SytaVan.DittaManager
Imports BaseNtsCustomControl
Partial Public Class FRMCRACCL

   Public Overridable Sub InitControls()
      '-------------------------------------------------------------
      InitControlsBeginEndInit(Me, False)
      '-------------------------------------------------------------
      Try
         'Inizializzo le toolbar
         Try 'Immagini bottoni 
            ' The images have their own Try with an empty Catch, so an image error does not stop
            ' the rest of the setup.
            tlbNuovo.GlyphPath = oApp.ChildImageDir & "\new.gif"
            tlbSalva.GlyphPath = oApp.ChildImageDir & "\save.gif"
            tlbCancella.GlyphPath = oApp.ChildImageDir & "\delete.gif"
            tlbRipristina.GlyphPath = oApp.ChildImageDir & "\restore.gif"
            tlbZoom.GlyphPath = oApp.ChildImageDir & "\zoom.gif"
            tlbGuida.GlyphPath = oApp.ChildImageDir & "\help.gif"
            tlbEsci.GlyphPath = oApp.ChildImageDir & "\exit.gif"
         Catch ex As Exception
         End Try

         tlbMain.NTSSetToolTip()

         'Parametri della griglia
         grvAccl.NTSSetParam(oMenu, oApp.Tr(Me, 128931805787831495, "Griglia operatori associati al Lead"))

         ' The operator column is a string column with length 20. It is marked required and gets
         ' the "ZOOMOPERAT" zoom.
         opcr_opnome.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128931806863250945, "Operatore"), 20, False)
         ' Both check columns store "S" when checked and "N" when not.
         opcr_crmvis.NTSSetParamCHK(oMenu, oApp.Tr(Me, 128931807177224990, "Visibilità"), "S", "N")
         opcr_crmmod.NTSSetParamCHK(oMenu, oApp.Tr(Me, 128931807641267555, "Modificabilità"), "S", "N")

         opcr_opnome.NTSSetRichiesto()
         opcr_opnome.NTSSetParamZoom("ZOOMOPERAT")

         ' The script hook runs last, after all standard settings are in place.
         NTSScriptExec("InitControls", Me, Nothing)
      Catch ex As Exception
         ' Even after an error, control still reaches the closing InitControlsBeginEndInit(Me,
         ' True), because that call sits outside the Try.
         GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
      '----------------------------------------------------------------------
      InitControlsBeginEndInit(Me, True)
      '----------------------------------------------------------------------
   End Sub

End Class
