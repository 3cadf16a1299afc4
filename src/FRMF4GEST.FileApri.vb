' Loads one saved payment form, identified by the year, month and progressive number shown in the
' form's labels, and fills the edit controls from it. The method first picks the layout file name
' and label texts from the period, then asks oCleGest.FileApri for a header table and a detail
' table. Header fields fill the fixed controls, and each detail row is routed by its section
' letter into the numbered controls of one panel. Row locking and totals run afterwards, and a
' password prompt can disable saving for definitive forms. Both tables are released in Finally,
' whether or not loading succeeds.
Imports SytaVan.CLN__STD

Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

    Public Overridable Sub FileApri()
        ' In Visual Basic both variables get their own New DataTable, so dt and dt1 are separate,
        ' empty tables before the load.
        Dim dt, dt1 As New DataTable
        Dim dr As DataRow
        Dim r As Integer = 0
        Dim dr1 As DataRow
        Try
            ' Default layout name and label texts for the earliest periods; the branches below
            ' overwrite them for later periods.
            strFile = "bsf42007"
            lbSezioneICI.Text = oApp.Tr(Me, 129791379165169156, "SEZIONE ICI ED ALTRI TRIBUTI LOCALI")
            lbLdetr.Text = oApp.Tr(Me, 129791379174635174, "Detrazione ICI abitazione principale")
            NtsLabel1.Text = oApp.Tr(Me, 129791379181671188, "Posizione assicurativa")
            lbNnumpos.Text = oApp.Tr(Me, 129791379189163203, "numero")
            edTf_codbanc.Enabled = False
            GctlSetVisEnab(edAbibon, False)
            GctlSetVisEnab(edCabbon, False)
            GctlSetVisEnab(edCcbon, False)

            lbIciIdOperatore.Visible = False
            edIciIdOperatore.Visible = False
            edIciIdOperatore.Enabled = False

            ' Period thresholds picked from the labels: year 2012 with month 6 gives "bsf42012",
            ' year 2013 with month 7 gives "bsf42013", and year 2012 with month 5 keeps
            ' "bsf42007".
            If NTSCInt(lbAnno.Text) > 2012 Or (NTSCInt(lbAnno.Text) = 2012 And NTSCInt(lbMese.Text) > 5) Then
                strFile = "bsf42012"
                lbSezioneICI.Text = oApp.Tr(Me, 129791379206723238, "SEZIONE IMU ED ALTRI TRIBUTI LOCALI")
                lbLdetr.Text = oApp.Tr(Me, 129791379216663258, "Detrazione")
                NtsLabel1.Text = oApp.Tr(Me, 129791379224319275, "")
                lbNnumpos.Text = oApp.Tr(Me, 129791379426403642, "Codice ditta")
                GctlSetVisEnab(edTf_codbanc, False)
                edAbibon.Enabled = False
                edCabbon.Enabled = False
                edCcbon.Enabled = False
                ' Nested inside the first test, so the operator id field can only be shown
                ' together with the second layout's labels and disabled fields.
                If NTSCInt(lbAnno.Text) > 2013 Or (NTSCInt(lbAnno.Text) = 2013 And NTSCInt(lbMese.Text) > 6) Then
                    strFile = "bsf42013"
                    lbIciIdOperatore.Visible = True
                    edIciIdOperatore.Visible = True
                    edIciIdOperatore.Enabled = True
                End If

            End If

            ' The same period and progressive number that chose the layout also identify the
            ' record; dt receives the header and dt1 the detail rows.
            oCleGest.FileApri(NTSCInt(lbAnno.Text), NTSCInt(lbMese.Text), NTSCInt(lbProgr.Text), dt, dt1)
            ' Only the first header row is read; if dt comes back empty this throws and loading
            ' ends in the Catch block.
            dr = dt.Rows(0)
            edDatscad.Text = dr("tf_datscad").ToString
            edDatpag.Text = dr("tf_datpag").ToString
            edAbi.Text = dr("tf_abi").ToString
            edCab.Text = dr("tf_cab").ToString
            edBanc1.Text = dr("tf_banc1").ToString
            edBanc2.Text = dr("tf_banc2").ToString
            edAbibon.Text = dr("tf_abibon").ToString
            edCabbon.Text = dr("tf_cabbon").ToString
            edCcbon.Text = dr("tf_ccbon").ToString
            edFirma.Text = dr("tf_firma").ToString
            edTf_codbanc.Text = dr("tf_codbanc").ToString

            edConto.Text = dr("tf_contocli").ToString
            ' The account description is shown only when an account other than "0" is stored;
            ' otherwise the label keeps whatever text it had.
            If edConto.Text <> "0" Then lbDesconto.Text = dr("an_descr1").ToString

            edCferede.Text = dr("tf_cferede").ToString
            edIderede.Text = dr("tf_iderede").ToString

            ' Stored flags map to checkboxes: "D" marks the form definitive, "S" sets the heir and
            ' unsolicited-amount flags, and any other value clears them.
            ckDefinitiva.Checked = IIf(dr("tf_prodef").ToString = "D", True, False)
            ckErede.Checked = IIf(dr("tf_erede").ToString = "S", True, False)
            ckImpnonsol.Checked = IIf(dr("tf_nonsol").ToString = "S", True, False)

            ' The operator id is read only when the field was enabled above, which happens only
            ' for the "bsf42013" layout.
            If edIciIdOperatore.Enabled Then
                edIciIdOperatore.Text = NTSCStr(dr("tf_idoptrib"))

            End If

            ' Each detail row names its target controls by joining a fixed prefix with mf_riga, so
            ' a row with section "E" and mf_riga 3 fills edEtrib3, edErate3 and so on. A row
            ' number with no matching control makes Controls return Nothing and the assignment
            ' throws, ending the load in Catch.
            For r = 0 To dt1.Rows.Count - 1
                dr1 = dt1.Rows(r)
                Select Case dr1("mf_sezione").ToString
                    Case "E"
                        pnErario.Controls("edEtrib" & dr1("mf_riga").ToString).Text = dr1("mf_codtrib").ToString
                        pnErario.Controls("edErate" & dr1("mf_riga").ToString).Text = dr1("mf_rate").ToString
                        pnErario.Controls("edEanno" & dr1("mf_riga").ToString).Text = dr1("mf_annorif").ToString
                        ' One signed amount is split into two columns: mf_importo 150 gives debit
                        ' 150 and credit 0, while -150 gives debit 0 and credit 150.
                        pnErario.Controls("edEdeb" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) > 0, dr1("mf_importo"), 0).ToString
                        pnErario.Controls("edEcred" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) < 0, NTSCDec(dr1("mf_importo")) * -1, 0).ToString
                        pnErario.Controls("edEnote" & dr1("mf_riga").ToString).Text = dr1("mf_note").ToString
                        pnErario.Controls("lbEprogr" & dr1("mf_riga").ToString).Text = dr1("mf_progr").ToString

                        ' Office and act fields are shared by the whole section, so each row with
                        ' a non-empty value overwrites them and the last such row wins.
                        edEuff.Text = IIf(dr1("mf_ufficio").ToString <> "", dr1("mf_ufficio"), edEuff.Text).ToString
                        edEatto.Text = IIf(dr1("mf_matr").ToString <> "", dr1("mf_matr").ToString, edEatto.Text).ToString

                    ' Section "I" rows are placed in the same panel as section "E" rows, under
                    ' their own control prefixes.
                    Case "I"
                        pnErario.Controls("edIsede" & dr1("mf_riga").ToString).Text = dr1("mf_sede").ToString
                        pnErario.Controls("edItrib" & dr1("mf_riga").ToString).Text = dr1("mf_codtrib").ToString
                        pnErario.Controls("edImatr" & dr1("mf_riga").ToString).Text = dr1("mf_matr").ToString
                        pnErario.Controls("edIannoDA" & dr1("mf_riga").ToString).Text = dr1("mf_periododa").ToString
                        pnErario.Controls("edIannoA" & dr1("mf_riga").ToString).Text = dr1("mf_periodoa").ToString
                        pnErario.Controls("edIdeb" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) > 0, dr1("mf_importo"), 0).ToString
                        pnErario.Controls("edIcred" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) < 0, NTSCDec(dr1("mf_importo")) * -1, 0).ToString
                        pnErario.Controls("lbIprogr" & dr1("mf_riga").ToString).Text = dr1("mf_progr").ToString
                        pnErario.Controls("edInote" & dr1("mf_riga").ToString).Text = dr1("mf_note").ToString

                    ' Sections "R" and "L" both fill the local-tax panel, each with its own
                    ' control prefixes.
                    Case "R"
                        pnICI.Controls("edRreg" & dr1("mf_riga").ToString).Text = dr1("mf_ente").ToString
                        pnICI.Controls("edRtrib" & dr1("mf_riga").ToString).Text = dr1("mf_codtrib").ToString
                        pnICI.Controls("edRrate" & dr1("mf_riga").ToString).Text = dr1("mf_rate").ToString
                        pnICI.Controls("edRanno" & dr1("mf_riga").ToString).Text = dr1("mf_annorif").ToString
                        pnICI.Controls("edRdeb" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) > 0, dr1("mf_importo"), 0).ToString
                        pnICI.Controls("edRcred" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) < 0, NTSCDec(dr1("mf_importo")) * -1, 0).ToString
                        pnICI.Controls("edRnote" & dr1("mf_riga").ToString).Text = dr1("mf_note").ToString

                        pnICI.Controls("lbRProgr" & dr1("mf_riga").ToString).Text = dr1("mf_progr").ToString
                    Case "L"
                        pnICI.Controls("edLente" & dr1("mf_riga").ToString).Text = dr1("mf_ente").ToString
                        ' Each of these four checkboxes is checked only when its stored flag is
                        ' "S".
                        CType(pnICI.Controls("ckLrav" & dr1("mf_riga").ToString), NTSCheckBox).Checked = IIf(dr1("mf_icirav").ToString = "S", True, False)
                        CType(pnICI.Controls("ckLvar" & dr1("mf_riga").ToString), NTSCheckBox).Checked = IIf(dr1("mf_icivar").ToString = "S", True, False)
                        CType(pnICI.Controls("ckLacc" & dr1("mf_riga").ToString), NTSCheckBox).Checked = IIf(dr1("mf_iciacc").ToString = "S", True, False)
                        CType(pnICI.Controls("ckLsaldo" & dr1("mf_riga").ToString), NTSCheckBox).Checked = IIf(dr1("mf_icisald").ToString = "S", True, False)
                        pnICI.Controls("edLimm" & dr1("mf_riga").ToString).Text = dr1("mf_iciimm").ToString
                        pnICI.Controls("edLtrib" & dr1("mf_riga").ToString).Text = dr1("mf_codtrib").ToString
                        pnICI.Controls("edLrate" & dr1("mf_riga").ToString).Text = dr1("mf_rate").ToString
                        pnICI.Controls("edLanno" & dr1("mf_riga").ToString).Text = dr1("mf_annorif").ToString
                        pnICI.Controls("edLdeb" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) > 0, dr1("mf_importo"), 0).ToString
                        pnICI.Controls("edLcred" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) < 0, NTSCDec(dr1("mf_importo")) * -1, 0).ToString
                        pnICI.Controls("edLnote" & dr1("mf_riga").ToString).Text = dr1("mf_note").ToString

                        pnICI.Controls("lbLProgr" & dr1("mf_riga").ToString).Text = dr1("mf_progr").ToString
                        ' The deduction is a single field; every row with a non-zero deduction
                        ' replaces it, and rows with zero leave the previous value.
                        edLdetr.Text = IIf(NTSCDec(dr1("mf_detrici")) <> 0, dr1("mf_detrici"), edLdetr.Text).ToString
                    Case "N"
                        pnInail.Controls("edNtrib" & dr1("mf_riga").ToString).Text = dr1("mf_codtrib").ToString
                        pnInail.Controls("edNsede" & dr1("mf_riga").ToString).Text = dr1("mf_sede").ToString
                        pnInail.Controls("edNnumpos" & dr1("mf_riga").ToString).Text = dr1("mf_matr").ToString
                        pnInail.Controls("edNcc" & dr1("mf_riga").ToString).Text = dr1("mf_inailcc").ToString
                        pnInail.Controls("edNnum" & dr1("mf_riga").ToString).Text = dr1("mf_inailnum").ToString
                        pnInail.Controls("edNcaus" & dr1("mf_riga").ToString).Text = dr1("mf_inailcaus").ToString
                        pnInail.Controls("edNdeb" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) > 0, dr1("mf_importo"), 0).ToString
                        pnInail.Controls("edNcred" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) < 0, NTSCDec(dr1("mf_importo")) * -1, 0).ToString
                        pnInail.Controls("edNnote" & dr1("mf_riga").ToString).Text = dr1("mf_note").ToString
                        pnInail.Controls("lbNProgr" & dr1("mf_riga").ToString).Text = dr1("mf_progr").ToString
                    ' Sections "N" and "P" both fill the same panel.
                    Case "P"
                        ' The entity is one field for the whole section and is taken only from the
                        ' row numbered 0.
                        If NTSCInt(dr1("mf_riga")) = 0 Then
                            edPente0.Text = dr1("mf_ente").ToString
                        End If
                        pnInail.Controls("edPsede" & dr1("mf_riga").ToString).Text = dr1("mf_sede").ToString
                        pnInail.Controls("edPtrib" & dr1("mf_riga").ToString).Text = dr1("mf_codtrib").ToString
                        pnInail.Controls("edPpos" & dr1("mf_riga").ToString).Text = dr1("mf_matr").ToString
                        pnInail.Controls("edPannoDA" & dr1("mf_riga").ToString).Text = dr1("mf_periododa").ToString
                        pnInail.Controls("edPannoA" & dr1("mf_riga").ToString).Text = dr1("mf_periodoa").ToString
                        pnInail.Controls("edPdeb" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) > 0, dr1("mf_importo"), 0).ToString
                        pnInail.Controls("edPcred" & dr1("mf_riga").ToString).Text = IIf(NTSCDec(dr1("mf_importo")) < 0, NTSCDec(dr1("mf_importo")) * -1, 0).ToString
                        pnInail.Controls("edPnote" & dr1("mf_riga").ToString).Text = dr1("mf_note").ToString
                        pnInail.Controls("lbPProgr" & dr1("mf_riga").ToString).Text = dr1("mf_progr").ToString

                End Select
            Next

            ' Runs only after every detail row has been placed, so it sees the loaded values.
            BloccaSbloccaRiga("*", 0)
            ' Called after all debit and credit fields have been filled from the detail rows.
            CalcolaTotali()

            ' The prompt depends on the stored definitive flag. A wrong password leaves the data
            ' visible but disables saving and deleting.
            If ckDefinitiva.Checked Then
                If oCleGest.strPwd <> oApp.InputBoxNew("La delega è stata stampata in definitivo. Digitare la password per poter modificare i dati.", "", False) Then
                    oApp.MsgBoxInfo(oApp.Tr(Me, 128956770585875220, "Password non corretta: non sarà possibile salvare o cancellare la delega."))
                    tlbSalva.Enabled = False
                    tlbCancella.Enabled = False
                End If
            End If

            ' Reset after each load, so nothing recorded before this call carries over to the
            ' newly opened form.
            strIdDeleted = ""
            edConto.Enabled = False
            ' A form linked to an account other than "0" cannot be marked definitive. The checkbox
            ' is cleared and disabled and elaboration is turned off, even when the password prompt
            ' above was shown for it.
            If edConto.Text <> "0" Then
                ckDefinitiva.Enabled = False
                ckDefinitiva.Checked = False
                tlbElabora.Enabled = False
            End If

        Catch ex As Exception
            Dim strMsg As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' The controls hold strings copied out of the rows, so both tables can be cleared and
            ' disposed here, whether loading succeeded or threw.
            dt.Clear()
            dt.Dispose()
            dt1.Clear()
            dt1.Dispose()
        End Try

    End Sub

End Class
