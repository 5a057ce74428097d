Imports SytaVan.CLN__STD

Partial Public Class FRMCRAPLE
    Inherits FRM__CHIL

#Region " Parametri obbligatori "
    '----
    'Passati all'apertura
    '----
    Public oCallParams As CLE__CLDP
    ''' <summary>
    ''' Lead entity set by InitEntity; while it is Nothing, the typed lead code is not validated.
    ''' </summary>
    Public oCleLead As CLECRLEAD
    ''' <summary>
    ''' Result flag for the caller to read after the form closes; it becomes True only through cmdOk
    ''' with a code greater than zero.
    ''' </summary>
    Public bOk As Boolean = False

#End Region

#Region " Inizializzazione "

    '---------------------------------------------------------------------------------------
    ' Procedure : Init
    ' DateTime  : 20/04/2009
    ' Purpose   : Inizializzazione Form
    '---------------------------------------------------------------------------------------
    '
    Public Overloads Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        ' Menu and application references are stored before InitializeComponent, and the current
        ' size then becomes the minimum size.
        oMenu = Menu
        oApp = oMenu.App

        'Salvo i parametri di richiamo dell'anagrafica
        oCallParams = Param

        ' An empty Ditta falls back to the application's current ditta.
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        GctlTipoDoc = ""

        'InitializeComponent
        Me.InitializeComponent()

        'Imposta la minima dimensione della maschera
        Me.MinimumSize = Me.Size

        Return True
    End Function
    Public Overridable Sub InitControls()

        ' Control setup is bracketed by the False and True calls; errors are caught inside, so the
        ' closing call always runs.
        Me.InitControlsBeginEndInit(Me, False)
        Try

            'Inizializzazioni controlli-------------------------------------------------------------
            Me.edCodlead.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128892645791743346, "Codice Lead"), 14)
            Me.NTSScriptExec("InitControls", Me, Nothing)

        Catch ex As Exception

            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try
        Me.InitControlsBeginEndInit(Me, True)
    End Sub
    Public Overridable Sub InitEntity(ByVal cleLead As CLECRLEAD)
        oCleLead = cleLead
        ' Routes the entity's remote events to GestisciEventiEntity; calling InitEntity twice on
        ' the same entity adds a second handler.
        AddHandler oCleLead.RemoteEvent, AddressOf Me.GestisciEventiEntity
    End Sub

    ''' <summary>
    ''' Controls are initialised before the code is reset to "0", then roles and default values are
    ''' applied in that order.
    ''' </summary>
    Public Overridable Sub FRMCRAPLE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            'Inizializza tutti i controlli
            Me.InitControls()

            'Variabili per la navigazione
            Me.edCodlead.Text = "0"
            Me.bOk = False

            'Imposta i ruoli dei controlli
            Me.GctlSetRoules()


            'Applica il valori di defaut per i dati della Ditta
            Me.GctlApplicaDefaultValue(False)
        Catch ex As Exception

            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try
    End Sub

#End Region

#Region " Gestione Form "

    Public Overridable Sub edCodlead_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edCodlead.Validated
        Dim sDescrlead As String = ""

        Try

            ' Without an entity, the code stays exactly as typed.
            If oCleLead Is Nothing Then Exit Sub

            ' The entity checks the numeric code and fills the description by reference; if it
            ' rejects the code, the field reverts to its previous value, for example "0" after
            ' loading.
            If Not oCleLead.edCodlead_Validated(NTSCInt(Me.edCodlead.Text), sDescrlead) Then
                Me.edCodlead.Text = NTSCStr(Me.edCodlead.OldEditValue)
            Else
                lbXx_codlead.Text = sDescrlead
            End If


        Catch ex As Exception

            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Sub

#End Region

#Region " Barra bottoni "
    Public Overridable Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Try

            ' Forces pending validation of the focused control, so edCodlead_Validated has run
            ' before the code is checked.
            Me.ValidaLastControl()
            ' Zero and negative codes are rejected and the form stays open; for example, pressing
            ' OK right after loading, with "0", shows the error.
            If Not NTSCInt(Me.edCodlead.Text) > 0 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128892648333299426, "Indicare un Codice Lead valido."))
            Else
                bOk = True
                Me.Close()
            End If

        Catch ex As Exception

            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try
    End Sub
    Public Overridable Sub cmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        Try

            ' Cancel clears the flag, so the caller sees no lead chosen.
            bOk = False
            Me.Close()

        Catch ex As Exception

            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try
    End Sub
#End Region

End Class
