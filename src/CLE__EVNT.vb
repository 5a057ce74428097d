''' <summary>Controls that a calling window shares with the window it opens; no window here shares any.</summary>
Public Class CLE__EVNT
End Class
