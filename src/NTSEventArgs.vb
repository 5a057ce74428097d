''' <summary>
''' An event an entity throws to the windows that use it: TipoEvento holds the event codes, ten
''' characters each, separated by "|"; Messaggio is the text to show, empty for none.
''' </summary>
Public Class NTSEventArgs
    Inherits EventArgs

    Public TipoEvento As String = ""
    Public Messaggio As String = ""

    Public Sub New(ByVal strTipoEvento As String, ByVal strMessaggio As String)
        TipoEvento = strTipoEvento
        Messaggio = strMessaggio
    End Sub
End Class
