' A form that shows a read-only summary of compensable credit for a period. Init stores the menu,
' application, call parameters and company. Before the form loads, the caller must set nAnno,
' nMese, nNum, dImporto and strDitta and call InitEntity, because Load reads oCleGest and those
' fields. On Load, the entity fills the credit figures by reference, and the form formats them
' into labels, including the total and the residual left after the amount being used now. Errors
' during control setup and loading go to GestError instead of being raised.
Partial Public Class FRMF4CRCO

    Public Overloads Function Init(ByRef Menu As CLE__MENU, _
                                   ByRef Param As CLE__CLDP, _
                                   Optional ByVal Ditta As String = "", _
                                   Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        ' An empty Ditta falls back to the application's current company. MinimumSize is set after
        ' InitializeComponent, so the designer size becomes the smallest allowed size.
        MyBase.oMenu = Menu
        MyBase.oApp = MyBase.oMenu.App()
        oCallParams = Param
        If Ditta <> "" Then
            MyBase.DittaCorrente = Ditta
        Else
            MyBase.DittaCorrente = MyBase.oApp.Ditta
        End If
        MyBase.GctlTipoDoc = ""
        'Init del designer
        InitializeComponent()
        Me.MinimumSize = Me.Size
        Init = True
    End Function

    Public oCallParams As CLE__CLDP

    Public Overridable Sub InitControls()
        Dim myError As System.Exception
        Dim ReturnValue As String
        ' The begin and end calls bracket the script. The end call still runs when the script
        ' fails, because the exception is caught in between.
        InitControlsBeginEndInit(Me, False)
        Try
            NTSScriptExec("InitControls", Me, Nothing)
        Catch myError
            'Copio in ErrorLogFile e visualizzo a info l'errore
            ReturnValue = GestError(myError, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        InitControlsBeginEndInit(Me, True)
    End Sub
    '
    Public Overridable Sub InitEntity(ByVal cleGest As CLEF4GEST)
        oCleGest = cleGest
        'Lo faccio qui, perchè così prima di richiamare un evento faccio sempre un
        'Controllo sulla entità
        AddHandler oCleGest.RemoteEvent, AddressOf GestisciEventiEntity
    End Sub
    Public nAnno As Integer = 0
    Public nMese As Integer = 0
    Public nNum As Integer = 0
    Public dImporto As Decimal = 0
    Public strDitta As String = ""
    Public oCleGest As CLEF4GEST
    Public Overridable Sub FRMF4CRCO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ncrediva As Decimal = 0
        Dim ncrednew As Decimal = 0
        Dim nusf24 As Decimal = 0
        Dim nusiva As Decimal = 0
        Dim ncredstr As Decimal = 0

        Try
            InitControls()
            GctlSetRoules()
            ' The previous year is appended to the label's existing text.
            lbDesCrediva.Text += (nAnno - 1).ToString
            ' The last five arguments are outputs filled by the entity for the given year, month
            ' and number.
            oCleGest.RitornaCreditoCompensabile(nAnno, nMese, nNum, ncrediva, ncrednew, nusiva, nusf24, ncredstr)
            ' The entity returns -0.01 when no previous-year record is found. The value is reset
            ' to zero after the message so the totals below stay correct.
            If ncrediva = -0.01 Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128957503189640610, "ATTENZIONE: Nelle liquidazioni periodiche non è stato trovato nessun record per l'attività n. 0 (o -1), anno |" & _
                                (nAnno - 1).ToString & "|, ANNUALE o mese di DICEMBRE, per cui non è stato possible determinare l'eventuale credito compensabile."))
                ncrediva = 0
            End If
            lbCrediva.Text = Format(ncrediva, "#,##0.00")
            lbCrednew.Text = Format(ncrednew, "#,##0.00")
            lbTotcred.Text = Format(ncrediva + ncrednew, "#,##0.00")
            lbUsiva.Text = Format(nusiva, "#,##0.00")
            lbUsf24.Text = Format(nusf24, "#,##0.00")
            lbUsnow.Text = Format(dImporto, "#,##0.00")
            ' For example, credits of 1000 and 200 with uses of 300, 100 and 250 now leave 1200 -
            ' 650 = 550.
            lbResiduo.Text = Format((ncrediva + ncrednew) - (nusiva + nusf24 + dImporto), "#,##0.00")
            lbCredestr.Text = Format(ncredstr, "#,##0.00")

            Me.Text += " ditta - " & strDitta
        Catch myError As System.Exception
            Dim ReturnValue As String
            'Copio in ErrorLogFile e visualizzo a info l'errore
            ReturnValue = GestError(myError, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
