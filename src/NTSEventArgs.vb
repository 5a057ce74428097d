''' <summary>
''' An event an entity throws to the windows that use it: TipoEvento holds the event codes, ten
''' characters each, separated by "|"; Message is the text to show, empty for none.
''' </summary>
Public Class NTSEventArgs
    Inherits EventArgs

    Public TipoEvento As String = ""
    Public Message As String = ""

    Public Sub New(ByVal strTipoEvento As String, ByVal strMessage As String)
        TipoEvento = strTipoEvento
        Message = strMessage
    End Sub
End Class
