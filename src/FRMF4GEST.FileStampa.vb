' Prints an F24 payment delegation and can first write it out as an electronic CBI or F24 file.
' FileStampa checks the form when a file is requested and saves the delegation unless only
' printing is asked for. It then shows the FRMF4DF24 dialog to collect the sending mode and
' taxpayer data, and hands off to GeneraCBI or GeneraF24. Each of these checks a setting through
' CheckTabanaz and forwards the form totals to oCleGest. Finally it reads every section's rows of
' controls into arrays and passes them, with the totals, to oCleGest.GeneraPDF; errors go to
' GestError.
Imports System.Windows.Forms
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__APP
Imports System.IO
Imports SytaVan.CLE__LBRD
Imports System.IO.Path
Imports SytaVan.CLE__MENU
Imports SytaVan.CLE__FUNZ
Imports SytaVan.CLE__CHIL


Partial Public Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL

#Region "Stampa e file F24/CBI"
    ''' <summary>
    ''' bStampasolo True skips saving, bGeneraFilef24 enables the file step, and strFileModel goes
    ''' straight to GeneraPDF. Returns True only once GeneraPDF has been called. It returns False
    ''' when a check fails or the save fails, and also after an exception, since the Catch assigns
    ''' no result. A False result from GeneraCBI or GeneraF24 does not stop printing.
    ''' </summary>
    Public Overridable Function FileStampa(ByVal bStampasolo As Boolean, ByVal bGeneraFilef24 As Boolean, ByVal strFileModel As String) As Boolean
        Dim strNomeFile As String
        Dim strModalitaSpedizione As String
        Dim frm As FRMF4DF24

        Dim nPos As Integer
        ' Each array is declared one slot larger than the loops below fill. The ReDim calls
        ' recreate them with the same bounds, so the last element of each string array stays
        ' Nothing when passed on.
        Dim strEtrib(6) As String
        Dim strErate(6) As String
        Dim strEanno(6) As String
        Dim strEdeb(6) As String
        Dim strEcred(6) As String
        Dim strIsede(4) As String
        Dim strItrib(4) As String
        Dim strImatr(4) As String
        Dim strIannoDA(4) As String
        Dim strIannoA(4) As String
        Dim strIdeb(4) As String
        Dim strIcred(4) As String

        Dim strPente(2) As String
        Dim strPsede(2) As String
        Dim strPtrib(2) As String
        Dim strPpos(2) As String
        Dim strPannoDA(2) As String
        Dim strPannoA(2) As String
        Dim strPdeb(2) As String
        Dim strPcred(2) As String
        Dim strNsede(3) As String
        Dim strNnumpos(3) As String
        Dim strNcc(3) As String
        Dim strNnum(3) As String
        Dim strNcaus(3) As String
        Dim strNdeb(3) As String
        Dim strNcred(3) As String
        Dim strRreg(4) As String
        Dim strRtrib(4) As String
        Dim strRrate(4) As String
        Dim strRanno(4) As String
        Dim strRdeb(4) As String
        Dim strRcred(4) As String
        Dim strLente(4) As String
        ' Boolean arrays start False; the loop over pnICI overwrites indexes 0 to 3.
        Dim bLrav(4) As Boolean
        Dim bLvar(4) As Boolean
        Dim bLacc(4) As Boolean
        Dim bLsaldo(4) As Boolean
        Dim strLimm(4) As String
        Dim strLtrib(4) As String
        Dim strLrate(4) As String
        Dim strLanno(4) As String
        Dim strLdeb(4) As String
        Dim strLcred(4) As String

        Dim StrMess As String
        Try
            strNomeFile = ""
            strModalitaSpedizione = ""
            frm = Nothing

            ' These checks apply only when a file is requested; printing alone skips them.
            If bGeneraFilef24 Then
                If NTSCInt(edConto.Text) <> 0 Then
                    oApp.MsgBoxInfo(oApp.Tr(Me, 128957710763968577, "Attenzione!" & vbCrLf & "Questa funzione NON è abilitata se è indicato un particolare codice cliente." & vbCrLf & "Operazione annullata."))
                    Return False
                End If
                If ckErede.Checked = True Then
                    oApp.MsgBoxInfo(oApp.Tr(Me, 128957711402874827, "Attenzione!" & vbCrLf & "Questa funzione NON è abilitata se la delega è presentata da un erede." & vbCrLf & "Operazione annullata."))
                    Return False
                End If
                ' Or does not short-circuit, so all four codes are read; any one reading as zero
                ' aborts the whole operation.
                If (NTSCInt(edAbi.Text) = 0) Or (NTSCInt(edCab.Text) = 0) Or (NTSCInt(edAbibon.Text) = 0) Or (NTSCInt(edCabbon.Text) = 0) Then
                    oApp.MsgBoxInfo(oApp.Tr(Me, 128957711748968577, "Attenzione!" & vbCrLf & "Per la generazione/stampa del file F24 è obbligatorio indicare:" & vbCrLf & " . codici ABI/CAB della banca proponente" & vbCrLf & " . codici ABI/CAB per bonifico" & vbCrLf & "Operazione annullata."))
                    Return False
                End If
            End If

            ' In read-only mode the user is only warned and the process continues. The PDF is
            ' still built from the controls, so it shows the on-screen values even though they are
            ' not stored.
            If bStampasolo = False Then
                If Not tlbSalva.Enabled Then
                    oApp.MsgBoxInfo(oApp.Tr(Me, 128957717321740362, "Attenzione!" & vbCrLf & "La delega è stata aperta in modalità di sola lettura." & vbCrLf & "Le eventuali modifiche apportate non saranno salvate."))
                Else
                    ' A failed save returns before the dialog opens or any file or PDF is
                    ' produced.
                    If Not FileSalva() Then
                        Return False
                    End If
                End If
            End If

            If bGeneraFilef24 Then
                ' The dialog receives the same entity and the year, month and progressive read
                ' from the labels, so it works on the delegation currently shown.
                frm = CType(NTSNewFormModal("FRMF4DF24"), FRMF4DF24)
                frm.Init(oMenu, Nothing, DittaCorrente, Nothing)
                frm.InitEntity(Me.oCleGest)
                frm.nAnno = NTSCInt(lbAnno.Text)
                frm.nMese = NTSCInt(lbMese.Text)
                frm.nNum = NTSCInt(lbProgr.Text)
                frm.ShowDialog(Me)

                ' Cancelling the dialog skips only the file; the PDF below is still generated.
                If Not frm.bAnnullato Then

                    ' If neither option is checked the mode stays empty and the Case Else branch
                    ' builds an F24 file. If both are checked, "K" wins because it is tested last.
                    If frm.optModalitaSpedizione1.Checked Then
                        strModalitaSpedizione = "A"
                    End If
                    If frm.optModalitaSpedizione2.Checked Then
                        strModalitaSpedizione = "K"
                    End If

                    Select Case strModalitaSpedizione
                        Case "K"
                            ' A backslash is added when the chosen folder lacks one. Year, month
                            ' and progressive keep only their last two characters; month "3" gives
                            ' "03" and progressive "12" stays "12". The prefix is nine characters,
                            ' so after the cut to 20 only the first 11 characters of the company
                            ' code survive before ".cbi".
                            strNomeFile = frm.edPathfile.Text & IIf(Strings.Right(frm.edPathfile.Text, 1) <> "\", "\", "").ToString & Strings.Left(Strings.Right("0" & lbAnno.Text, 2) & "_" & Strings.Right("0" & lbMese.Text, 2) & "_" & Strings.Right("0" & lbProgr.Text, 2) & "_" & DittaCorrente, 20) & ".cbi"
                            ' The check box is turned into "S" or "N" for the not-own-account
                            ' flag.
                            GeneraCBI(strNomeFile, frm.gstrDf24NomeFile, frm.edSIA.Text, IIf(frm.ckCCNonIntestato.Checked, "S", "N").ToString, frm.edCIN.Text, ckErede.Checked)
                        Case Else
                            ' The year is zero-padded to 4, the month to 2 and the progressive to
                            ' 9 characters. Month "3" gives "03" and progressive "12" gives
                            ' "000000012". The company code is kept whole, then ".f24" is
                            ' appended.
                            strNomeFile = frm.edPathfile.Text & IIf(Strings.Right(frm.edPathfile.Text, 1) <> "\", "\", "").ToString & Strings.Right("".PadLeft(4, "0"c) & lbAnno.Text, 4) & "_" & Strings.Right("".PadLeft(2, "0"c) & lbMese.Text, 2) & "_" & Strings.Right("".PadLeft(9, "0"c) & lbProgr.Text, 9) & "_" & DittaCorrente & ".f24"
                            ' Sex is "M" when optSesso0 is checked and "F" otherwise, so an
                            ' unchecked pair yields "F".
                            GeneraF24(strNomeFile, strModalitaSpedizione, frm.edCF.Text, frm.edCognome.Text, frm.edNome.Text, IIf(frm.optSesso0.Checked, "M", "F").ToString, frm.edDataNascita.Text, frm.edComuneNascita.Text, frm.edProvinciaNascita.Text, frm.edComuneResidenza.Text, frm.edProvinciaResidenza.Text, frm.edCapResidenza.Text, frm.edIndirizzoResidenza.Text)
                    End Select
                    ' The file is handed to IS_ShowFileOnSbc only when IsBis() holds and
                    ' generation actually left a file on disk.
                    If IsBis() Then
                        If File.Exists(strNomeFile) Then
                            IS_ShowFileOnSbc(strNomeFile, True)
                        End If
                    End If
                End If
            End If
            'pdf finale
            ReDim strEtrib(6)
            ReDim strErate(6)
            ReDim strEanno(6)
            ReDim strEdeb(6)
            ReDim strEcred(6)
            ' Rows are found by control name, e.g. "edEtrib0" to "edEtrib5". A missing name makes
            ' Item return Nothing, and reading Text then throws into the Catch below, so no PDF is
            ' produced.
            For nPos = 0 To 5
                strEtrib(nPos) = pnErario.Controls.Item("edEtrib" & nPos.ToString).Text
                strErate(nPos) = pnErario.Controls.Item("edErate" & nPos.ToString).Text
                strEanno(nPos) = pnErario.Controls.Item("edEanno" & nPos.ToString).Text
                strEdeb(nPos) = pnErario.Controls.Item("edEdeb" & nPos.ToString).Text
                strEcred(nPos) = pnErario.Controls.Item("edEcred" & nPos.ToString).Text
            Next
            ReDim strIsede(4)
            ReDim strItrib(4)
            ReDim strImatr(4)
            ReDim strIannoDA(4)
            ReDim strIannoA(4)
            ReDim strIdeb(4)
            ReDim strIcred(4)
            ' The second tax block holds four rows, also on pnErario.
            For nPos = 0 To 3
                strIsede(nPos) = pnErario.Controls.Item("edIsede" & nPos.ToString).Text
                strItrib(nPos) = pnErario.Controls.Item("edItrib" & nPos.ToString).Text
                strImatr(nPos) = pnErario.Controls.Item("edImatr" & nPos.ToString).Text
                strIannoDA(nPos) = pnErario.Controls.Item("edIannoDA" & nPos.ToString).Text
                strIannoA(nPos) = pnErario.Controls.Item("edIannoA" & nPos.ToString).Text
                strIdeb(nPos) = pnErario.Controls.Item("edIdeb" & nPos.ToString).Text
                strIcred(nPos) = pnErario.Controls.Item("edIcred" & nPos.ToString).Text
            Next
            ReDim strRreg(4)
            ReDim strRtrib(4)
            ReDim strRrate(4)
            ReDim strRanno(4)
            ReDim strRdeb(4)
            ReDim strRcred(4)
            ' Four regional rows are read from pnICI.
            For nPos = 0 To 3
                strRreg(nPos) = pnICI.Controls.Item("edRreg" & nPos.ToString).Text
                strRtrib(nPos) = pnICI.Controls.Item("edRtrib" & nPos.ToString).Text
                strRrate(nPos) = pnICI.Controls.Item("edRrate" & nPos.ToString).Text
                strRanno(nPos) = pnICI.Controls.Item("edRanno" & nPos.ToString).Text
                strRdeb(nPos) = pnICI.Controls.Item("edRdeb" & nPos.ToString).Text
                strRcred(nPos) = pnICI.Controls.Item("edRcred" & nPos.ToString).Text
            Next

            ReDim strLente(4)
            ReDim bLrav(4)
            ReDim bLvar(4)
            ReDim bLacc(4)
            ReDim bLsaldo(4)
            ReDim strLimm(4)
            ReDim strLtrib(4)
            ReDim strLrate(4)
            ReDim strLanno(4)
            ReDim strLdeb(4)
            ReDim strLcred(4)

            ' The four local-tax rows mix text boxes and check boxes. The check boxes are cast to
            ' NTSCheckBox and their state is copied into the Boolean arrays.
            For nPos = 0 To 3
                strLente(nPos) = pnICI.Controls.Item("edLente" & nPos.ToString).Text
                If (CType(pnICI.Controls.Item("ckLrav" & nPos.ToString), NTSCheckBox)).Checked = True Then
                    bLrav(nPos) = True
                Else
                    bLrav(nPos) = False
                End If
                If (CType(pnICI.Controls.Item("ckLvar" & nPos.ToString), NTSCheckBox)).Checked = True Then
                    bLvar(nPos) = True
                Else
                    bLvar(nPos) = False
                End If
                If (CType(pnICI.Controls.Item("ckLacc" & nPos.ToString), NTSCheckBox)).Checked = True Then
                    bLacc(nPos) = True
                Else
                    bLacc(nPos) = False
                End If
                If (CType(pnICI.Controls.Item("ckLsaldo" & nPos.ToString), NTSCheckBox)).Checked = True Then
                    bLsaldo(nPos) = True
                Else
                    bLsaldo(nPos) = False
                End If
                strLimm(nPos) = pnICI.Controls.Item("edLimm" & nPos.ToString).Text
                strLtrib(nPos) = pnICI.Controls.Item("edLtrib" & nPos.ToString).Text
                strLrate(nPos) = pnICI.Controls.Item("edLrate" & nPos.ToString).Text
                strLanno(nPos) = pnICI.Controls.Item("edLanno" & nPos.ToString).Text
                strLdeb(nPos) = pnICI.Controls.Item("edLdeb" & nPos.ToString).Text
                strLcred(nPos) = pnICI.Controls.Item("edLcred" & nPos.ToString).Text
            Next

            '="=INAIL="
            ReDim strNsede(3)
            ReDim strNnumpos(3)
            ReDim strNcc(3)
            ReDim strNnum(3)
            ReDim strNcaus(3)
            ReDim strNdeb(3)
            ReDim strNcred(3)
            ' Three INAIL rows are read from pnInail.
            For nPos = 0 To 2
                strNsede(nPos) = pnInail.Controls.Item("edNsede" & nPos.ToString).Text
                strNnumpos(nPos) = pnInail.Controls.Item("edNnumpos" & nPos.ToString).Text
                strNcc(nPos) = pnInail.Controls.Item("edNcc" & nPos.ToString).Text
                strNnum(nPos) = pnInail.Controls.Item("edNnum" & nPos.ToString).Text
                strNcaus(nPos) = pnInail.Controls.Item("edNcaus" & nPos.ToString).Text
                strNdeb(nPos) = pnInail.Controls.Item("edNdeb" & nPos.ToString).Text
                strNcred(nPos) = pnInail.Controls.Item("edNcred" & nPos.ToString).Text
            Next

            ReDim strPente(2)
            ReDim strPsede(2)
            ReDim strPtrib(2)
            ReDim strPpos(2)
            ReDim strPannoDA(2)
            ReDim strPannoA(2)
            ReDim strPdeb(2)
            ReDim strPcred(2)

            ' Two rows of the other-entity block are read. The entity code exists only on row 0,
            ' so strPente(1) stays Nothing.
            For nPos = 0 To 1
                If nPos = 0 Then
                    strPente(nPos) = pnInail.Controls.Item("edPente" & nPos.ToString).Text
                End If
                strPsede(nPos) = pnInail.Controls.Item("edPsede" & nPos.ToString).Text
                strPtrib(nPos) = pnInail.Controls.Item("edPtrib" & nPos.ToString).Text
                strPpos(nPos) = pnInail.Controls.Item("edPpos" & nPos.ToString).Text
                strPannoDA(nPos) = pnInail.Controls.Item("edPannoDA" & nPos.ToString).Text
                strPannoA(nPos) = pnInail.Controls.Item("edPannoA" & nPos.ToString).Text
                strPdeb(nPos) = pnInail.Controls.Item("edPdeb" & nPos.ToString).Text
                strPcred(nPos) = pnInail.Controls.Item("edPcred" & nPos.ToString).Text
            Next

            ' Totals and balances are passed as label text. The year, month, progressive, account,
            ' ABI/CAB and bank-table code are passed through NTSCInt. This runs whether or not a
            ' file was generated.
            oCleGest.GeneraPDF(NTSCInt(lbAnno.Text), NTSCInt(lbMese.Text), NTSCInt(lbProgr.Text), NTSCInt(edConto.Text), NTSCInt(edAbi.Text), NTSCInt(edCab.Text), strFileModel, edBanc1.Text, edBanc2.Text, ckImpnonsol.Checked, _
                               edCferede.Text, edIderede.Text, edEuff.Text, edEatto.Text, ckErede.Checked, strEtrib, strErate, strEanno, strEdeb, strEcred, _
                               lbEtotdeb.Text, lbEtotcred.Text, lbEsaldo.Text, strIsede, strItrib, strImatr, strIannoDA, strIannoA, strIdeb, strIcred, _
                               lbItotdeb.Text, lbItotcred.Text, lbIsaldo.Text, strRreg, strRtrib, strRrate, strRanno, strRdeb, strRcred, _
                               lbRtotdeb.Text, lbRtotcred.Text, lbRsaldo.Text, strLente, bLrav, bLvar, bLacc, bLsaldo, strLimm, strLtrib, strLrate, strLanno, strLdeb, strLcred, _
                               lbLtotdeb.Text, lbLtotcred.Text, lbLsaldo.Text, edLdetr.Text, strNsede, strNnumpos, strNcc, strNnum, strNcaus, strNdeb, strNcred, _
                               lbNtotdeb.Text, lbNtotcred.Text, lbNsaldo.Text, strPente, strPsede, strPtrib, strPpos, strPannoDA, strPannoA, strPdeb, strPcred, _
                               lbPtotdeb.Text, lbPtotcred.Text, lbPsaldo.Text, lbDestotale.Text, edFirma.Text, ckErede.Checked, edDatpag.Text, _
                               edAbi.Text, edCab.Text, edCcbon.Text, edAbibon.Text, edCabbon.Text, _
                               NTSCInt(edTf_codbanc.Text), edIciIdOperatore.Text)

            ' Reached only when every control lookup and the GeneraPDF call completed without an
            ' exception.
            Return True
        Catch ex As Exception
            ' The error is reported and the function falls through, returning its default False.
            StrMess = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' Finally runs on every exit, including the early Return False paths, so the dialog is
            ' disposed if it was created and the cursor is restored.
            If Not frm Is Nothing Then
                frm.Dispose()
            End If
            frm = Nothing
            Me.Cursor = Cursors.Default
        End Try

    End Function

    ''' <summary>
    ''' Returns False without writing anything when CheckTabanaz("CBI") fails. Otherwise it returns
    ''' oCleGest.GeneraCBI's result, built from the delegation keys, the bonifico ABI/CAB/account,
    ''' and each section's debit, credit and balance label. An exception is reported and yields
    ''' False.
    ''' </summary>
    Public Overridable Function GeneraCBI(ByVal strNomeFile As String, ByVal strDf24NomeFile As String, ByVal strSia As String, ByVal strCCNonIntestato As String, ByVal strCin As String, ByVal bErede As Boolean) As Boolean
        Dim strMess As String


        Try
            If oCleGest.CheckTabanaz("CBI") = False Then Return False
            Return oCleGest.GeneraCBI(strNomeFile, strDf24NomeFile, NTSCInt(lbAnno.Text), NTSCInt(lbMese.Text), NTSCInt(lbProgr.Text), _
                                        strSia, NTSCInt(edAbibon.Text), NTSCInt(edCabbon.Text), edCcbon.Text, strCCNonIntestato, _
                                        strCin, bErede, lbEtotdeb.Text, lbEtotcred.Text, lbEsaldo.Text, lbItotdeb.Text, lbItotcred.Text, lbIsaldo.Text, _
                                        lbRtotdeb.Text, lbRtotcred.Text, lbRsaldo.Text, lbLtotdeb.Text, lbLtotcred.Text, lbLsaldo.Text, lbNtotdeb.Text, lbNtotcred.Text, lbNsaldo.Text, lbPtotdeb.Text, lbPtotcred.Text, lbPsaldo.Text, lbDestotale.Text, edIciIdOperatore.Text)

        Catch ex As Exception
            strMess = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

    ''' <summary>
    ''' Works like GeneraCBI but checks "F24" and also passes the due date and taxpayer identity.
    ''' Unlike the CBI path, only each section's debit and credit totals plus the overall total are
    ''' sent, not the per-section balances.
    ''' </summary>
    Public Overridable Function GeneraF24(ByVal strNomeFile As String, ByVal strModalitaSpedizione As String, ByVal strCF As String, ByVal strCognome As String, ByVal strNome As String, ByVal strSesso As String, ByVal strDataNascita As String, ByVal strComuneNascita As String, ByVal strProvinciaNascita As String, ByVal strComuneResidenza As String, ByVal strProvinciaResidenza As String, ByVal strCapResidenza As String, ByVal strIndirizzoResidenza As String) As Boolean
        Dim strMess As String


        Try
            If oCleGest.CheckTabanaz("F24") = False Then Return False
            ' The result is assigned to the function name, so an exception thrown inside the call
            ' leaves the default False.
            GeneraF24 = oCleGest.GeneraF24(strNomeFile, NTSCInt(lbAnno.Text), NTSCInt(lbMese.Text), NTSCInt(lbProgr.Text), strModalitaSpedizione, edDatscad.Text, strCF, strCognome, strNome, strSesso, _
                       strDataNascita, strComuneNascita, strProvinciaNascita, strComuneResidenza, strProvinciaResidenza, strCapResidenza, strIndirizzoResidenza, lbDestotale.Text, _
                        lbEtotdeb.Text, lbEtotcred.Text, lbItotdeb.Text, lbItotcred.Text, lbRtotdeb.Text, lbRtotcred.Text, _
                        lbLtotdeb.Text, lbLtotcred.Text, lbNtotdeb.Text, lbNtotcred.Text, lbPtotdeb.Text, lbPtotcred.Text, edIciIdOperatore.Text)
        Catch ex As Exception
            strMess = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

#End Region

End Class
