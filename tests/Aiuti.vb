Imports System.Threading

' The tests run one at a time: they share the database and the windows' display.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The application of the tests: it keeps the messages the windows show and gives the answers queued in Risposte (Yes when none is).</summary>
Public Class AppDiProva
    Inherits CLE__APP

    Public ReadOnly Messaggi As New List(Of String)
    Public ReadOnly Risposte As New Queue(Of DialogResult)

    Public Overrides Function MsgBoxMostra(ByVal strText As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
        Messaggi.Add(strText)
        If buttons = MessageBoxButtons.OK Then Return DialogResult.OK
        Return If(Risposte.Count > 0, Risposte.Dequeue(), DialogResult.Yes)
    End Function
End Class

Public Module Aiuti
    ''' <summary>The tests' own database, loaded by the test command.</summary>
    Public Const strConnessione As String = "Host=localhost;Port=5432;Database=sytavan_test;Username=sytavan;Password=sytavan"

    ''' <summary>The menu of oApp, on the tests' database.</summary>
    Public Function Menu(ByVal oApp As CLE__APP) As CLE__MENU
        Dim oMenu As New CLE__MENU(oApp)
        oMenu.oCleComm = New CLE__COMM(strConnessione)
        NTSZOOM.oCleComm = oMenu.oCleComm
        Return oMenu
    End Function

    ''' <summary>Empties the data the tests write, and runs the body of a test on a thread of its own for its windows.</summary>
    Public Sub Esegui(ByVal corpo As Action)
        For Each t As String In {"organig", "anaext", "acclead", "numeraz", "registro", "socpost"}
            Sql("DELETE FROM " & t)
        Next
        Sql("DELETE FROM leads WHERE le_codlead <> -1")
        Dim errore As Exception = Nothing
        Dim th As New Thread(Sub()
                                 Try
                                     corpo()
                                 Catch ex As Exception
                                     errore = ex
                                 Finally
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                         f.Dispose()
                                     Next
                                 End Try
                             End Sub)
        th.SetApartmentState(ApartmentState.STA)
        th.Start()
        th.Join()
        If errore IsNot Nothing Then Throw New Exception(errore.ToString)
    End Sub

    Public Function Sql(ByVal strSQL As String, ByVal ParamArray valori() As Object) As DataTable
        Return New CLE__COMM(strConnessione).Leggi(strSQL, valori)
    End Function

    ''' <summary>Lets the windows handle what waits for them.</summary>
    Public Sub Attendi(Optional ByVal nVolte As Integer = 5)
        For i As Integer = 1 To nVolte
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>The program's start: the lead window run through the menu, with the call parameter string strParam.</summary>
    Public Function ApriFinestra(ByVal oApp As AppDiProva, Optional ByVal strForm As String = "FRMCRLEAD", Optional ByVal strParam As String = "") As Object
        Dim wnd As Form = Menu(oApp).RunChild("SytaVan", strForm, "", oApp.Ditta, "", "", Nothing, strParam, False, True)
        Attendi()
        Return wnd
    End Function

    ''' <summary>Runs azione on the first window of type T that opens from now on, such as a modal dialog; the timer that waits for it.</summary>
    Public Function QuandoAperta(Of T As Form)(ByVal azione As Action(Of T)) As Windows.Forms.Timer
        Dim tm As New Windows.Forms.Timer With {.Interval = 30}
        AddHandler tm.Tick, Sub()
                                Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                If f Is Nothing Then Return
                                tm.Stop()
                                tm.Dispose()
                                azione(f)
                            End Sub
        tm.Start()
        Return tm
    End Function

    ''' <summary>Runs comando, which opens the modal window T, and azione on that window, then closes it; a failure of azione, or a window that does not open, fails the test.</summary>
    Public Sub NellaFinestra(Of T As Form)(ByVal comando As Action, ByVal azione As Action(Of T))
        Dim errore As Exception = Nothing
        Dim bAperta As Boolean = False
        Dim tm As Windows.Forms.Timer = QuandoAperta(Of T)(Sub(w)
                                                               bAperta = True
                                                               Try
                                                                   Attendi()
                                                                   azione(w)
                                                               Catch ex As Exception
                                                                   errore = ex
                                                               End Try
                                                               If Not w.IsDisposed Then w.Dispose()
                                                           End Sub)
        comando()
        tm.Dispose()
        If errore IsNot Nothing Then Throw errore
        Assert.True(bAperta, GetType(T).Name & " non si è aperta.")
    End Sub

    ''' <summary>Runs comando, which opens a dialog of the platform over wnd, closes that dialog, and returns it.</summary>
    Public Function DialogoChiuso(ByVal wnd As Form, ByVal comando As Action) As Form
        Dim dlg As Form = Nothing
        Dim tm As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                dlg = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not f Is wnd)
                                If dlg Is Nothing Then Return
                                tm.Stop()
                                dlg.Close()
                            End Sub
        tm.Start()
        comando()
        Return dlg
    End Function

    ''' <summary>Types strTesto into a field as the operator does: focus, text, then the focus moves on.</summary>
    Public Sub Scrivi(ByVal ed As Control, ByVal strTesto As String, Optional ByVal prossimo As Control = Nothing)
        ed.Focus()
        ed.Text = strTesto
        If prossimo IsNot Nothing Then prossimo.Focus()
        Attendi(2)
    End Sub
End Module

Public Module Esterni
    Private ReadOnly strCartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "sytavan-xdg")
    Private ReadOnly strAperto As String = IO.Path.Combine(strCartella, "aperto.txt")
    Private bPronto As Boolean = False

    ''' <summary>Runs azione with an xdg-open of the test's own on the PATH, and returns the address it was handed ("" for none).</summary>
    Public Function IndirizzoAperto(ByVal azione As Action) As String
        If Not bPronto Then
            bPronto = True
            IO.Directory.CreateDirectory(strCartella)
            Dim strScript As String = IO.Path.Combine(strCartella, "xdg-open")
            IO.File.WriteAllText(strScript, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > """ & strAperto & """.tmp && mv """ & strAperto & ".tmp"" """ & strAperto & """" & vbLf)
            Process.Start("chmod", "+x """ & strScript & """").WaitForExit()
            Environment.SetEnvironmentVariable("PATH", strCartella & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        IO.File.Delete(strAperto)
        azione()
        For i As Integer = 1 To 100
            If IO.File.Exists(strAperto) Then Return IO.File.ReadAllText(strAperto)
            Threading.Thread.Sleep(50)
        Next
        Return ""
    End Function

    ''' <summary>What leggi reads in the window T that azione opens, which is then closed.</summary>
    Public Function LettoNellaFinestra(Of T As Form)(ByVal azione As Action, ByVal leggi As Func(Of T, String)) As String
        Dim strLetto As String = ""
        QuandoAperta(Of T)(Sub(w)
                               strLetto = leggi(w)
                               w.Close()
                           End Sub)
        azione()
        Attendi()
        Return strLetto
    End Function

    ''' <summary>The help topic that azione shows.</summary>
    Public Function ArgomentoDellaGuida(ByVal azione As Action) As String
        Return LettoNellaFinestra(Of NTSHelpViewer)(azione, Function(h) h.lbArgomento.Text)
    End Function

    ''' <summary>What the stand-in module window T showed, opened modal by azione.</summary>
    Public Function DatiDelModulo(Of T As NTSModulo)(ByVal azione As Action) As String
        Return LettoNellaFinestra(Of T)(azione, Function(w) w.txtDati.Text)
    End Function
End Module
