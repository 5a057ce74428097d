' Hides the ceColl control and, only when the user's SocialUser is "I", passes it the current
' lead's key under "BNCRLEAD".
#Region "Imports"

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports SytaVan.CLN__STD
Imports SytaVan.CLNCOSTANTI

#End Region

Partial Public Class FRMCRLEAD_T
    Inherits FRM__CHIL

#Region "Dichiarazioni"

    Public WithEvents ceColl As NTSXXCOLB

    Public Overridable Sub NumeroPost()
        Try
            ' Hiding happens before the check, so other users are left with the control hidden and
            ' unparameterised.
            ceColl.Visible = False
            If oApp.User.SocialUser = "I" Then
                Dim clpars As New CLE__CLDP
                'creo dt per il passaggio parametri 
                Dim dtPar As New DataTable
                dtPar.Columns.Add("codditt")
                dtPar.Columns.Add("spd_tipo")
                dtPar.Columns.Add("spd_int1")
                'aggiungo riga a tabella
                dtPar.Rows.Add(DittaCorrente, "L", CLN__STD.NTSCInt(dsLead.Tables("LEADS").Rows(dcLead.Position).Item("le_codlead")))
                'aggiungo la tabella delle righe selezionate ai parametri 
                clpars.ctlPar1 = dtPar
                ceColl.NTSSetParam(oMenu, "", "BNCRLEAD", clpars)

            End If
        Catch ex As Exception
            ' Any failure, such as having no current lead row, goes to GestError instead of
            ' propagating.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

End Class
