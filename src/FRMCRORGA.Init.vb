' Stores the menu, application and call parameters, picks DittaCorrente, then builds the form and
' locks its minimum size.
Option Strict Off
Option Explicit On

Imports BEFRWK
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP

Partial Public Class FRMCRORGA
	Inherits FRM__CHIL


    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
		oMenu = Menu
		oApp = oMenu.App
		oCallParams = Param

		' An empty Ditta argument falls back to the application's Ditta.
		If Ditta <> "" Then DittaCorrente = Ditta Else DittaCorrente = oApp.Ditta

		GctlTipoDoc = ""

		'CALL THE MAIN INITIALIZATION ROUTINE 
		InitializeComponent()
		' Set after InitializeComponent so the designed Size becomes the smallest allowed size.
		MinimumSize = Size

		Return True
	End Function

End Class
