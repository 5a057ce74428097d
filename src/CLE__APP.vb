''' <summary>The running program: company, operator, folders, and the messages shown to the operator.</summary>
Public Class CLE__APP
    Public Ditta As String = ""
    Public User As New CLE__USER
    Public oGvar As New CLE__GVAR
    Public strInputMode As String = ""
    Public ChildImageDir As String = ""
    Public ServerDir As String = AppDomain.CurrentDomain.BaseDirectory
    Public NetDir As String = AppDomain.CurrentDomain.BaseDirectory
    Public InfoError As String = "SytaVan"
    Public ErrorLogFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "SytaVan.log")

    ''' <summary>Takes the company, the operator and the folders from the settings.</summary>
    Public Sub New()
        Ditta = My.Settings.Ditta
        User.Nome = My.Settings.Operatore
        User.SocialUser = My.Settings.SocialUser
        strInputMode = My.Settings.InputMode
        ChildImageDir = My.Settings.ChildImageDir
        oGvar.strSconClCliDaList = My.Settings.SconClCliDaList
    End Sub

    ''' <summary>Shows a message box and returns the operator's answer; every message of the program goes through here.</summary>
    Public Overridable Function MsgBoxMostra(ByVal strText As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
        Return MessageBox.Show(strText, "SytaVan", buttons, icon, defaultButton)
    End Function

    Public Overridable Sub MsgBoxErr(ByVal strText As String)
        MsgBoxMostra(strText, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    End Sub

    Public Overridable Sub MsgBoxInfo(ByVal strText As String)
        MsgBoxMostra(strText, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    Public Overridable Function MsgBoxInfoYesNo_DefYes(ByVal strText As String) As DialogResult
        Return MsgBoxMostra(strText, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    End Function

    Public Overridable Function MsgBoxInfoYesNo_DefNo(ByVal strText As String) As DialogResult
        Return MsgBoxMostra(strText, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
    End Function

    Public Overridable Function MsgBoxInfoYesNoCancel_DefYes(ByVal strText As String) As DialogResult
        Return MsgBoxMostra(strText, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>The text in the operator's language; parts between "|" are data, kept as they are.</summary>
    Public Overridable Function Tr(ByVal oForm As Object, ByVal lId As Long, ByVal strText As String) As String
        Return strText.Replace("|", "")
    End Function
End Class
