Imports SytaVan.CLN__STD
Imports SytaVan.SystemRoutines
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports SytaVan.SharedLibrary
Imports SytaVan.CLE__BASN

Partial Public Class FRMCRLEAD
	Inherits FRM__CHIL

#Region "Windows Form Designer generated code "
#End Region

	''' <summary>
	''' Returns False if the entity cannot be created or its Init fails. An empty Ditta means the
	''' company from the login.
	''' </summary>
	Public Overloads Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param
        '
        'Se ho chiamato questo Frm da una parte del programma in cui devo considerare 
        'una Ditta diversa da quella poi confermata nella login, mi salvo 
        'la ditta corrente nella variabile della window
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        Me.GctlTipoDoc = ""


        '-------------------------------------------'
        '  Window Stile IPAD, TOUCH, TOUCHBIGCHAR   '
        '-------------------------------------------'
        If oApp.strInputMode = "IPAD" Or oApp.strInputMode = "TOUCHBIGCHAR" Or oApp.strInputMode = "TOUCH" Then
            InitializeComponent()
        Else
            InitializeComponent()
        End If
        ' Taken after InitializeComponent, so the form cannot be resized smaller than its designed
        ' size.
        Me.MinimumSize = New System.Drawing.Size(Bounds.Width, Bounds.Height)

        '-------------------------------------------'
        '   Apertura PRIMA ENTITY                   '
        '-------------------------------------------'
        Dim sErr As String = ""
        Dim Entity As Object = Nothing
        ' On failure sErr carries the reason, which is shown before returning False. oCleLead then
        ' stays unassigned and no handler is attached.
        If Not SytaVan.CLN__STD.NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNCRLEAD", "BECRLEAD", Entity, sErr, False, "", "") = True Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128271029889882656, "ERRORE in fase di creazione Entity:" & vbCrLf & sErr))
            Return False
        End If
        ' The cast throws if the created entity is not a CLECRLEAD.
        Me.oCleLead = CType(Entity, CLECRLEAD)

        ' Must run before oCleLead.Init, which receives bRemoting, strRemoteServer and
        ' strRemotePort as they are set here.
        bRemoting = Menu.Remoting("BNCRLEAD", strRemoteServer, strRemotePort)

        '--------------------------------------------------'
        '	Attivo la gestione degli eventi dell'Entity    '
        '--------------------------------------------------'
        AddHandler oCleLead.RemoteEvent, AddressOf GestisciEventiEntity

        ' Runs after the handler is attached, so any RemoteEvent the entity raises during its own
        ' Init already reaches GestisciEventiEntity. A False result leaves the form without an
        ' initialised entity.
        If Not Me.oCleLead.Init(oApp, Me.NTSScript, Me.oMenu.oCleComm, "LEADS", bRemoting, strRemoteServer, strRemotePort) Then Return False
        Return True
    End Function

End Class
