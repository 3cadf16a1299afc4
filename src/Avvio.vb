''' <summary>
''' Start of the F24 module as a program: SytaVan.exe company [yyyymmnnnn]. The second argument
''' is the slip a calling program asks to open.
''' </summary>
Public Module Avvio

    Public Sub Main(ByVal args() As String)
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        Application.EnableVisualStyles()

        Dim strDitta As String = If(args.Length > 0, args(0), "")
        Dim oCallParams As CLE__CLDP = Nothing
        If args.Length > 1 Then oCallParams = New CLE__CLDP With {.strParam = args(1)}

        Dim oApp As New CLE__APP With {.Ditta = strDitta}
        Dim strFileSettaggi As String = Configuration.ConfigurationManager.AppSettings("FileSettaggi")
        If String.IsNullOrEmpty(strFileSettaggi) Then strFileSettaggi = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".SytaVan", "settings.txt")
        Dim oMenu As New CLE__MENU(oApp, strFileSettaggi)

        Dim frm As New FRMF4GEST
        If Not frm.Init(oMenu, oCallParams, strDitta) Then Exit Sub
        Application.Run(frm)
    End Sub

End Module
