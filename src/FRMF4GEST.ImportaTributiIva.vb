' Imports a monthly or quarterly VAT settlement amount into the erario section of the form, which
' holds six rows of controls named by the suffixes 0 to 5. ImportaTributiIva works out a tribute
' code and reads the settlement through oCleGest.LeggiTablipe. It then does one of three things:
' it updates an existing row with the same code and year; it refuses when the amount is not
' positive, the settlement is linked to another delegation or all rows are full; or it fills the
' first empty row and stores that row's filter in strEwhere.
Imports System.Data.OleDb
Imports SytaVan.CLN__STD


Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

#Region " Funzioni"

    ''' <summary>
    ''' Returns True only when a new row is written. Updating an existing row, any refusal and any
    ''' exception all return False.
    ''' </summary>
    Public Overridable Function ImportaTributiIva(ByVal nAnno As Integer, ByVal nMese As Integer, _
    ByVal strMentri As String) As Boolean
        Dim i As Integer = 0, nriga As Integer = 0
        Dim nDelAnno As Integer = 0, nDelMese As Integer = 0, nDelNum As Integer = 0
        Dim strTrovato As String = "", strEprogrTrovato As String = "", strErrore As String
        Dim strTrib As String = ""
        Dim dtTabLiPe As New DataTable
        Try
            ' "M" gives 6000 plus the month, so April gives "6004". Otherwise only months 3, 6, 9,
            ' 12 and 13 map to a code, and any other month leaves strTrib empty.
            If strMentri = "M" Then
                strTrib = (6000 + nMese).ToString
            Else
                Select Case nMese
                    Case 3
                        strTrib = "6031"
                    Case 6
                        strTrib = "6032"
                    Case 9
                        strTrib = "6033"
                    Case 12
                        strTrib = "6099"
                    Case 13
                        strTrib = "6035"
                End Select
            End If
            ' For a saved delegation, strEprogrTrovato goes to RitornaProgressivo along with the
            ' form's year, month and progressive. It is later compared with the settlement's
            ' tb_f24progr.
            If Not oCleGest.bNew Then
                oCleGest.RitornaProgressivo(NTSCInt(lbAnno.Text), NTSCInt(lbMese.Text), _
                NTSCInt(lbProgr.Text), strTrib, strEprogrTrovato)
            End If

            ' The loop does not stop at a match, so if several rows share the same code and year,
            ' the last one wins.
            For i = 0 To 5
                If pnErario.Controls("edEtrib" & i.ToString).Text = strTrib And _
                NTSCInt(pnErario.Controls("edEanno" & i.ToString).Text) = nAnno Then
                    strTrovato = pnErario.Controls("lbEprogr" & i.ToString).Text
                    nriga = i
                End If
            Next
            oCleGest.LeggiTablipe(nAnno, nMese, strMentri, dtTabLiPe)
            If dtTabLiPe.Rows.Count = 0 Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128956846985767685, "Non è stato trovata nessuna liquidazione IVA di attività n. 0 (o -1) per l'anno |" & nAnno.ToString & "|, mese |" & _
                nMese.ToString & "| e periodicità '|" & strMentri & "|'."))
                ImportaTributiIva = False
                Exit Function
            ElseIf NTSCDec(dtTabLiPe.Rows(0).Item("IMP")) <= 0 Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128956848747785745, "Il tributo |" & strTrib & _
                "| ha un importo a credito o a zero, non inseribile in delega."))
                ImportaTributiIva = False
                Exit Function
            End If
            ' An existing row only gets its debit refreshed and its credit set to zero.
            If strTrovato <> "" Then
                pnErario.Controls("edEdeb" & nriga.ToString).Text = dtTabLiPe.Rows(0).Item("IMP").ToString
                pnErario.Controls("edEcred" & nriga.ToString).Text = "0"
                ImportaTributiIva = False
                Exit Function
            Else
                ' A nonzero tb_f24progr that differs from this delegation's progressive means the
                ' settlement already sits in another delegation. When DatiTributo succeeds, it
                ' supplies that delegation's year, month and number for the message.
                If NTSCInt(dtTabLiPe.Rows(0).Item("tb_f24progr")) <> 0 Then
                    If NTSCInt(dtTabLiPe.Rows(0).Item("tb_f24progr")) <> NTSCInt(strEprogrTrovato) Then
                        If oCleGest.DatiTributo(NTSCInt(dtTabLiPe.Rows(0).Item("tb_f24progr")), nDelAnno, nDelMese, nDelNum) = True Then
                            oApp.MsgBoxInfo(oApp.Tr(Me, 128956858492722720, "Il tributo |" & strTrib & _
                            "| è già presente in una delega diversa da quella corrente (delega anno/mese/numero): |" & _
                            nDelAnno.ToString & "|/|" & nDelMese.ToString & "|/|" & nDelNum.ToString & "|."))
                        Else
                            oApp.MsgBoxInfo(oApp.Tr(Me, 128956860047427900, "Il tributo |" & strTrib & _
                            "| è già presente in una delega diversa da quella corrente."))
                        End If
                        ImportaTributiIva = False
                        Exit Function
                    End If
                End If
                i = 0
                ' Finds the first empty code box. The i < 5 bound keeps the index within the six
                ' rows, so if row 5 is still filled there is no space.
                While pnErario.Controls("edEtrib" & i.ToString).Text <> "" And i < 5
                    i = i + 1
                End While
                If pnErario.Controls("edEtrib" & i.ToString).Text <> "" Then
                    oApp.MsgBoxInfo(oApp.Tr(Me, 128956862118909825, "Non è stato possibile inserire il tributo |" & strTrib & _
                    "| in quanto nella sezione erario non c'è più spazio. Creare una nuova delega."))
                    ImportaTributiIva = False
                    Exit Function
                Else
                    'Inserisco la riga
                    pnErario.Controls("edEtrib" & i.ToString).Text = strTrib
                    pnErario.Controls("edErate" & i.ToString).Text = ""
                    pnErario.Controls("edEanno" & i.ToString).Text = nAnno.ToString
                    pnErario.Controls("edEdeb" & i.ToString).Text = dtTabLiPe.Rows(0).Item("IMP").ToString
                    pnErario.Controls("edEcred" & i.ToString).Text = "0"
                    ' The filter identifies the source settlement by company, activity,
                    ' periodicity, year and month. Text values pass through CStrSQL, while numbers
                    ' are joined in directly.
                    strEwhere(i) = "codditt = " & CStrSQL(DittaCorrente) & " AND tb_lipecodatti = " & dtTabLiPe.Rows(0).Item("tb_lipecodatti").ToString & _
                    " AND tb_lpmentri = " & CStrSQL(strMentri) & " AND tb_lipeanno = " & nAnno & _
                    " AND tb_lipemese = " & nMese
                End If
            End If
            ImportaTributiIva = True
            Exit Function
        Catch ex As Exception
            ' GestError reports the exception, and the function ends with its default False.
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' The table is cleared and disposed on every exit, including the early Exit Function
            ' paths.
            dtTabLiPe.Clear()
            dtTabLiPe.Dispose()
        End Try
    End Function

#End Region

End Class
