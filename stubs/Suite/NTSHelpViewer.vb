' Stand-in for the help viewer of the suite: a window that names the help topic it was asked for,
' the window's name and title.
Public Class NTSHelpViewer
    Inherits Form

    Public ReadOnly lbArgomento As New Label

    Public Sub New()
        Text = "Guida"
        ClientSize = New Size(420, 120)
        StartPosition = FormStartPosition.CenterParent
        lbArgomento.Dock = DockStyle.Fill
        lbArgomento.TextAlign = ContentAlignment.MiddleCenter
        Controls.Add(lbArgomento)
    End Sub

    ''' <summary>Shows the help of the window oForm.</summary>
    Public Shared Sub Mostra(ByVal oForm As Form)
        Using wnd As New NTSHelpViewer
            wnd.lbArgomento.Text = "Guida di " & oForm.Name & ": " & oForm.Text
            wnd.ShowDialog(oForm)
        End Using
    End Sub
End Class
