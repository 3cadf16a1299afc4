' Validation handlers for debit/credit amount boxes in the ICI and INAIL panels, plus an entry
' point that opens a record from a call parameter. Each amount handler reads its row digit from
' its own control name and finds the paired box of that row by name in the same panel. When the
' edited amount is non-zero, the handler blanks the partner to "0" and then recomputes totals
' through CalcolaTotali. The shared flags bAzzeraEcred and bAzzeraEdeb gate that zeroing: while
' one side is being handled, its flag is False, so the opposite handler skips clearing it. Any
' exception is passed to GestError.
Option Strict Off
Option Explicit On

Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

    Public Overridable Sub edLcred_Validated(sender As Object, e As EventArgs)
        Dim i As Integer = 0
        Try
            ' Disabled boxes are left alone: no partner zeroing and no totals recalculation.
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            ' The row is the last character of the name, e.g. "edLcred3" gives 3, so the partner
            ' looked up is "edLdeb3".
            i = NTSCInt(strNome.Substring(strNome.Length - 1))
            ' Only a non-zero amount clears the partner; entering 0 leaves the partner as is, but
            ' totals are still recomputed below.
            If NTSCDec(pnICI.Controls("edLcred" + i.ToString).Text) <> 0 Then
                ' Cleared while the debit box is rewritten and restored afterwards; while False,
                ' the debit handler will not zero this credit box.
                bAzzeraEcred = False
                If bAzzeraEdeb Then pnICI.Controls("edLdeb" + i.ToString).Text = "0"
                bAzzeraEcred = True
            End If
            CalcolaTotali()
        Catch ex As Exception
            Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edNtrib_Validated(sender As Object, e As EventArgs)
        Try
            ' The check is delegated to ValidaCampo with "N"; edPtrib passes "P" the same way.
            ValidaCampo(sender, "N")
        Catch ex As Exception
            Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edNdeb_Validated(sender As Object, e As EventArgs)
        Dim i As Integer = 0
        Try
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            i = NTSCInt(strNome.Substring(strNome.Length - 1))
            ' Same rule as edLcred, mirrored: a non-zero debit zeroes the credit box of the same
            ' row in pnInail.
            If NTSCDec(pnInail.Controls("edNdeb" + i.ToString).Text) <> 0 Then
                bAzzeraEdeb = False
                If bAzzeraEcred Then pnInail.Controls("edNcred" + i.ToString).Text = "0"
                bAzzeraEdeb = True
            End If
            CalcolaTotali()
        Catch ex As Exception
            Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edNcred_Validated(sender As Object, e As EventArgs)
        Dim i As Integer = 0
        Try
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            i = NTSCInt(strNome.Substring(strNome.Length - 1))
            If NTSCDec(pnInail.Controls("edNcred" + i.ToString).Text) <> 0 Then
                bAzzeraEcred = False
                ' Skipped while bAzzeraEdeb is False, i.e. while the debit handler is the one
                ' doing the zeroing.
                If bAzzeraEdeb Then pnInail.Controls("edNdeb" + i.ToString).Text = "0"
                bAzzeraEcred = True
            End If
            CalcolaTotali()
        Catch ex As Exception
            Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edPtrib_Validated(sender As Object, e As EventArgs)
        Try
            ValidaCampo(sender, "P")
        Catch ex As Exception
            Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edPdeb_Validated(sender As Object, e As EventArgs)
        Dim i As Integer = 0
        Try
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            i = NTSCInt(strNome.Substring(strNome.Length - 1))
            If NTSCDec(pnInail.Controls("edPdeb" + i.ToString).Text) <> 0 Then
                bAzzeraEdeb = False
                If bAzzeraEcred Then pnInail.Controls("edPcred" + i.ToString).Text = "0"
                bAzzeraEdeb = True
            End If
            CalcolaTotali()
        Catch ex As Exception
            Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edPcred_Validated(sender As Object, e As EventArgs)
        Dim i As Integer = 0
        Try
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            i = NTSCInt(strNome.Substring(strNome.Length - 1))
            If NTSCDec(pnInail.Controls("edPcred" + i.ToString).Text) <> 0 Then
                bAzzeraEcred = False
                If bAzzeraEdeb Then pnInail.Controls("edPdeb" + i.ToString).Text = "0"
                bAzzeraEcred = True
            End If
            CalcolaTotali()
        Catch ex As Exception
            Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub ApriDaGest()
        Try
            ' Fields are cleared and the form put in Editing before the key labels are filled, and
            ' FileApri runs only after all three are set.
            AzzeraCampi()
            SetStato(OBJ__APP.ENM__STATO.Editing)
            ' strParam carries the key packed by position: chars 0-3 year, 4-5 month, 6-9
            ' progressive; integer conversion drops leading zeros, e.g. "0012" shows as 12. A
            ' string shorter than 10 characters makes Substring throw, which lands in GestError.
            lbAnno.Text = NTSCInt(oCallParams.strParam.Substring(0, 4)).ToString
            lbMese.Text = NTSCInt(oCallParams.strParam.Substring(4, 2)).ToString
            lbProgr.Text = NTSCInt(oCallParams.strParam.Substring(6, 4)).ToString
            FileApri()
        Catch ex As Exception
            Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class
