Imports System.IO

''' <summary>Conversions, error handling and process helpers that every window and entity uses.</summary>
Public Module CLN__STD

    ''' <summary>The state of a child window with no record open.</summary>
    Public Const gOpNessuna As Integer = NTSStateChild.Nessuna

    ''' <summary>The whole part of a number, 0 for Nothing, DBNull or text that is not a number.</summary>
    Public Function NTSCInt(ByVal oValue As Object) As Integer
        If oValue Is Nothing OrElse IsDBNull(oValue) OrElse Not IsNumeric(oValue) Then Return 0
        Return CInt(Math.Truncate(CDec(oValue)))
    End Function

    Public Function NTSCStr(ByVal oValue As Object) As String
        If oValue Is Nothing OrElse IsDBNull(oValue) Then Return ""
        Return oValue.ToString
    End Function

    ''' <summary>A date from a Date or from text as dd/MM/yyyy; 01/01/1900 for Nothing, DBNull or empty text.</summary>
    Public Function NTSCDate(ByVal oValue As Object) As Date
        If oValue Is Nothing OrElse IsDBNull(oValue) OrElse NTSCStr(oValue).Trim = "" Then Return New Date(1900, 1, 1)
        If TypeOf oValue Is Date Then Return CDate(oValue)
        Return Date.Parse(NTSCStr(oValue), Globalization.CultureInfo.GetCultureInfo("it-IT"))
    End Function

    ''' <summary>
    ''' Writes the error to the log file and, when bShow, shows it to the operator through the window's
    ''' application. Returns the text of the error.
    ''' </summary>
    Public Function GestError(ByVal ex As Exception, ByVal oForm As Object, Optional ByVal strInfo As String = "", Optional ByVal strInfoError As String = "", Optional ByVal strLogFile As String = "", Optional ByVal bShow As Boolean = True) As String
        Dim strErr As String = If(TypeOf oForm Is Control, CType(oForm, Control).Name & ": ", "") & ex.Message & If(strInfo <> "", vbCrLf & strInfo, "")
        Try
            If strLogFile <> "" Then File.AppendAllText(strLogFile, Now.ToString("s") & " " & strInfoError & " " & strErr & vbCrLf & ex.ToString & vbCrLf)
        Catch
        End Try
        If bShow Then
            If TypeOf oForm Is FRM__CHIL AndAlso CType(oForm, FRM__CHIL).oApp IsNot Nothing Then
                CType(oForm, FRM__CHIL).oApp.MsgBoxErr(strErr)
            Else
                MessageBox.Show(strErr, "SytaVan", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
        Return strErr
    End Function

    ''' <summary>
    ''' Creates the entity that the business library strNomeBE stands for: BExxxxxx is the class
    ''' CLExxxxxx of this program. Entities always run in process here.
    ''' </summary>
    Public Function NTSIstanziaDll(ByVal strServerDir As String, ByVal strNetDir As String, ByVal strNomeBN As String, ByVal strNomeBE As String, ByRef oEntity As Object, ByRef strErr As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
        Dim t As Type = GetType(CLN__STD).Assembly.GetType("SytaVan.CLE" & strNomeBE.Substring(2), False, True)
        If t Is Nothing Then
            strErr = "Libreria '" & strNomeBE & "' non trovata."
            Return False
        End If
        oEntity = Activator.CreateInstance(t)
        Return True
    End Function

    ''' <summary>Opens a file or an address with the program the machine has for it; under Mono an address goes to xdg-open.</summary>
    Public Sub NTSProcessStart(ByVal strFile As String, ByVal strArgs As String)
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso strFile.Contains(":") Then
            Process.Start(New ProcessStartInfo("xdg-open", """" & strFile & """") With {.UseShellExecute = False})
        Else
            Process.Start(strFile, strArgs)
        End If
    End Sub

    ''' <summary>True when the program runs in a terminal-server session.</summary>
    Public Function IsBis() As Boolean
        Return SystemInformation.TerminalServerSession
    End Function

    ''' <summary>Opens an address for the client of a terminal-server session; here the session's own machine opens it.</summary>
    Public Sub IS_ExecOnSbc(ByVal strProgram As String, ByVal strAddress As String)
        NTSProcessStart(strAddress, strProgram)
    End Sub

    ''' <summary>A string as a literal of a report formula.</summary>
    Public Function ConvStrRpt(ByVal strValue As String) As String
        Return "'" & strValue.Replace("'", "''") & "'"
    End Function

    ''' <summary>A report's formula template with %SEL% replaced by the selection formula.</summary>
    Public Function CrpeResolveFormula(ByVal oForm As Object, ByVal strFormula As String, ByVal strSelezione As String) As String
        Return strFormula.Replace("%SEL%", strSelezione)
    End Function

End Module
