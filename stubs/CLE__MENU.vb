' Stand-in (outside code): the host menu object. Settings are kept in a plain text file (one
' "program|section|key=value" line each); coded rows are read from the database.

Public Class CLE__MENU
    Private ReadOnly oApplicazione As CLE__APP
    Private ReadOnly dicSettaggi As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public Property FileSettaggi As String
    Public Property oCleComm As Object

    ''' <summary>The key column of each table that ValCodiceDb reads.</summary>
    Private Shared ReadOnly dicChiavi As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"TABBANC", "tb_codbanc"}}

    Public Sub New(ByVal App As CLE__APP, ByVal strFileSettaggi As String)
        oApplicazione = App
        FileSettaggi = strFileSettaggi
        If IO.File.Exists(strFileSettaggi) Then
            For Each strRiga As String In IO.File.ReadAllLines(strFileSettaggi)
                Dim n As Integer = strRiga.IndexOf("="c)
                If n > 0 Then dicSettaggi(strRiga.Substring(0, n)) = strRiga.Substring(n + 1)
            Next
        End If
    End Sub

    Public ReadOnly Property App As CLE__APP
        Get
            Return oApplicazione
        End Get
    End Property

    Public Function GetSettingBus(ByVal strProg As String, ByVal strSection As String, ByVal s3 As String, ByVal strKey As String, ByVal strDefault As String, ByVal s6 As String, ByVal s7 As String) As String
        Dim strVal As String = Nothing
        If dicSettaggi.TryGetValue(strProg & "|" & strSection & "|" & strKey, strVal) Then Return strVal
        Return strDefault
    End Function

    Public Sub SaveSettingBus(ByVal strProg As String, ByVal strSection As String, ByVal s3 As String, ByVal strKey As String, ByVal strValue As String, ByVal s6 As String, ByVal s7 As String, ByVal s8 As String, ByVal s9 As String)
        dicSettaggi(strProg & "|" & strSection & "|" & strKey) = If(strValue, "").Replace(vbCr, " ").Replace(vbLf, " ")
        Dim strDir As String = IO.Path.GetDirectoryName(FileSettaggi)
        If strDir <> "" Then IO.Directory.CreateDirectory(strDir)
        IO.File.WriteAllLines(FileSettaggi, dicSettaggi.Select(Function(kv) kv.Key & "=" & kv.Value))
    End Sub

    ''' <summary>Decimals of the currency: the company's currency (0) has 2.</summary>
    Public Function TrovaNdec(ByVal nValuta As Integer) As Integer
        Return 2
    End Function

    ''' <summary>Every entity runs in this process.</summary>
    Public Function Remoting(ByVal strDll As String, ByRef strServer As String, ByRef strPort As String) As Boolean
        strServer = ""
        strPort = ""
        Return False
    End Function

    ''' <summary>
    ''' Reads the row of strTable with code strCode of the company into dt (no row when the code
    ''' does not exist). False only when the table is unknown or the reading fails.
    ''' </summary>
    Public Function ValCodiceDb(ByVal strCode As String, ByVal strDitta As String, ByVal strTable As String, ByVal strFlag As String, Optional ByVal o5 As Object = Nothing, Optional ByRef dt As DataTable = Nothing) As Boolean
        Dim strChiave As String = Nothing
        If Not dicChiavi.TryGetValue(strTable, strChiave) Then Return False
        Try
            Dim dtLetta As DataTable
            Using oDb As New CLD__BASE
                dtLetta = oDb.LeggiTabella("SELECT * FROM " & strTable.ToLower & " WHERE codditt = @p0 AND " & strChiave & " = @p1", strDitta, NTSCInt(strCode))
            End Using
            If dt Is Nothing Then dt = New DataTable
            dt.Clear()
            dt.Merge(dtLetta)
            Return True
        Catch ex As Exception
            GestError(ex, Nothing, "", App.InfoError, App.ErrorLogFile, True)
            Return False
        End Try
    End Function
End Class
