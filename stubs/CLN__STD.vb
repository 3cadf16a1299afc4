' Stand-in (outside code): the framework's shared functions (tolerant conversions, rounding,
' error handling, SQL quoting, entity creation, opening files).
Imports System.Globalization

Public Module CLN__STD

    Public Function NTSCStr(ByVal o As Object) As String
        If o Is Nothing OrElse IsDBNull(o) Then Return ""
        Return o.ToString
    End Function

    ''' <summary>Decimal from a value or from a text in the current culture; anything else is 0.</summary>
    Public Function NTSCDec(ByVal o As Object) As Decimal
        Dim d As Decimal
        If o Is Nothing OrElse IsDBNull(o) Then Return 0
        If TypeOf o Is Boolean Then Return If(CBool(o), -1D, 0D)
        If TypeOf o Is IConvertible AndAlso Not TypeOf o Is String Then
            Try
                Return Convert.ToDecimal(o, CultureInfo.CurrentCulture)
            Catch
                Return 0
            End Try
        End If
        If Decimal.TryParse(o.ToString.Trim, NumberStyles.Number, CultureInfo.CurrentCulture, d) Then Return d
        Return 0
    End Function

    Public Function NTSCInt(ByVal o As Object) As Integer
        Dim d As Decimal = NTSCDec(o)
        If d > Integer.MaxValue Or d < Integer.MinValue Then Return 0
        Return CInt(Math.Truncate(d))
    End Function

    ''' <summary>Date from "dd/mm/yyyy" (or a Date); anything else is Date.MinValue.</summary>
    Public Function NTSCDate(ByVal o As Object) As Date
        Dim dt As Date
        If o Is Nothing OrElse IsDBNull(o) Then Return Date.MinValue
        If TypeOf o Is Date Then Return CDate(o)
        If Date.TryParse(o.ToString.Trim, CultureInfo.CurrentCulture, DateTimeStyles.None, dt) Then Return dt
        Return Date.MinValue
    End Function

    Public Function ArrDbl(ByVal dValue As Decimal, ByVal nDec As Integer) As Decimal
        Return Math.Round(dValue, nDec, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>A quoted SQL literal, with the quotes inside doubled.</summary>
    Public Function CStrSQL(ByVal s As Object) As String
        Return "'" & NTSCStr(s).Replace("'", "''") & "'"
    End Function

    ''' <summary>Writes the error to the log file and shows it; returns its text.</summary>
    Public Function GestError(ByVal ex As Exception, ByVal oForm As Object, Optional ByVal strX As String = "", Optional ByVal bInfoError As Boolean = True, Optional ByVal strLogFile As String = "", Optional ByVal bShow As Boolean = True) As String
        Dim strMsg As String = ex.Message
        If bInfoError Then strMsg &= vbCrLf & vbCrLf & ex.ToString
        If strLogFile <> "" Then
            Try
                IO.File.AppendAllText(strLogFile, Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & If(oForm Is Nothing, "", oForm.GetType.Name) & " " & ex.ToString & vbCrLf)
            Catch
            End Try
        End If
        If bShow Then
            Dim frm As FRM__CHIL = TryCast(oForm, FRM__CHIL)
            If frm IsNot Nothing AndAlso frm.oApp IsNot Nothing Then
                frm.oApp.MsgBoxErr(strMsg)
            Else
                MessageBox.Show(strMsg, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
        Return strMsg
    End Function

    ''' <summary>The program runs on this machine, never as a remote client.</summary>
    Public Function IsBis() As Boolean
        Return False
    End Function

    ''' <summary>Opens the file with the desktop's opener.</summary>
    Public Sub NTSProcessStart(ByVal strFile As String, ByVal strArgs As String)
        Try
            Dim psi As New ProcessStartInfo(If(Environment.OSVersion.Platform = PlatformID.Unix, "xdg-open", strFile))
            psi.UseShellExecute = Environment.OSVersion.Platform <> PlatformID.Unix
            If Not psi.UseShellExecute Then psi.Arguments = """" & strFile & """" & If(strArgs <> "", " " & strArgs, "")
            Process.Start(psi)
        Catch ex As Exception
            GestError(ex, Nothing, "", False, "", True)
        End Try
    End Sub

    ''' <summary>Only a remote client shows files this way; here it opens the file.</summary>
    Public Sub IS_ShowFileOnSbc(ByVal strFile As String, Optional ByVal bFlag As Boolean = False)
        NTSProcessStart(strFile, "")
    End Sub

    ''' <summary>
    ''' Creates the business entity: "BEF4GEST" gives the class CLEF4GEST of namespace SytaVan,
    ''' looked up in the loaded assemblies.
    ''' </summary>
    Public Function NTSIstanziaDll(ByVal strServerDir As String, ByVal strNetDir As String, ByVal strBn As String, ByVal strBe As String, ByRef oOut As Object, ByRef strErr As String, Optional ByVal o7 As Object = Nothing, Optional ByVal s8 As String = "", Optional ByVal s9 As String = "") As Boolean
        Dim strClasse As String = "SytaVan.CLE" & strBe.Substring(2)
        Try
            Dim t As Type = TrovaTipo(strClasse)
            If t IsNot Nothing Then
                oOut = Activator.CreateInstance(t)
                Return True
            End If
            strErr = "Classe " & strClasse & " non trovata."
            Return False
        Catch ex As Exception
            strErr = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>The type of that full name in the loaded assemblies, or Nothing.</summary>
    Friend Function TrovaTipo(ByVal strNome As String) As Type
        For Each asm As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
            Dim t As Type = asm.GetType(strNome, False, True)
            If t IsNot Nothing Then Return t
        Next
        Return Nothing
    End Function

    Public Sub AddDirSep(ByRef strPath As String)
        If Not strPath.EndsWith("\") And Not strPath.EndsWith("/") Then strPath &= "\"
    End Sub

End Module
