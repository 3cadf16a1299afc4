' Stand-in (outside code): the host program's application object (company, folders, formats,
' messages, translation, codice fiscale / partita IVA check) and its licence information.

''' <summary>
''' Licence of the company's modules. The stand-in grants no module: ModuliAzienda is always 0.
''' </summary>
Public Class CLE__ACTKEY
    Public ReadOnly Property ModuliAzienda As Integer
        Get
            Return 0
        End Get
    End Property
End Class

Public Class CLE__APP
    Public Property Ditta As String = ""
    Public Property ServerDir As String = ""
    Public Property NetDir As String = ""
    Public Property InfoError As Boolean = False
    Public Property ErrorLogFile As String = ""
    Public Property ChildImageDir As String = ""
    Public Property FormatImporti As String = "#,##0.00"
    Public Property AscDir As String = ""
    Public ReadOnly Property ActKey As New CLE__ACTKEY

    Public Sub New()
        Dim strBase As String = AppDomain.CurrentDomain.BaseDirectory
        ServerDir = strBase
        NetDir = strBase
        ChildImageDir = IO.Path.Combine(strBase, "Images")
        AscDir = IO.Path.GetTempPath()
        ErrorLogFile = IO.Path.Combine(IO.Path.GetTempPath(), "SytaVan_errori.log")
    End Sub

    ''' <summary>
    ''' The texts are not translated: the Italian text is returned without the "|" that mark its
    ''' variable parts for the translation.
    ''' </summary>
    Public Overridable Function Tr(ByVal oForm As Object, ByVal lId As Long, ByVal strText As String) As String
        Return strText.Replace("|", "")
    End Function

    Public Overridable Sub MsgBoxErr(ByVal strMsg As String)
        MessageBox.Show(strMsg, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Public Overridable Sub MsgBoxInfo(ByVal strMsg As String)
        MessageBox.Show(strMsg, "Informazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Overridable Function MsgBoxInfoYesNo_DefNo(ByVal strMsg As String) As DialogResult
        Return MessageBox.Show(strMsg, "Domanda", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
    End Function

    Public Overridable Function MsgBoxInfoYesNo_DefYes(ByVal strMsg As String) As DialogResult
        Return MessageBox.Show(strMsg, "Domanda", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    End Function

    ''' <summary>Asks for a text; bPassword hides what is typed. Cancel gives "".</summary>
    Public Overridable Function InputBoxNew(ByVal strPrompt As String, ByVal strDefault As String, ByVal bPassword As Boolean) As String
        Using frm As New Form With {.Text = "", .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(360, 110), .MinimizeBox = False, .MaximizeBox = False}
            Dim lb As New Label With {.Text = strPrompt, .Location = New Point(10, 10), .Size = New Size(340, 30)}
            Dim ed As New TextBox With {.Text = strDefault, .Location = New Point(10, 45), .Size = New Size(340, 20), .UseSystemPasswordChar = bPassword}
            Dim cmdOk As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(190, 75)}
            Dim cmdAnn As New Button With {.Text = "Annulla", .DialogResult = DialogResult.Cancel, .Location = New Point(275, 75)}
            frm.Controls.AddRange(New Control() {lb, ed, cmdOk, cmdAnn})
            frm.AcceptButton = cmdOk
            frm.CancelButton = cmdAnn
            If frm.ShowDialog() = DialogResult.OK Then Return ed.Text
            Return ""
        End Using
    End Function

    ''' <summary>
    ''' Checks an Italian tax code: nTipo 1 codice fiscale of a person (16 characters), 2 partita
    ''' IVA (11 digits), 3 either of the two. The check character / digit is computed.
    ''' </summary>
    Public Overridable Function CheckCfpi(ByVal nTipo As Integer, ByVal strCode As String) As Boolean
        Dim strC As String = NTSCStr(strCode).Trim.ToUpper
        Select Case nTipo
            Case 1
                Return CodiceFiscaleOk(strC)
            Case 2
                Return PartitaIvaOk(strC)
            Case Else
                Return CodiceFiscaleOk(strC) Or PartitaIvaOk(strC)
        End Select
    End Function

    Private Shared Function PartitaIvaOk(ByVal strC As String) As Boolean
        If strC.Length <> 11 OrElse Not strC.All(Function(c) Char.IsDigit(c)) Then Return False
        Dim nSomma As Integer = 0
        For i As Integer = 0 To 9
            Dim n As Integer = AscW(strC(i)) - 48
            If i Mod 2 = 1 Then
                n *= 2
                If n > 9 Then n -= 9
            End If
            nSomma += n
        Next
        Return (10 - nSomma Mod 10) Mod 10 = AscW(strC(10)) - 48
    End Function

    Private Shared Function CodiceFiscaleOk(ByVal strC As String) As Boolean
        ' Value of each character in odd positions (1st, 3rd, ...), for digits and letters.
        Dim aDispari() As Integer = {1, 0, 5, 7, 9, 13, 15, 17, 19, 21, 2, 4, 18, 20, 11, 3, 6, 8, 12, 14, 16, 10, 22, 25, 24, 23}
        If strC.Length <> 16 OrElse Not strC.All(Function(c) Char.IsLetterOrDigit(c) And AscW(c) < 128) Then Return False
        Dim nSomma As Integer = 0
        For i As Integer = 0 To 14
            Dim c As Char = strC(i)
            Dim n As Integer = If(Char.IsDigit(c), AscW(c) - 48, AscW(c) - 65)
            If i Mod 2 = 0 Then
                nSomma += aDispari(n)
            Else
                nSomma += n
            End If
        Next
        Return ChrW(65 + nSomma Mod 26) = strC(15)
    End Function
End Class
