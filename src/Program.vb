''' <summary>
''' The start: creates the application and the menu from the settings and runs, through the menu,
''' the window named by the first argument (FRMCRLEAD by default). The second argument, when given,
''' is the window's call parameter string.
''' </summary>
Public Module Program
    <STAThread>
    Public Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("it-IT")
        Dim oApp As New CLE__APP
        Dim oMenu As New CLE__MENU(oApp)
        Dim strForm As String = If(args.Length > 0, args(0), "FRMCRLEAD")
        Dim strParam As String = If(args.Length > 1, args(1), "")
        Dim wnd As Form = oMenu.RunChild("SytaVan", strForm, "", oApp.Ditta, "", "", Nothing, strParam, False, True)
        If wnd IsNot Nothing Then Application.Run(wnd)
    End Sub
End Module
