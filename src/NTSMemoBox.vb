''' <summary>A text field of several lines.</summary>
Public Class NTSMemoBox
    Inherits NTSTextBoxStr

    Public Sub New()
        Multiline = True
        AcceptsReturn = True
        ScrollBars = ScrollBars.Vertical
    End Sub
End Class
