' Stand-in for the customization-script engine of the suite: no script is loaded, so every event
' runs no script and gives back Nothing.
Public Class NTSScriptEngine
    Public Function Exec(ByVal strEvento As String, ByVal oForm As Object, ByVal oParam As Object) As Object
        Return Nothing
    End Function
End Class
