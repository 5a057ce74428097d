' Holds the state the form's other parts share: the entity, the dataset and binding source, the
' lead code and the result value. A caller calls Init, then InitEntity with the entity, and sets
' lCodlead before the form loads.
Option Explicit On

Imports SytaVan.CLN__STD
Imports BaseNtsCustomControl
Imports SytaVan.DittaManager
Partial Public Class FRMCRACCL
   Inherits SytaVan.FRM__CHIL

   Public oCallParams As CLE__CLDP
   Public oCleLead As CLECRLEAD

   'Dataset per operatori associati
   Public dsAccl As DataSet
   ''' <summary>
   ''' dcAccl exists from construction. dsAccl is passed to ApriAcclead in Load before its "ACCLEAD"
   ''' table is bound.
   ''' </summary>
   Public dcAccl As New BindingSource

   'Valori chiave letti dall'esterno
   Public lCodlead As Integer = 0

   'Valori di uscita
   Public dRes As DialogResult 'Ok/Cancel

   Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, _
                   Optional ByVal Ditta As String = "", _
                   Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
      '--------------------------------------------------------------
      oMenu = Menu
      oApp = oMenu.App
      oCallParams = Param
      ' An empty Ditta argument falls back to the application's current Ditta.
      If Ditta <> "" Then DittaCorrente = Ditta Else DittaCorrente = oApp.Ditta
      GctlTipoDoc = ""

      Me.InitializeComponent()
      ' The designer size becomes the minimum size, so the form cannot be shrunk below it.
      Me.MinimumSize = Me.Size

      Return True
      '--------------------------------------------------------------
   End Function

   Public Overridable Sub InitEntity(ByRef cleLead As CLECRLEAD)
      '-------------------------------------------------------------
      oCleLead = cleLead

      ' Events raised by the entity through RemoteEvent are routed to GestisciEventiEntity on this
      ' form.
      AddHandler oCleLead.RemoteEvent, AddressOf Me.GestisciEventiEntity
      '-------------------------------------------------------------
   End Sub


End Class
