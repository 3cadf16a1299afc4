' Implements the F4 zoom toolbar button and the Validated handlers for this form's input fields.
' The zoom handler finds the control to zoom on and picks a lookup from whichever field has focus.
' The choices are the account lookup, the ABI/CAB bank-code lookups, a tax-code lookup for
' controls whose name carries a section letter, or the standard zoom. In each case the chosen
' value is written back only when it differs from the field's text. The Validated handlers either
' delegate to Valida* methods or check the value inline, covering years, mmaaaa periods and
' debit/credit rows where a nonzero amount on one side clears the other. The debit/credit handlers
' share the form-level fields strNome, bAzzeraEdeb and bAzzeraEcred, and the period handlers share
' nTmp; exceptions everywhere are handed to GestError.
Imports SytaVan.CLN__STD

Partial Public Class FRMF4GEST
    Inherits FRM__CHIL


    ''' <summary>
    ''' Each zoom branch fills oMyZoom with parameters, calls NTSZOOM.ZoomStrIn and then reads the
    ''' selection back from NTSZOOM.strIn. The field's NTSTextDB is assigned only when the selection
    ''' differs from the text already shown.
    ''' </summary>
    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
        Dim oMyZoom As CLE__PATB = New CLE__PATB
        Dim oBase As System.Windows.Forms.Control
        oBase = NTSFindControlForZoom()

        ' With no zoomable control found, the handler returns before any lookup is opened.
        If oBase Is Nothing Then Return

        Try
            ''Gestione presenti nella F4 generica
            If edConto.Focused Then
                ' NTSZOOM.strIn is preset to the current account code, so this lookup starts from
                ' the existing value; the CAB and tax branches clear strIn instead.
                SetFastZoom(edConto.Text, oMyZoom)
                NTSZOOM.strIn = edConto.Text
                oMyZoom.bVisGriglia = True
                oMyZoom.bTipoProposto = True
                oMyZoom.nMastro = 0
                oMyZoom.strTipo = "C"

                NTSZOOM.ZoomStrIn("ZOOMANAGRA", DittaCorrente, oMyZoom)
                ' If the user cancels or picks the same code, strIn still equals the field text
                ' and the field is left untouched.
                If NTSZOOM.strIn <> edConto.Text Then
                    edConto.NTSTextDB = NTSZOOM.strIn
                End If

            ElseIf edCab.Focused Then
                'Codice cab
                If NTSCInt(edAbi.Text) = 0 Then
                    ' A CAB lookup needs an ABI first; NTSCInt of the ABI text being 0 covers an
                    ' empty or zero ABI. The Exit Sub skips oBase.Focus, so focus stays on edAbi.
                    oApp.MsgBoxInfo(oApp.Tr(Me, 128940480398818394, "Indicare il codice Abi prima di passare alla selezione di un codice Cab."))
                    edAbi.Focus()
                    Exit Sub
                End If
                SetFastZoom(edCab.Text, oMyZoom)
                ' The ABI text is passed to the ABICAB lookup through strDescr.
                oMyZoom.strDescr = edAbi.Text
                NTSZOOM.strIn = ""
                NTSZOOM.ZoomStrIn("ZOOMABICAB", DittaCorrente, oMyZoom)
                If NTSZOOM.strIn <> edCab.Text Then
                    edCab.NTSTextDB = NTSZOOM.strIn
                End If

            ElseIf edCabbon.Focused Then
                ''Helpit accenta in GS il codice abi-cab bonif.
                'Codice cab
                If NTSCInt(edAbibon.Text) = 0 Then
                    ' Same ABI-before-CAB rule as the plain CAB field, applied to the bonifico
                    ' pair edAbibon/edCabbon.
                    oApp.MsgBoxInfo(oApp.Tr(Me, 128940486298225814, "Indicare il codice Abi bonif. prima di passare alla selezione di un codice Cab bonif."))
                    edAbibon.Focus()
                    Exit Sub
                End If
                SetFastZoom(edCabbon.Text, oMyZoom)
                ' The bonifico ABI goes to the same ZOOMABICAB lookup, again through strDescr.
                oMyZoom.strDescr = edAbibon.Text
                NTSZOOM.strIn = ""
                NTSZOOM.ZoomStrIn("ZOOMABICAB", DittaCorrente, oMyZoom)
                If NTSZOOM.strIn <> edCabbon.Text Then
                    edCabbon.NTSTextDB = NTSZOOM.strIn
                End If

            Else
                Dim strtipo As String
                ' Mid is 1-based, so characters 4 to 7 must read "trib" and character 3 is the
                ' section letter. For example, a control named edEtrib1 gives Mid(...,4,4) =
                ' "trib" and Mid(...,3,1) = "E", so nSez becomes 2 and nSottoSez becomes 1.
                If Mid(oBase.Name.ToLower, 4, 4) = "trib" Then
                    SetFastZoom(CType(oBase, NTSTextBoxStr).Text, oMyZoom)
                    strtipo = Mid(oBase.Name, 3, 1).ToUpper
                    ' Maps each letter to a section/subsection pair: E→2/1, I→3/1, R→4/1, L→5/0,
                    ' N→6/1, P→6/2. Any other letter leaves nSez and nSottoSez holding the values
                    ' from the previous zoom, because they are form-level fields.
                    If strtipo = "E" Then
                        nSez = 2
                        nSottoSez = 1
                    ElseIf strtipo = "I" Then
                        nSez = 3
                        nSottoSez = 1
                    ElseIf strtipo = "R" Then
                        nSez = 4
                        nSottoSez = 1
                    ElseIf strtipo = "L" Then
                        nSez = 5
                        nSottoSez = 0
                    ElseIf strtipo = "N" Then
                        nSez = 6
                        nSottoSez = 1
                    ElseIf strtipo = "P" Then
                        nSez = 6
                        nSottoSez = 2
                    End If

                    ' The section and subsection travel to the ZOOMTRIBUTI lookup in the nAnno and
                    ' nEscomp fields of the zoom parameters.
                    oMyZoom.nAnno = nSez
                    oMyZoom.nEscomp = nSottoSez
                    NTSZOOM.strIn = ""
                    NTSZOOM.ZoomStrIn("ZOOMTRIBUTI", DittaCorrente, oMyZoom)
                    If NTSZOOM.strIn <> CType(oBase, NTSTextBoxStr).Text Then
                        CType(oBase, NTSTextBoxStr).NTSTextDB = NTSZOOM.strIn
                    End If
                Else
                    ' Any other focused control falls through to the standard zoom.
                    NTSCallStandardZoom()
                End If
            End If


            ' Focus returns to the zoomed control; this step is reached only when no branch exited
            ' early.
            oBase.Focus()
            ''Fine gestioni presenti nella F4 generi
        Catch ex As Exception
            Dim strMessage As String
            ' Any exception raised inside the zoom, including a failed cast to NTSTextBoxStr, is
            ' reported through GestError.
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    Public Overridable Sub edAbi_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edAbi.Validated
        Try

            ' The Boolean from ValidaAbi only ends the handler early, and no step follows it, so
            ' this handler's effect is whatever ValidaAbi does plus error reporting.
            If Not ValidaAbi() Then
                Exit Sub
            End If


        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edAbibon_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edAbibon.Validated
        Try

            ' Same delegation pattern as edAbi, for the bonifico ABI.
            If Not ValidaAbibon() Then
                Exit Sub
            End If


        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edCab_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edCab.Validated
        Try

            ' Same delegation pattern, for the CAB code.
            If Not ValidaCab() Then
                Exit Sub
            End If


        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edCabbon_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edCabbon.Validated
        Try

            ' Same delegation pattern, for the bonifico CAB code.
            If Not ValidaCabbon() Then
                Exit Sub
            End If


        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edConto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edConto.Validated
        Try

            ' Same delegation pattern, for the account code.
            If Not ValidaConto() Then
                Exit Sub
            End If


        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edDatscad_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edDatscad.Validated
        Try

            ' Same delegation pattern, for the due date.
            If Not ValidaDatscad() Then
                Exit Sub
            End If


        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edTf_codbanc_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTf_codbanc.Validated
        Try

            ' Any return value of ValidaTfcodbanc is ignored; the handler only adds error
            ' reporting.
            ValidaTfcodbanc()

        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only where it is attached to tax-code fields with
    ''' AddHandler. The letter "E" is the same section letter the zoom reads from position 3 of the
    ''' control name.
    ''' </summary>
    Public Overridable Sub edEtrib_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            ValidaCampo(sender, "E")

        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edEanno_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strMessage As String

        Try
            ' Disabled fields and a value of 0 pass unchecked, so 0 means "no year". Otherwise the
            ' year must fall within 1900..2099 inclusive; for example, 1899 shows the error and
            ' resets the field to "0".
            If CType(sender, NTSTextBoxNum).Enabled Then
                If NTSCInt(CType(sender, NTSTextBoxNum).Text) <> 0 Then
                    If NTSCInt(CType(sender, NTSTextBoxNum).Text) < 1900 Or NTSCInt(CType(sender, NTSTextBoxNum).Text) > 2099 Then
                        oApp.MsgBoxErr(oApp.Tr(Me, 128940464537458055, "L'anno, se indicato, deve essere compreso fra 1900 e 2099"))
                        CType(sender, NTSTextBoxNum).Text = "0"
                        ' Focus is put back on the field only while tsf24 shows its first tab
                        ' page.
                        If tsf24.SelectedTabPageIndex = 0 Then
                            CType(sender, NTSTextBox).Focus()
                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    'Gestione nuova maschera 
    Public Overridable Sub edEdeb_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nNum As Integer = 0
        Dim strMessage As String

        Try
            ' A disabled field skips both the clearing of the opposite amount and the totals
            ' recalculation.
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            ' The row number is the last character of the control name. For example, edEdeb3 gives
            ' nNum 3, which locates edEcred3 in pnErario; only a single character is read.
            nNum = NTSCInt(strNome.Substring(strNome.Length - 1))
            If NTSCDec(pnErario.Controls("edEdeb" & nNum.ToString).Text) <> 0 Then
                ' The two flags are shared by every row and every section of the form. Both start
                ' as True, so a debit clears its matching credit; bAzzeraEdeb is False only while
                ' this runs, so the credit's own handler does not clear the debit back.
                bAzzeraEdeb = False
                If bAzzeraEcred = True Then
                    pnErario.Controls("edEcred" & nNum.ToString).Text = "0"
                End If
                bAzzeraEdeb = True
            End If
            ' Totals are recalculated on every enabled validation, including when the entered
            ' amount is zero.
            Call CalcolaTotali()


        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    Public Overridable Sub edEcred_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nNum As Integer = 0
        Dim strMessage As String

        Try
            ' Mirror of edEdeb_Validated: a nonzero credit clears the debit on the same row. For
            ' example, entering 100 in edEcred2 while edEdeb2 holds 50 sets edEdeb2 to "0" and
            ' then recalculates.
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            nNum = NTSCInt(strNome.Substring(strNome.Length - 1))
            If NTSCDec(pnErario.Controls("edEcred" & nNum.ToString).Text) <> 0 Then
                ' bAzzeraEcred is False only for the length of this block, which stops a debit
                ' handler running meanwhile from clearing this credit.
                bAzzeraEcred = False
                If bAzzeraEdeb = True Then
                    pnErario.Controls("edEdeb" & nNum.ToString).Text = "0"
                End If
                bAzzeraEcred = True
            End If
            Call CalcolaTotali()

        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try


    End Sub
    Public Overridable Sub edItrib_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Runs tax-code validation for section letter "I", which the zoom maps to section 3,
            ' subsection 1.
            ValidaCampo(sender, "I")

        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edIannoDA_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strMessage As String

        Try

            ' The period is entered as a number in mmaaaa form; disabled fields and 0 are accepted
            ' without checks.
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub

            If NTSCInt(CType(sender, NTSTextBoxNum).Text) = 0 Then Exit Sub

            ' At least five characters are needed so that one month digit and four year digits are
            ' present.
            If CType(sender, NTSTextBoxNum).Text.Length < 5 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128941336813675298, "Il campo periodo di riferimento 'da mm/aaaa' deve contenere un valore che identifichi mese e anno secondo il formato mmaaaa."))
                CType(sender, NTSTextBoxNum).Text = "0"
                If tsf24.SelectedTabPageIndex = 0 Then
                    CType(sender, NTSTextBox).Focus()
                End If
                Exit Sub
            Else
                ' The last four characters are read as the year, which must fall within
                ' 1900..2099.
                nTmp = NTSCInt(Microsoft.VisualBasic.Right(CType(sender, NTSTextBoxNum).Text, 4))
                If nTmp < 1900 Or nTmp > 2099 Then
                    oApp.MsgBoxErr(oApp.Tr(Me, 128941336741316648, "Per il campo periodo di riferimento 'da mm/aaaa' le ultime 4 cifre devono essere un numero compreso tra 1900 e 2099."))
                    CType(sender, NTSTextBoxNum).Text = "0"
                    If tsf24.SelectedTabPageIndex = 0 Then
                        CType(sender, NTSTextBox).Focus()
                    End If
                    Exit Sub
                Else
                    nTmp = NTSCInt(CType(sender, NTSTextBoxNum).Text)
                    ' Dividing by 10000 leaves the month. For example, 32024 gives Int(3.2024) = 3
                    ' and is accepted, while 132024 gives 13 and is rejected; every rejection
                    ' resets the field to "0".
                    If Int(nTmp / 10000) > 12 Then
                        oApp.MsgBoxErr(oApp.Tr(Me, 128941336783101083, "Per il campo periodo di riferimento 'da mm/aaaa' le prime cifre (escuse le ultime 4) devono rappresentare un numero tra 1 e 12."))
                        CType(sender, NTSTextBoxNum).Text = "0"
                        If tsf24.SelectedTabPageIndex = 0 Then
                            CType(sender, NTSTextBox).Focus()
                        End If
                        Exit Sub
                    End If
                End If
            End If

        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edIannoA_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strMessage As String

        Try

            ' Same three checks as the 'da' period (length, year range, month above 12), applied
            ' independently to the 'a' period.
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub

            If NTSCInt(CType(sender, NTSTextBoxNum).Text) = 0 Then Exit Sub

            If CType(sender, NTSTextBoxNum).Text.Length < 5 Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128941345686229828, "Il campo periodo di riferimento 'a mm/aaaa' deve contenere un valore che identifichi mese e anno secondo il formato mmaaaa."))
                CType(sender, NTSTextBoxNum).Text = "0"
                If tsf24.SelectedTabPageIndex = 0 Then
                    CType(sender, NTSTextBox).Focus()
                End If
                Exit Sub
            Else
                nTmp = NTSCInt(Microsoft.VisualBasic.Right(CType(sender, NTSTextBoxNum).Text, 4))
                If nTmp < 1900 Or nTmp > 2099 Then
                    oApp.MsgBoxErr(oApp.Tr(Me, 128941345797792328, "Per il campo periodo di riferimento 'a mm/aaaa' le ultime 4 cifre devono essere un numero compreso tra 1900 e 2099."))
                    CType(sender, NTSTextBoxNum).Text = "0"
                    If tsf24.SelectedTabPageIndex = 0 Then
                        CType(sender, NTSTextBox).Focus()
                    End If
                    Exit Sub
                Else
                    ' For example, 122023 gives Int(12.2023) = 12 and passes, while 142023 gives
                    ' 14 and is rejected.
                    nTmp = NTSCInt(CType(sender, NTSTextBoxNum).Text)
                    If Int(nTmp / 10000) > 12 Then
                        oApp.MsgBoxErr(oApp.Tr(Me, 128941345889511078, "Per il campo periodo di riferimento 'a mm/aaaa' le prime cifre (escuse le ultime 4) devono rappresentare un numero tra 1 e 12."))
                        CType(sender, NTSTextBoxNum).Text = "0"
                        If tsf24.SelectedTabPageIndex = 0 Then
                            CType(sender, NTSTextBox).Focus()
                        End If
                        Exit Sub
                    End If
                End If
            End If


        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edIdeb_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nNum As Integer = 0
        Dim strMessage As String

        Try
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            nNum = NTSCInt(strNome.Substring(strNome.Length - 1))
            ' A nonzero debit clears edIcred on the same row, found by the single-digit suffix of
            ' the control name.
            If NTSCDec(pnErario.Controls("edIdeb" & nNum.ToString).Text) <> 0 Then
                bAzzeraEdeb = False
                If bAzzeraEcred = True Then
                    pnErario.Controls("edIcred" & nNum.ToString).Text = "0"
                End If
                bAzzeraEdeb = True
            End If
            Call CalcolaTotali()


        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edIcred_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nNum As Integer = 0
        Dim strMessage As String

        Try
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            nNum = NTSCInt(strNome.Substring(strNome.Length - 1))
            If NTSCDec(pnErario.Controls("edIcred" & nNum.ToString).Text) <> 0 Then
                bAzzeraEcred = False
                If bAzzeraEdeb = True Then
                    pnErario.Controls("edIdeb" & nNum.ToString).Text = "0"
                End If
                bAzzeraEcred = True
            End If
            Call CalcolaTotali()


        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    Public Overridable Sub edRtrib_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Runs tax-code validation for section letter "R", which the zoom maps to section 4,
            ' subsection 1.
            ValidaCampo(sender, "R")

        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edRdeb_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nNum As Integer = 0
        Dim strMessage As String

        Try
            ' R rows follow the same debit/credit clearing rule, but the paired fields are looked
            ' up in pnICI rather than pnErario.
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            nNum = NTSCInt(strNome.Substring(strNome.Length - 1))
            If NTSCDec(pnICI.Controls("edRdeb" & nNum.ToString).Text) <> 0 Then
                bAzzeraEdeb = False
                If bAzzeraEcred = True Then
                    pnICI.Controls("edRcred" & nNum.ToString).Text = "0"
                End If
                bAzzeraEdeb = True
            End If
            Call CalcolaTotali()


        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edRcred_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nNum As Integer = 0
        Dim strMessage As String

        Try
            ' Mirror of edRdeb_Validated: a nonzero R credit clears the R debit on the same row in
            ' pnICI, then recalculates the totals.
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            nNum = NTSCInt(strNome.Substring(strNome.Length - 1))
            If NTSCDec(pnICI.Controls("edRcred" & nNum.ToString).Text) <> 0 Then
                bAzzeraEcred = False
                If bAzzeraEdeb = True Then
                    pnICI.Controls("edRdeb" & nNum.ToString).Text = "0"
                End If
                bAzzeraEcred = True
            End If
            Call CalcolaTotali()

        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    Public Overridable Sub edLtrib_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Runs tax-code validation for section letter "L", the only letter the zoom maps to
            ' subsection 0 (section 5).
            ValidaCampo(sender, "L")

        Catch ex As Exception
            Dim strMessage As String
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edLdeb_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nNum As Integer = 0
        Dim strMessage As String

        Try
            ' L debits also live in pnICI; a nonzero debit clears edLcred on the same row, with
            ' the same shared flags, before the totals are recalculated.
            If Not CType(sender, NTSTextBoxNum).Enabled Then Exit Sub
            strNome = CType(sender, NTSTextBoxNum).Name
            nNum = NTSCInt(strNome.Substring(strNome.Length - 1))
            If NTSCDec(pnICI.Controls("edLdeb" & nNum.ToString).Text) <> 0 Then
                bAzzeraEdeb = False
                If bAzzeraEcred = True Then
                    pnICI.Controls("edLcred" & nNum.ToString).Text = "0"
                End If
                bAzzeraEdeb = True
            End If
            Call CalcolaTotali()

        Catch ex As Exception
            strMessage = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub


End Class
