' Stand-in for the report print engine of the suite: it does not lay out the report, it shows
' (destination 0) or writes to a file named after the report in CartellaStampa (any other
' destination, the printer) what it was asked to print: report file, title, selection formula and
' formulas.
Public NotInheritable Class NTSReportEngine

    Public Class LavoroStampa
        Public strReport As String = ""
        Public strTitolo As String = ""
        Public nDestin As Integer = 0
        Public strSelezione As String = ""
        Public ReadOnly Formule As New Dictionary(Of String, String)

        Public Overrides Function ToString() As String
            Dim s As String = "Report: " & strReport & vbCrLf & "Titolo: " & strTitolo & vbCrLf & "Selezione: " & strSelezione
            For Each f As KeyValuePair(Of String, String) In Formule
                s &= vbCrLf & "Formula " & f.Key & ": " & f.Value
            Next
            Return s
        End Function
    End Class

    ''' <summary>The window that shows a print on screen.</summary>
    Public Class Anteprima
        Inherits Form

        Public ReadOnly txtStampa As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill}

        Public Sub New()
            ClientSize = New Size(520, 200)
            Controls.Add(txtStampa)
        End Sub
    End Class

    Private Shared ReadOnly oLavori As New List(Of LavoroStampa)

    ''' <summary>The folder the printer destination writes to.</summary>
    Public Shared CartellaStampa As String = IO.Path.GetTempPath()

    Private Sub New()
    End Sub

    ''' <summary>A new print job; returns its handle.</summary>
    Public Shared Function Apri(ByVal strReport As String, ByVal strTitolo As String, ByVal nDestin As Integer) As Integer
        oLavori.Add(New LavoroStampa With {.strReport = strReport, .strTitolo = strTitolo, .nDestin = nDestin})
        Return oLavori.Count
    End Function

    Public Shared Function Lavoro(ByVal nHandle As Integer) As LavoroStampa
        Return oLavori(nHandle - 1)
    End Function

    Public Shared Sub Stampa(ByVal nHandle As Integer)
        Dim l As LavoroStampa = Lavoro(nHandle)
        If l.nDestin = 0 Then
            Using wnd As New Anteprima
                wnd.Text = l.strTitolo
                wnd.txtStampa.Text = l.ToString
                wnd.ShowDialog()
            End Using
        Else
            IO.File.WriteAllText(IO.Path.Combine(CartellaStampa, IO.Path.GetFileNameWithoutExtension(l.strReport) & ".txt"), l.ToString)
        End If
    End Sub
End Class
