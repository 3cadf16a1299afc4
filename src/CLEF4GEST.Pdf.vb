Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

''' <summary>
''' The slip printed to a PDF, in the layout of its period (strFileModel): bsf42007 up to May 2012,
''' bsf42012 from June 2012 (IMU section), bsf42013 from July 2013 (operation identifier).
''' </summary>
Partial Public Class CLEF4GEST

#Region "Stampa PDF"
    Private Shared ReadOnly fntTitolo As New Lazy(Of XFont)(Function() New XFont("Arial", 12, XFontStyleEx.Bold))
    Private Shared ReadOnly fntSezione As New Lazy(Of XFont)(Function() New XFont("Arial", 8, XFontStyleEx.Bold))
    Private Shared ReadOnly fntTesto As New Lazy(Of XFont)(Function() New XFont("Arial", 7))

    ''' <summary>The page being drawn and the height reached on it.</summary>
    Private Class PaginaF24
        ''' <summary>
        ''' gfx must be set before any drawing call. nY is the top of the next line in points. It
        ''' starts at the top margin and only moves down, through Riga, Sezione, each Tabella row
        ''' and the direct step after the title.
        ''' </summary>
        Public gfx As XGraphics
        Public nY As Double = 30
        ''' <summary>
        ''' MARGINE is the left margin and LARGHEZZA the usable width, so the drawing ends at 30 +
        ''' 535 = 565 points. Every table below has column widths that add up to exactly 535.
        ''' </summary>
        Public Const MARGINE As Double = 30
        Public Const LARGHEZZA As Double = 535

        Public Sub Testo(ByVal strTesto As String, ByVal nX As Double, ByVal fnt As XFont)
            ' The box starts nX points right of the margin and is narrowed by the same nX, so it
            ' always ends at the right edge. The box is 12 points tall, anchored at nY. Testo does
            ' not move nY; the caller does.
            gfx.DrawString(NTSCStr(strTesto), fnt, XBrushes.Black, New XRect(MARGINE + nX, nY, LARGHEZZA - nX, 12), XStringFormats.TopLeft)
        End Sub

        Public Sub Riga(ByVal strTesto As String)
            ' Each plain line advances 11 points, one line of 7-point text with a little leading.
            Testo(strTesto, 0, fntTesto.Value)
            nY += 11
        End Sub

        Public Sub Sezione(ByVal strTitolo As String)
            ' A section takes 4 points of space, then a 12-point grey band with the bold title
            ' indented 2 points. Advancing 14 leaves 2 points between the band and the next
            ' content.
            nY += 4
            gfx.DrawRectangle(XBrushes.LightGray, MARGINE, nY, LARGHEZZA, 12)
            Testo(strTitolo, 2, fntSezione.Value)
            nY += 14
        End Sub

        ''' <summary>A table: headings, then one line a row, the amounts right aligned in the last columns.</summary>
        Public Sub Tabella(ByVal aTitoli() As String, ByVal aLarghezze() As Double, ByVal lstRighe As List(Of String()), ByVal nColonneImporto As Integer)
            Dim nX As Double
            ' The heading row is enumerated first, then each data row. Every row must hold at
            ' least as many cells as aTitoli, and aLarghezze must hold as many widths.
            For Each aCelle As String() In {aTitoli}.Concat(lstRighe)
                nX = MARGINE
                For c As Integer = 0 To aTitoli.Length - 1
                    ' With 5 headings and nColonneImporto = 2, only columns 3 and 4 (c >= 3) are
                    ' right aligned. These are the debit and credit amounts.
                    Dim bImporto As Boolean = c >= aTitoli.Length - nColonneImporto
                    gfx.DrawRectangle(XPens.Gray, nX, nY, aLarghezze(c), 11)
                    ' The heading row is recognised by reference (Is aTitoli) and drawn in the
                    ' bold section font. Cell text sits inside the 11-point box with 2 points of
                    ' padding on each side.
                    gfx.DrawString(NTSCStr(aCelle(c)), If(aCelle Is aTitoli, fntSezione.Value, fntTesto.Value), XBrushes.Black,
                        New XRect(nX + 2, nY + 1, aLarghezze(c) - 4, 10), If(bImporto, XStringFormats.TopRight, XStringFormats.TopLeft))
                    nX += aLarghezze(c)
                Next
                ' Every row, heading included, takes 11 points, so a 6-row table moves nY down by
                ' 7 × 11 = 77 points.
                nY += 11
            Next
        End Sub

        Public Sub Totali(ByVal strDeb As String, ByVal strCred As String, ByVal strSaldo As String)
            Riga("Totale a debito: " & strDeb & "    Totale a credito: " & strCred & "    Saldo: " & strSaldo)
        End Sub
    End Class

    Private Shared Function Righe(ByVal nRighe As Integer, ByVal fCelle As Func(Of Integer, String())) As List(Of String())
        ' Calls fCelle with the indices 0 to nRighe-1. The arrays read by the lambda must
        ' therefore hold at least nRighe items. ToList runs the lambda at once, so a shorter array
        ' raises its exception inside GeneraPDF's Try and ends in the error message.
        Return Enumerable.Range(0, nRighe).Select(fCelle).ToList()
    End Function

    Private Shared Function Crocetta(ByVal b As Boolean) As String
        ' The mark of the printed check boxes is "X" when set and empty otherwise.
        Return If(b, "X", "")
    End Function

    ''' <summary>
    ''' Draws the slip with the values on screen, writes it next to the other outputs (AscDir) and
    ''' announces it with the event SHOW_FILE:.
    ''' </summary>
    Public Function GeneraPDF(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByVal nConto As Integer, ByVal nAbi As Integer, ByVal nCab As Integer, ByVal strFileModel As String,
            ByVal strBanc1 As String, ByVal strBanc2 As String, ByVal bImpnonsol As Boolean, ByVal strCferede As String, ByVal strIderede As String, ByVal strEuff As String, ByVal strEatto As String, ByVal bErede As Boolean,
            ByVal aEtrib() As String, ByVal aErate() As String, ByVal aEanno() As String, ByVal aEdeb() As String, ByVal aEcred() As String, ByVal strEtotdeb As String, ByVal strEtotcred As String, ByVal strEsaldo As String,
            ByVal aIsede() As String, ByVal aItrib() As String, ByVal aImatr() As String, ByVal aIannoDA() As String, ByVal aIannoA() As String, ByVal aIdeb() As String, ByVal aIcred() As String, ByVal strItotdeb As String, ByVal strItotcred As String, ByVal strIsaldo As String,
            ByVal aRreg() As String, ByVal aRtrib() As String, ByVal aRrate() As String, ByVal aRanno() As String, ByVal aRdeb() As String, ByVal aRcred() As String, ByVal strRtotdeb As String, ByVal strRtotcred As String, ByVal strRsaldo As String,
            ByVal aLente() As String, ByVal bLrav() As Boolean, ByVal bLvar() As Boolean, ByVal bLacc() As Boolean, ByVal bLsaldo() As Boolean, ByVal aLimm() As String, ByVal aLtrib() As String, ByVal aLrate() As String, ByVal aLanno() As String, ByVal aLdeb() As String, ByVal aLcred() As String,
            ByVal strLtotdeb As String, ByVal strLtotcred As String, ByVal strLsaldo As String, ByVal strLdetr As String,
            ByVal aNsede() As String, ByVal aNnumpos() As String, ByVal aNcc() As String, ByVal aNnum() As String, ByVal aNcaus() As String, ByVal aNdeb() As String, ByVal aNcred() As String, ByVal strNtotdeb As String, ByVal strNtotcred As String, ByVal strNsaldo As String,
            ByVal aPente() As String, ByVal aPsede() As String, ByVal aPtrib() As String, ByVal aPpos() As String, ByVal aPannoDA() As String, ByVal aPannoA() As String, ByVal aPdeb() As String, ByVal aPcred() As String, ByVal strPtotdeb As String, ByVal strPtotcred As String, ByVal strPsaldo As String,
            ByVal strTotale As String, ByVal strFirma As String, ByVal bErede2 As Boolean, ByVal strDatpag As String, ByVal strAbi As String, ByVal strCab As String, ByVal strCcbon As String, ByVal strAbibon As String, ByVal strCabbon As String,
            ByVal nCodbanc As Integer, ByVal strIdoptrib As String) As Boolean
        ' These are the 2007 layout labels. Any strFileModel other than the two listed keeps them.
        Dim strTitolo As String = "MODELLO F24 - DELEGA IRREVOCABILE (modello 2007)"
        Dim strSezioneLocali As String = "SEZIONE ICI ED ALTRI TRIBUTI LOCALI"
        Dim strDetrazione As String = "Detrazione ICI abitazione principale"
        Dim strPosizione As String = "Posizione assicurativa numero"
        Select Case strFileModel
            Case "bsf42012", "bsf42013"
                ' For example, "bsf42013" gives the title "... (modello 2013)". Both newer layouts
                ' share the IMU section label, the short detraction label and the "Codice ditta"
                ' heading of the INAIL table.
                strTitolo = "MODELLO F24 - DELEGA IRREVOCABILE (modello " & If(strFileModel = "bsf42012", "2012", "2013") & ")"
                strSezioneLocali = "SEZIONE IMU ED ALTRI TRIBUTI LOCALI"
                strDetrazione = "Detrazione"
                strPosizione = "Codice ditta"
        End Select

        Try
            ' PDFsharp needs a font resolver to find "Arial". The setting is process-wide, so one
            ' is installed only when none is set, and a resolver set elsewhere is kept.
            If PdfSharp.Fonts.GlobalFontSettings.FontResolver Is Nothing Then PdfSharp.Fonts.GlobalFontSettings.FontResolver = New PdfSharp.Snippets.Font.FailsafeFontResolver()
            Dim drDitta As DataRow = LeggiDitta()
            Dim strContribuente As String = NTSCStr(drDitta!az_ragsoc) & " - C.F. " & NTSCStr(drDitta!az_codfis) & " - " & NTSCStr(drDitta!az_indir) & " " & NTSCStr(drDitta!az_cap) & " " & NTSCStr(drDitta!az_comune) & " (" & NTSCStr(drDitta!az_prov) & ")"
            ' For a client account the contributor line is replaced with the account number and
            ' the name read from anagra for this company.
            If nConto <> 0 Then strContribuente = "Cliente " & nConto.ToString & " - " & NTSCStr(oDb.Valore("SELECT an_descr1 FROM anagra WHERE codditt = @p0 AND an_conto = @p1", strDittaCorrente, nConto))

            Using doc As New PdfDocument
                ' For example, year 2013, month 7, number 2 gives the title "F24 2013/7 n. 2". The
                ' month is not padded here, unlike the body line.
                doc.Info.Title = "F24 " & nAnno.ToString & "/" & nMese.ToString & " n. " & nNum.ToString
                Dim pag As PdfPage = doc.AddPage()
                pag.Size = PdfSharp.PageSize.A4
                ' Drawing is closed when this Using ends, so doc.Save runs only after the page
                ' content is complete.
                Using gfx As XGraphics = XGraphics.FromPdfPage(pag)
                    Dim p As New PaginaF24 With {.gfx = gfx}
                    p.Testo(strTitolo, 0, fntTitolo.Value)
                    ' Testo does not advance nY, so the 18 points make room for the 12-point bold
                    ' title.
                    p.nY += 18
                    ' ABI and CAB appear twice: first the strings given by the caller, then the
                    ' numeric nAbi/nCab in parentheses.
                    p.Riga("Delega n. " & nNum.ToString & " del mese " & nMese.ToString("00") & "/" & nAnno.ToString & "    Banca/Agenzia: ABI " & strAbi & " CAB " & strCab & " (" & nAbi.ToString & "/" & nCab.ToString & ")  " & strBanc1 & " - " & strBanc2)
                    p.Sezione("CONTRIBUENTE")
                    p.Riga(strContribuente)
                    ' The second guardian mark prints only when bErede2 is set and bErede is not,
                    ' so the box shows at most one X.
                    p.Riga("Anno d'imposta non coincidente con anno solare: " & Crocetta(bImpnonsol) & "    Erede/genitore/tutore/curatore: " & Crocetta(bErede) & Crocetta(bErede2 And Not bErede))
                    p.Riga("Codice fiscale del coobbligato, erede, genitore, tutore o curatore fallimentare: " & strCferede & "    Codice identificativo: " & strIderede)

                    p.Sezione("SEZIONE ERARIO")
                    ' Six Erario rows, with widths 90+150+95+100+100 = 535. The last two columns,
                    ' debit and credit, are right aligned.
                    p.Tabella({"Codice tributo", "Rateazione/regione/prov./mese rif.", "Anno di riferimento", "Importi a debito", "Importi a credito"}, {90, 150, 95, 100, 100},
                              Righe(6, Function(i) {aEtrib(i), aErate(i), aEanno(i), aEdeb(i), aEcred(i)}), 2)
                    p.Riga("Codice ufficio: " & strEuff & "    Codice atto: " & strEatto)
                    p.Totali(strEtotdeb, strEtotcred, strEsaldo)

                    p.Sezione("SEZIONE INPS")
                    ' Four INPS rows, with widths again adding up to 535.
                    p.Tabella({"Codice sede", "Causale contributo", "Matricola INPS/codice INPS", "Da mm/aaaa", "A mm/aaaa", "Importi a debito", "Importi a credito"}, {55, 70, 130, 60, 60, 80, 80},
                              Righe(4, Function(i) {aIsede(i), aItrib(i), aImatr(i), aIannoDA(i), aIannoA(i), aIdeb(i), aIcred(i)}), 2)
                    p.Totali(strItotdeb, strItotcred, strIsaldo)

                    p.Sezione("SEZIONE REGIONI")
                    p.Tabella({"Codice regione", "Codice tributo", "Rateazione/mese rif.", "Anno di riferimento", "Importi a debito", "Importi a credito"}, {70, 80, 110, 95, 90, 90},
                              Righe(4, Function(i) {aRreg(i), aRtrib(i), aRrate(i), aRanno(i), aRdeb(i), aRcred(i)}), 2)
                    p.Totali(strRtotdeb, strRtotcred, strRsaldo)

                    p.Sezione(strSezioneLocali)
                    ' Eleven columns, where the four boolean arrays become X marks through
                    ' Crocetta. The narrow widths still add up to 535.
                    p.Tabella({"Ente", "Ravv.", "Var.", "Acc.", "Saldo", "N. imm.", "Tributo", "Rate", "Anno", "Importi a debito", "Importi a credito"}, {50, 30, 45, 38, 30, 45, 50, 50, 37, 80, 80},
                              Righe(4, Function(i) {aLente(i), Crocetta(bLrav(i)), Crocetta(bLvar(i)), Crocetta(bLacc(i)), Crocetta(bLsaldo(i)), aLimm(i), aLtrib(i), aLrate(i), aLanno(i), aLdeb(i), aLcred(i)}), 2)
                    ' The operation identifier is printed only for the bsf42013 layout.
                    p.Riga(strDetrazione & ": " & strLdetr & If(strFileModel = "bsf42013", "    Identificativo operazione: " & strIdoptrib, ""))
                    p.Totali(strLtotdeb, strLtotcred, strLsaldo)

                    p.Sezione("SEZIONE ALTRI ENTI PREVIDENZIALI E ASSICURATIVI - INAIL")
                    ' The second heading is "Posizione assicurativa numero" in 2007 and "Codice
                    ' ditta" from 2012.
                    p.Tabella({"Codice sede", strPosizione, "C.C.", "Numero di riferimento", "Causale", "Importi a debito", "Importi a credito"}, {60, 110, 40, 110, 55, 80, 80},
                              Righe(3, Function(i) {aNsede(i), aNnumpos(i), aNcc(i), aNnum(i), aNcaus(i), aNdeb(i), aNcred(i)}), 2)
                    p.Totali(strNtotdeb, strNtotcred, strNsaldo)
                    ' Only the first element of aPente is printed: one body code heads the two
                    ' rows of the table below.
                    p.Riga("Codice ente: " & aPente(0))
                    p.Tabella({"Codice sede", "Causale contributo", "Codice posizione", "Da mm/aaaa", "A mm/aaaa", "Importi a debito", "Importi a credito"}, {60, 80, 115, 60, 60, 80, 80},
                              Righe(2, Function(i) {aPsede(i), aPtrib(i), aPpos(i), aPannoDA(i), aPannoA(i), aPdeb(i), aPcred(i)}), 2)
                    p.Totali(strPtotdeb, strPtotcred, strPsaldo)

                    ' The final balance is drawn as a grey section band rather than a plain line.
                    p.Sezione("SALDO FINALE: EURO " & strTotale)
                    p.Riga("Data pagamento: " & strDatpag & "    Firma: " & strFirma)
                    p.Riga("Addebito su conto: ABI " & strAbibon & " CAB " & strCabbon & " C/C " & strCcbon & "    Codice banca: " & nCodbanc.ToString)
                End Using
                ' For example, year 2013, month 7, number 2 and company "ABC" gives
                ' F24_2013_07_2_ABC.pdf in oApp.AscDir. Printing the same slip again therefore
                ' uses the same name.
                Dim strFile As String = System.IO.Path.Combine(oApp.AscDir, "F24_" & nAnno.ToString & "_" & nMese.ToString("00") & "_" & nNum.ToString & "_" & strDittaCorrente & ".pdf")
                doc.Save(strFile)
                ' The event is raised only after the file is saved, so its receiver gets a
                ' complete file.
                ThrowRemoteEvent(New NTSEventArgs(EVENTO_FILE, strFile))
            End Using
            ' True only when drawing, saving and the event all completed.
            Return True
        Catch ex As Exception
            ' Every exception becomes an error event, and the caller sees only False.
            Errore("Errore nella stampa della delega: " & ex.Message)
            Return False
        End Try
    End Function
#End Region

End Class
