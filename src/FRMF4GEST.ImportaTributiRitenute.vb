' Fills the erario section of the delega form with tax codes taken from withholding payments of
' one year and month. ImportaTributiRitenute loads the payment rows through oCleGest.DatiPagcomp
' and stops if any of those codes already sits in the six edEtrib editors. It then walks the rows,
' grouping them, and writes each group into the first free row of the
' edEtrib/edErate/edEanno/edEdeb/edEcred/edEnote editors. For each filled row it also stores in
' strEwhere the SQL filter for the payment rows behind it, then shows a summary of the imported
' progressives and amounts.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

#Region "   METODI"
    ''' <summary>
    ''' Returns True only when every group was written. It returns False when there are no rows, a
    ''' code is duplicated, there is no room, or an error occurs; the Catch falls through to the
    ''' default False. Slots filled before a "no room" exit keep their values.
    ''' </summary>
    Public Overridable Function ImportaTributiRitenute(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal bAccorpa As Boolean) As Boolean
        Dim dtPag As DataTable
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim nProgr As Integer = 0
        Dim nRata As Integer = 0
        Dim nImporto As Decimal = 0
        Dim strWhere As String = ""
        Dim strTributo As String = ""
        Dim strMsg As String = ""
        dtPag = New DataTable
        Try
            If strIdDeleted <> "" Then
                ' The last two characters of strIdDeleted are dropped before the text is passed to
                ' DatiPagcomp as strWhere.
                strWhere = Microsoft.VisualBasic.Left(strIdDeleted, strIdDeleted.Length - 2)
            End If


            ' DatiPagcomp fills dtPag; a False result means nothing is imported and the editors
            ' are left untouched.
            If Not (oCleGest.DatiPagcomp(nAnno, nMese, strWhere, dtPag)) Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128956883917730405, "Non è stato trovato nessun pagamento di ritenute nell'anno |" & nAnno.ToString & "|, mese |" & nMese.ToString & "|."))
                Return False
            End If

            For i = 0 To dtPag.Rows.Count - 1
                ' All six editors (0 to 5) are checked, so a code already present anywhere in the
                ' section blocks the whole import.
                For j = 0 To 5
                    If pnErario.Controls("edEtrib" & j.ToString).Text = dtPag.Rows(i).Item("rtp_7cdtri").ToString Then
                        oApp.MsgBoxInfo(oApp.Tr(Me, 128956883943824155, "Impossibile importare tributi. In delega sono già presenti tributi relativi a pagamenti di ritenute con lo stesso codice tributo."))
                        Return False
                    End If
                Next
            Next

            i = 0
            j = 0

            strMsg = "La procedura di importazione tributi da pagamenti ritenute ha cercato tutti quelli con codice tributo esposto nel pagamento e non ancora inseriti in altre delege e con mese ed anno di pagamento compenso uguale a quello chiesto a video (|" & nMese & "|/|" & nAnno & "|)." & vbCrLf & "I tributi rilevati sono stati i seguenti (num. progressivo - importo): |" & vbCrLf
            ' Row 0 is read without a count check; an empty table here raises an error that the
            ' Catch handles, and the function returns False.
            strTributo = dtPag.Rows(0).Item("rtp_7cdtri").ToString
            nImporto = 0
            strWhere = ""

            For i = 0 To dtPag.Rows.Count - 1
                strMsg = strMsg & Format(dtPag.Rows(i).Item("rtp_progr"), "#,##0") & "| - |" & Format(dtPag.Rows(i).Item("rtp_impritenut"), "#,##0.00") & "|" & vbCrLf

                ' A group is written when the code changes, or at every row after the first when
                ' bAccorpa is False. Example with bAccorpa True and rows 1040/100, 1040/50,
                ' 1001/30: at i=2 the code changes and 1040 is written with 150. The 1001 group is
                ' left for the code after the loop. Only consecutive rows with the same code are
                ' merged.
                If strTributo <> dtPag.Rows(i).Item("rtp_7cdtri").ToString Or (bAccorpa = False And i > 0) Then
                    ' Stops at the first empty slot among 0 to 4; if all five are filled, j ends
                    ' at 5, so slot 5 is the one tested below.
                    For j = 0 To 5 - 1
                        If pnErario.Controls("edEtrib" & j.ToString).Text <> "" And j < 5 Then
                        Else
                            Exit For
                        End If
                    Next

                    If pnErario.Controls("edEtrib" & j.ToString).Text <> "" Then
                        oApp.MsgBoxInfo(oApp.Tr(Me, 128956891613355405, "Non è stato possibile inserire il tributo |" & strTributo & "| in quanto nella sezione erario non c'è più spazio. Creare una nuova delega."))
                        Return False
                    End If

                    pnErario.Controls("edEtrib" & j.ToString).Text = strTributo
                    pnErario.Controls("edErate" & j.ToString).Text = ""

                    ' For the codes listed, the rate field gets the month padded to four digits,
                    ' e.g. month 3 gives "0003"; other codes keep it empty.
                    Select Case NTSCInt(strTributo)
                        Case 1040, 1045, 1046, 1047, 1048, 1050, 1051, 1052, 1058, 1102, 1103, 1124, 1239, 1242, 1243, 1245, 1250, 1301, 1302, 1312, 1328, 1601, 1602, 1612, 1613, 1672, 1680, 1685, 1686, 1687, 1688, 1689, 1690, 1691, 1692, 1693, 1694, 1705, 1706, 1707, 1712, 1713, 1901, 1902, 1912, 1913, 1914, 1916, 1920, 1921, 1928, 1964, 1992, 3802, 3803, 3815, 3816, 3840, 3841, 3860, 4201, 4330, 4331, 4630, 4631, 4730, 4731, 4930, 4931, 4932, 4933, 5004, 5005, 5006, 5007, 5008, 5009, 5019, 5024, 8906, 8913, 1038
                            pnErario.Controls("edErate" & j.ToString).Text = Microsoft.VisualBasic.Right("0000" & nMese.ToString, 4)
                    End Select
                    pnErario.Controls("edEanno" & j.ToString).Text = nAnno.ToString

                    ' The amount is rounded to the decimals returned by oMenu.TrovaNdec(0) before
                    ' formatting.
                    pnErario.Controls("edEdeb" & j.ToString).Text = Format(ArrDbl(nImporto, oMenu.TrovaNdec(0)), "#,##0.00")
                    pnErario.Controls("edEcred" & j.ToString).Text = "0"
                    If bAccorpa Then
                        pnErario.Controls("edEnote" & j.ToString).Text = "Accorpato" & " - anno: " & nAnno.ToString & ", mese: " & nMese.ToString
                    Else
                        ' nProgr and nRata still hold the values of the previous row, the last one
                        ' in the group being written.
                        pnErario.Controls("edEnote" & j.ToString).Text = "Progr. " & nProgr.ToString() & ", rata " & nRata.ToString()
                    End If
                    ' Removes the trailing " OR " left by the last clause appended below.
                    strWhere = Microsoft.VisualBasic.Left(strWhere, strWhere.Length - 4)

                    ' strEwhere(j) holds the filter for the payment rows summed into slot j,
                    ' limited to the current company.
                    strEwhere(j) = "codditt = " & CStrSQL(DittaCorrente) & " AND (" & strWhere & ")"
                    nImporto = 0
                    strWhere = ""
                End If

                strTributo = dtPag.Rows(i).Item("rtp_7cdtri").ToString
                ' Accumulates the current row into the open group; the group is written when the
                ' next flush condition is met or after the loop.
                nImporto += NTSCDec(dtPag.Rows(i).Item("rtp_impritenut"))
                nProgr = NTSCInt(dtPag.Rows(i).Item("rtp_progr"))
                nRata = NTSCInt(dtPag.Rows(i).Item("rtp_numrata"))
                strWhere = strWhere & "(rtp_progr = " & NTSCInt(dtPag.Rows(i).Item("rtp_progr").ToString) & " AND rtp_numrata = " & NTSCInt(dtPag.Rows(i).Item("rtp_numrata").ToString) & ") OR "
            Next

            'Qualche dato da inserire non è ancora stato inserito nel ciclo precedente, perchè ho trovato nuovo tributo
            'Non mi resta che aggiungerlo
            For j = 0 To 5 - 1
                ' Same free-slot search as in the loop, for the last group, which the loop never
                ' writes.
                If pnErario.Controls("edEtrib" & j.ToString).Text <> "" And j < 5 Then
                Else
                    Exit For
                End If
            Next

            If pnErario.Controls("edEtrib" & j.ToString).Text <> "" Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128956901898511655, "Non è stato possibile inserire il tributo |" & strTributo & "| di importo |" & Format(ArrDbl(nImporto, oMenu.TrovaNdec(0)), "#,##0.00") & "| in quanto nella sezione erario non c'è più spazio. Creare una nuova delega."))
                Return False
            End If

            pnErario.Controls("edEtrib" & j.ToString).Text = strTributo
            pnErario.Controls("edErate" & j.ToString).Text = ""
            Select Case NTSCInt(strTributo)
                Case 1040, 1045, 1046, 1047, 1048, 1050, 1051, 1052, 1058, 1102, 1103, 1124, 1239, 1242, 1243, 1245, 1250, 1301, 1302, 1312, 1328, 1601, 1602, 1612, 1613, 1672, 1680, 1685, 1686, 1687, 1688, 1689, 1690, 1691, 1692, 1693, 1694, 1705, 1706, 1707, 1712, 1713, 1901, 1902, 1912, 1913, 1914, 1916, 1920, 1921, 1928, 1964, 1992, 3802, 3803, 3815, 3816, 3840, 3841, 3860, 4201, 4330, 4331, 4630, 4631, 4730, 4731, 4930, 4931, 4932, 4933, 5004, 5005, 5006, 5007, 5008, 5009, 5019, 5024, 8906, 8913, 1038
                    pnErario.Controls("edErate" & j.ToString).Text = Microsoft.VisualBasic.Right("0000" & nMese, 4)
            End Select
            pnErario.Controls("edEanno" & j.ToString).Text = nAnno.ToString
            pnErario.Controls("edEdeb" & j.ToString).Text = Format(ArrDbl(nImporto, oMenu.TrovaNdec(0)), "#,##0.00")
            pnErario.Controls("edEcred" & j.ToString).Text = "0"
            If bAccorpa Then
                pnErario.Controls("edEnote" & j.ToString).Text = "Accorpato" & " - anno: " & nAnno.ToString & ", mese: " & nMese.ToString
            Else
                pnErario.Controls("edEnote" & j.ToString).Text = "Progr. " & nProgr.ToString() & ", rata " & nRata.ToString()
            End If
            ' As in the loop, strips the trailing " OR " and stores the filter for the last slot.
            strWhere = Microsoft.VisualBasic.Left(strWhere, strWhere.Length - 4)
            strEwhere(j) = "codditt = " & CStrSQL(DittaCorrente) & " AND (" & strWhere & ")"

            ' The summary lists every payment row read, whether merged or not.
            oApp.MsgBoxInfo(oApp.Tr(Me, 128956905615699155, strMsg))

            Return True
        Catch ex As Exception
            Dim strErrore As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' The table is cleared and disposed on every exit path, including the early returns.
            dtPag.Clear()
            dtPag.Dispose()
        End Try
    End Function
#End Region
End Class
