' Stand-in (outside code): the framework's data access base. It hands every call on to Npgsql
' (PostgreSQL); the values always travel as parameters @p0, @p1, ...
Imports Npgsql

Public Class CLD__BASE
    Implements IDisposable
    Private Shared strConn As String
    Private oConn As NpgsqlConnection
    Private oTrans As NpgsqlTransaction

    ''' <summary>The connection string: the setting "SytaVan" of the program's configuration.</summary>
    Public Shared Property StringaConnessione As String
        Get
            If strConn Is Nothing Then
                Dim cs = Configuration.ConfigurationManager.ConnectionStrings("SytaVan")
                strConn = If(cs Is Nothing, "Host=localhost;Database=sytavan;Username=postgres", cs.ConnectionString)
            End If
            Return strConn
        End Get
        Set(value As String)
            strConn = value
        End Set
    End Property

    Protected Function Connessione() As NpgsqlConnection
        If oConn Is Nothing Then oConn = New NpgsqlConnection(StringaConnessione)
        If oConn.State <> ConnectionState.Open Then oConn.Open()
        Return oConn
    End Function

    Private Function Comando(ByVal strSql As String, ByVal aPar() As Object) As NpgsqlCommand
        Dim cmd As New NpgsqlCommand(strSql, Connessione(), oTrans)
        For i As Integer = 0 To aPar.Length - 1
            cmd.Parameters.AddWithValue("p" & i.ToString, If(aPar(i), DBNull.Value))
        Next
        Return cmd
    End Function

    Public Function LeggiTabella(ByVal strSql As String, ParamArray aPar() As Object) As DataTable
        Dim dt As New DataTable
        Using cmd = Comando(strSql, aPar)
            Using da As New NpgsqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    Public Function Esegui(ByVal strSql As String, ParamArray aPar() As Object) As Integer
        Using cmd = Comando(strSql, aPar)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Valore(ByVal strSql As String, ParamArray aPar() As Object) As Object
        Using cmd = Comando(strSql, aPar)
            Dim o As Object = cmd.ExecuteScalar()
            Return If(IsDBNull(o), Nothing, o)
        End Using
    End Function

    Public Sub IniziaTransazione()
        oTrans = Connessione().BeginTransaction()
    End Sub

    Public Sub ConfermaTransazione()
        oTrans.Commit()
        oTrans = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If oConn IsNot Nothing Then oConn.Dispose()
        oConn = Nothing
    End Sub

    Public Sub AnnullaTransazione()
        If oTrans IsNot Nothing Then
            Try
                oTrans.Rollback()
            Catch
            End Try
        End If
        oTrans = Nothing
    End Sub
End Class
