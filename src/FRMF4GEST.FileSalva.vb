' Saves the delega shown on the form. FileSalva commits the focused field and recomputes the
' totals. It then runs a chain of checks and up to two confirmations. Next it reads every row of
' the Erario, ICI and Inail panels into parallel arrays and passes them, with the header fields,
' to oCleGest.FileAggiorna. A failed check or a "No" answer returns False before anything is
' written, and a delega that is not new is deleted with FileCancella(True) just before its rows
' are read and rewritten.
Imports System.Windows
Imports System.Data.OleDb

Imports SytaVan.CLN__STD

Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

#Region "Funzioni Salvataggio File"

    ''' <summary>
    ''' Returns True only when FileAggiorna succeeds. Each early exit returns False, and so does the
    ''' exception path, because a VB Function that leaves the Catch without a Return yields the
    ''' Boolean default.
    ''' </summary>
    Public Overridable Function FileSalva() As Boolean
        Dim ndx As Integer
        Dim bRes As Boolean

        ' VB array bounds are upper indexes, so each E array has seven slots while the loop below
        ' fills 0 to 5. The I, R and L arrays have five slots (filled 0 to 3), the N arrays four
        ' (0 to 2) and the P arrays three (0 to 1). Unfilled slots keep their type default:
        ' Nothing for String, 0 for numbers.
        Dim ArrayEtrib(6) As String
        Dim ArrayErate(6) As String
        Dim ArrayEanno(6) As Integer
        Dim ArrayEdeb(6) As Decimal
        Dim ArrayEcred(6) As Decimal
        Dim ArrayEProgr(6) As Integer
        Dim ArrayEnote(6) As String

        Dim ArrayIsede(4) As String
        Dim ArrayItrib(4) As String
        Dim ArrayImatr(4) As String
        Dim ArrayIannoDA(4) As Integer
        ' Unlike ArrayIannoDA, the "to" year is held as the raw text of the field.
        Dim ArrayIannoA(4) As String
        Dim ArrayIdeb(4) As Decimal
        Dim ArrayIcred(4) As Decimal
        Dim ArrayIProgr(4) As Integer
        Dim ArrayInote(4) As String

        Dim ArrayRreg(4) As String
        Dim ArrayRtrib(4) As String
        Dim ArrayRrate(4) As String
        Dim ArrayRanno(4) As Integer
        Dim ArrayRdeb(4) As Decimal
        Dim ArrayRcred(4) As Decimal
        Dim ArrayRProgr(4) As Integer
        Dim ArrayRnote(4) As String
        Dim ArrayLente(4) As String
        Dim ArrayLrav(4) As String
        Dim ArrayLvar(4) As String
        Dim ArrayLacc(4) As String
        Dim ArrayLsaldo(4) As String
        Dim ArrayLimm(4) As Integer
        Dim ArrayLtrib(4) As String
        Dim ArrayLrate(4) As String
        Dim ArrayLanno(4) As Integer
        Dim ArrayLdeb(4) As Decimal
        Dim ArrayLcred(4) As Decimal
        Dim ArrayLProgr(4) As Integer
        Dim ArrayLnote(4) As String

        Dim ArrayNtrib(3) As String
        Dim ArrayNsede(3) As String
        Dim ArrayNnumpos(3) As String
        Dim ArrayNcc(3) As String
        Dim ArrayNnum(3) As String
        Dim ArrayNcaus(3) As String
        Dim ArrayNdeb(3) As Decimal
        Dim ArrayNcred(3) As Decimal
        Dim ArrayNProgr(3) As Integer
        Dim ArrayNnote(3) As String

        Dim ArrayPsede(2) As String
        Dim ArrayPtrib(2) As String
        Dim ArrayPpos(2) As String
        Dim ArrayPannoDA(2) As Integer
        Dim ArrayPannoA(2) As Integer
        Dim ArrayPdeb(2) As Decimal
        Dim ArrayPcred(2) As Decimal
        Dim ArrayPProgr(2) As Integer
        Dim ArrayPnote(2) As String


        Try
            ' Runs before focus moves and before totals are computed, so whatever it does to the
            ' last control happens before any field is read.
            ValidaLastControl()

            ' Moving focus with Focus() makes WinForms raise Leave/Validating on the control that
            ' had it, so a value still being typed is committed before the totals are built.
            edDatscad.Focus()

            ' Refreshes lbDestotale, which the next line reads. A total of zero passes; only a
            ' negative one, e.g. -10.50, shows the message and stops the save.
            CalcolaTotali()
            If NTSCDec(lbDestotale.Text) < 0 Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128955717859894090, "Impossibile salvare." & ControlChars.CrLf & "L'importo totale della delega è negativo!"))
                Return False
            End If

            ' The validators run in this order and the first one that fails ends the save with
            ' False; nothing has been deleted or written yet.
            If Not ValidaAbi() Then Return False
            If Not ValidaCab() Then Return False
            If Not ValidaAbibon() Then Return False
            If Not ValidaCabbon() Then Return False
            If Not ValidaDatscad() Then Return False
            If Not ValidaConto() Then Return False

            ' When a non-zero account is set, any Erario row with a tribute code and a non-empty
            ' strEwhere entry at the same index blocks the save. For example, row 2 with a code
            ' and strEwhere(2) filled gives the message.
            If NTSCInt(edConto.Text) <> 0 Then
                For ndx = 0 To 5
                    If pnErario.Controls("edEtrib" & ndx.ToString).Text <> "" And strEwhere(ndx).ToString <> "" Then
                        oApp.MsgBoxInfo(oApp.Tr(Me, 128955744545830700, "Impossibile salvare." & ControlChars.CrLf & "La delaga non è intestata alla ditta ed alcuni tributi sono stati caricati in automatico dalla liquidazione IVA o dai pagamenti di ritenute."))
                        Return False
                    End If
                Next
            End If

            ' A duplicate year/month/progressive returns False here without any message from this
            ' method.
            If oCleGest.ProgressivoGiaEsistente(NTSCInt(lbAnno.Text), NTSCInt(lbMese.Text), NTSCInt(lbProgr.Text)) Then Return False

            ' The definitive path checks earlier deleghe for the same year and month, then asks
            ' its own question before the general "Salvare la delega?" prompt, so the user
            ' confirms twice.
            If ckDefinitiva.Checked = True Then
                If oCleGest.DeleghePrecedentiDefinitive(NTSCInt(lbAnno.Text), NTSCInt(lbMese.Text)) Then Return False

                dRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128955776566519528, "E' stato impostato di marcare la delega come definitiva. Proseguo?"))
                If dRes = Windows.Forms.DialogResult.No Then Return False
            End If

            dRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128955776960810698, "Salvare la delega?"))
            If dRes = Windows.Forms.DialogResult.No Then Return False


            ' An existing delega is removed before the rows are gathered, so FileAggiorna writes
            ' the whole set again rather than updating rows in place.
            If Not oCleGest.bNew Then
                FileCancella(True)
            End If

            ' One loop over 0 to 5 fills every group, and the nested guards cut each group to its
            ' row count. Erario has 6 rows, I/R/L have 4 (ndx <= 3), N has 3 (ndx <= 2) and P has
            ' 2 (ndx <= 1). Controls are found by name prefix plus index, so a missing or renamed
            ' control gives Nothing, and its .Text throws into the Catch below.
            For ndx = 0 To 5
                ArrayEtrib(ndx) = pnErario.Controls("edEtrib" & ndx.ToString).Text
                ArrayErate(ndx) = pnErario.Controls("edErate" & ndx.ToString).Text
                ArrayEanno(ndx) = NTSCInt(pnErario.Controls("edEanno" & ndx.ToString).Text)
                ArrayEdeb(ndx) = NTSCDec(pnErario.Controls("edEdeb" & ndx.ToString).Text)
                ArrayEcred(ndx) = NTSCDec(pnErario.Controls("edEcred" & ndx.ToString).Text)
                ' The row progressives shown in labels are read back as integers and travel with
                ' the row data.
                ArrayEProgr(ndx) = NTSCInt(pnErario.Controls("lbEProgr" & ndx.ToString).Text)
                ArrayEnote(ndx) = pnErario.Controls("edEnote" & ndx.ToString).Text

                If ndx <= 3 Then
                    ArrayIsede(ndx) = pnErario.Controls("edIsede" & ndx.ToString).Text
                    ArrayItrib(ndx) = pnErario.Controls("edItrib" & ndx.ToString).Text
                    ArrayImatr(ndx) = pnErario.Controls("edImatr" & ndx.ToString).Text
                    ArrayIannoDA(ndx) = NTSCInt(pnErario.Controls("edIannoDA" & ndx.ToString).Text)
                    ArrayIannoA(ndx) = pnErario.Controls("edIannoA" & ndx.ToString).Text
                    ArrayIdeb(ndx) = NTSCDec(pnErario.Controls("edIdeb" & ndx.ToString).Text)
                    ArrayIcred(ndx) = NTSCDec(pnErario.Controls("edIcred" & ndx.ToString).Text)
                    ArrayIProgr(ndx) = NTSCInt(pnErario.Controls("lbIProgr" & ndx.ToString).Text)
                    ArrayInote(ndx) = pnErario.Controls("edInote" & ndx.ToString).Text

                    ArrayRreg(ndx) = pnICI.Controls("edRreg" & ndx.ToString).Text
                    ArrayRtrib(ndx) = pnICI.Controls("edRtrib" & ndx.ToString).Text
                    ArrayRrate(ndx) = pnICI.Controls("edRrate" & ndx.ToString).Text
                    ArrayRanno(ndx) = NTSCInt(pnICI.Controls("edRanno" & ndx.ToString).Text)
                    ArrayRdeb(ndx) = NTSCDec(pnICI.Controls("edRdeb" & ndx.ToString).Text)
                    ArrayRcred(ndx) = NTSCDec(pnICI.Controls("edRcred" & ndx.ToString).Text)

                    ArrayRProgr(ndx) = NTSCInt(pnICI.Controls("lbRProgr" & ndx.ToString).Text)
                    ArrayRnote(ndx) = pnICI.Controls("edRnote" & ndx.ToString).Text
                    ArrayLente(ndx) = pnICI.Controls("edLente" & ndx.ToString).Text


                    ' Each check box becomes an "S" or "N" flag, the same encoding used for the
                    ' header flags passed to FileAggiorna.
                    If CType(pnICI.Controls("ckLrav" & ndx.ToString), NTSCheckBox).Checked Then
                        ArrayLrav(ndx) = "S"
                    Else
                        ArrayLrav(ndx) = "N"
                    End If
                    If CType(pnICI.Controls("ckLvar" & ndx.ToString), NTSCheckBox).Checked Then
                        ArrayLvar(ndx) = "S"
                    Else
                        ArrayLvar(ndx) = "N"
                    End If
                    If CType(pnICI.Controls("ckLacc" & ndx.ToString), NTSCheckBox).Checked Then
                        ArrayLacc(ndx) = "S"
                    Else
                        ArrayLacc(ndx) = "N"
                    End If
                    If CType(pnICI.Controls("ckLsaldo" & ndx.ToString), NTSCheckBox).Checked Then
                        ArrayLsaldo(ndx) = "S"
                    Else
                        ArrayLsaldo(ndx) = "N"
                    End If

                    ' An empty field becomes 0 before conversion: "" gives 0, then "0", then 0;
                    ' "12" gives 12.
                    ArrayLimm(ndx) = NTSCInt(IIf(pnICI.Controls("edLimm" & ndx.ToString).Text = "", 0, pnICI.Controls("edLimm" & ndx.ToString).Text).ToString)

                    ArrayLtrib(ndx) = pnICI.Controls("edLtrib" & ndx.ToString).Text
                    ArrayLrate(ndx) = pnICI.Controls("edLrate" & ndx.ToString).Text
                    ArrayLanno(ndx) = NTSCInt(pnICI.Controls("edLanno" & ndx.ToString).Text)
                    ArrayLdeb(ndx) = NTSCDec(pnICI.Controls("edLdeb" & ndx.ToString).Text)
                    ArrayLcred(ndx) = NTSCDec(pnICI.Controls("edLcred" & ndx.ToString).Text)
                    ArrayLProgr(ndx) = NTSCInt(pnICI.Controls("lbLProgr" & ndx.ToString).Text)
                    ArrayLnote(ndx) = pnICI.Controls("edLnote" & ndx.ToString).Text
                End If

                If ndx <= 2 Then
                    ' The N rows and the P rows below are both read from pnInail.
                    ArrayNtrib(ndx) = pnInail.Controls("edNtrib" & ndx.ToString).Text
                    ArrayNsede(ndx) = pnInail.Controls("edNsede" & ndx.ToString).Text
                    ArrayNnumpos(ndx) = pnInail.Controls("edNnumpos" & ndx.ToString).Text
                    ArrayNcc(ndx) = pnInail.Controls("edNcc" & ndx.ToString).Text
                    ArrayNnum(ndx) = pnInail.Controls("edNnum" & ndx.ToString).Text
                    ArrayNcaus(ndx) = pnInail.Controls("edNcaus" & ndx.ToString).Text
                    ArrayNdeb(ndx) = NTSCDec(pnInail.Controls("edNdeb" & ndx.ToString).Text)
                    ArrayNcred(ndx) = NTSCDec(pnInail.Controls("edNcred" & ndx.ToString).Text)
                    ArrayNProgr(ndx) = NTSCInt(pnInail.Controls("lbNProgr" & ndx.ToString).Text)
                    ArrayNnote(ndx) = pnInail.Controls("edNnote" & ndx.ToString).Text

                End If

                If ndx <= 1 Then
                    ArrayPsede(ndx) = pnInail.Controls("edPsede" & ndx.ToString).Text
                    ArrayPtrib(ndx) = pnInail.Controls("edPtrib" & ndx.ToString).Text
                    ArrayPpos(ndx) = pnInail.Controls("edPpos" & ndx.ToString).Text
                    ArrayPannoDA(ndx) = NTSCInt(pnInail.Controls("edPannoDA" & ndx.ToString).Text)
                    ArrayPannoA(ndx) = NTSCInt(pnInail.Controls("edPannoA" & ndx.ToString).Text)
                    ArrayPdeb(ndx) = NTSCDec(pnInail.Controls("edPdeb" & ndx.ToString).Text)
                    ArrayPcred(ndx) = NTSCDec(pnInail.Controls("edPcred" & ndx.ToString).Text)
                    ArrayPProgr(ndx) = NTSCInt(pnInail.Controls("lbPProgr" & ndx.ToString).Text)
                    ArrayPnote(ndx) = pnInail.Controls("edPnote" & ndx.ToString).Text
                End If
            Next

            ' Arguments are matched by position, so their order must follow FileAggiorna's
            ' parameter list. The header scalars come first, then ck flags such as ckDefinitiva as
            ' "D" or "P" and the others as "S"/"N". The single value edLdetr sits between the L
            ' and N arrays, edPente0 precedes the P arrays, and strEwhere is passed unchanged.
            bRes = oCleGest.FileAggiorna(NTSCInt(lbAnno.Text), NTSCInt(lbMese.Text), NTSCInt(lbProgr.Text), edDatscad.Text, edDatpag.Text, NTSCDec(lbDestotale.Text), NTSCInt(edAbi.Text), NTSCInt(edCab.Text), edBanc1.Text, edBanc2.Text, NTSCInt(edAbibon.Text), NTSCInt(edCabbon.Text), edCcbon.Text, edFirma.Text, IIf(ckImpnonsol.Checked, "S", "N").ToString, IIf(ckErede.Checked, "S", "N").ToString, IIf(ckDefinitiva.Checked, "D", "P").ToString, NTSCInt(edConto.Text), edCferede.Text, edIderede.Text, edEuff.Text, edEatto.Text, ArrayEtrib, ArrayErate, ArrayEanno, ArrayEdeb, ArrayEcred, ArrayEProgr, ArrayEnote, ArrayIsede, ArrayItrib, ArrayImatr, ArrayIannoDA, ArrayIannoA, ArrayIdeb, ArrayIcred, ArrayIProgr, ArrayInote, ArrayRreg, ArrayRtrib, ArrayRrate, ArrayRanno, ArrayRdeb, ArrayRcred, ArrayRProgr, ArrayRnote, ArrayLente, ArrayLrav, ArrayLvar, ArrayLacc, ArrayLsaldo, ArrayLimm, ArrayLtrib, ArrayLrate, ArrayLanno, ArrayLdeb, ArrayLcred, ArrayLProgr, ArrayLnote, NTSCDec(edLdetr.Text), ArrayNtrib, ArrayNsede, ArrayNnumpos, ArrayNcc, ArrayNnum, ArrayNcaus, ArrayNdeb, ArrayNcred, ArrayNProgr, ArrayNnote, edPente0.Text, ArrayPsede, ArrayPtrib, ArrayPpos, ArrayPannoDA, ArrayPannoA, ArrayPdeb, ArrayPcred, ArrayPProgr, ArrayPnote, strEwhere, NTSCInt(edTf_codbanc.Text), edIciIdOperatore.Text)

            ' On failure the form state is left as it was and False is returned.
            If Not bRes Then Return False

            ' After a successful write the form goes back to Editing state.
            Me.SetStato(OBJ__APP.ENM__STATO.Editing)

            Return True

        Catch ex As System.Exception
            ' Errors, including a null control lookup from the loop, are reported through
            ' GestError. The function then ends without a Return and yields False.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

#End Region

End Class
