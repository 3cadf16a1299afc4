''' <summary>Import of tributes from the VAT settlements and the withholding payments, and the compensable credit.</summary>
Public Class ImportaTest

    Private Shared Function NuovaDicembre() As FRMF4GEST
        Dim frm = ApriSchermo()
        Nuova(frm, 2026, 12)
        Return frm
    End Function

    ''' <summary>tlbElabora with the period and the kinds chosen in FRMF4IMPO.</summary>
    Private Shared Sub Importa(ByVal frm As FRMF4GEST, ByVal nMese As Integer, ByVal bIvaMen As Boolean, ByVal bIvaTrim As Boolean, ByVal bRitenute As Boolean, Optional ByVal bRaggruppa As Boolean = True)
        ' The handler is registered before tlbElabora is clicked, so it runs against the FRMF4IMPO
        ' dialog that the click opens. It fixes the year at 2026, picks the month by its number as
        ' text, ticks only the requested kinds and then confirms. bRaggruppa defaults to True, the
        ' grouped mode.
        AlDialogo(Of FRMF4IMPO)(Sub(d)
                                     d.edAnno.Text = "2026"
                                     d.cbPeriodo.SelectedValue = nMese.ToString
                                     d.ckIvaMen.Checked = bIvaMen
                                     d.ckIvaTrim.Checked = bIvaTrim
                                     d.ckRitenute.Checked = bRitenute
                                     d.ckRaggruppa.Checked = bRaggruppa
                                     d.cmdOK.PerformClick()
                                 End Sub)
        frm.tlbElabora.PerformClick()
    End Sub

    Private Shared Sub Salva(ByVal frm As FRMF4GEST)
        frm.tlbSalva.PerformClick()
        ' Saving goes through the toolbar as a user would, and the empty error list is the check
        ' that the save went through before the tests read the tables.
        Assert.Empty(App(frm).Errori)
    End Sub

    Private Shared Sub Liquidazioni()
        ' Three settlements are seeded. November is monthly with a debit of 2450.30. September is
        ' quarterly on activity -1 with 1830.75. October is monthly with a debit of 300 against a
        ' credit of 820, a net credit.
        Esegui("INSERT INTO tablipe (codditt, tb_lipecodatti, tb_lpmentri, tb_lipeanno, tb_lipemese, tb_lipedebito, tb_lipecredito) VALUES " &
               "('TEST', 0, 'M', 2026, 11, 2450.30, 0), ('TEST', -1, 'T', 2026, 9, 1830.75, 0), ('TEST', 0, 'M', 2026, 10, 300, 820)")
    End Sub

    Private Shared Sub Ritenute()
        ' Four withholding payments are seeded. Three were paid in November 2026: 400 and 250.50
        ' for tribute 1040, and 1320 for 1001. Progr 104 was paid in October, so a November import
        ' leaves it out.
        Esegui("INSERT INTO ritpag (codditt, rtp_progr, rtp_numrata, rtp_7cdtri, rtp_impritenut, rtp_annopag, rtp_mesepag) VALUES " &
               "('TEST', 101, 1, '1040', 400, 2026, 11), ('TEST', 102, 1, '1040', 250.50, 2026, 11), ('TEST', 103, 1, '1001', 1320, 2026, 11), ('TEST', 104, 2, '1040', 90, 2026, 10)")
    End Sub

    <Fact>
    Public Sub IvaMensile_ImportataECollegataAlSalvataggio()
        DatiBase()
        Liquidazioni()
        Using frm = NuovaDicembre()
            frm.oCleGest.bModuloCG = True
            Importa(frm, 11, True, False, False)
            ' Only the November monthly row qualifies, so it fills the first Erario row with
            ' tribute 6011, and the slip total equals its 2450.30 debit.
            Assert.Equal("6011", frm.edEtrib0.Text)
            Assert.Equal("2026", frm.edEanno0.Text)
            Assert.Equal(2450.3D, NTSCDec(frm.edEdeb0.Text))
            Assert.Equal(2450.3D, NTSCDec(frm.lbDestotale.Text))
            ' The imported tributes stay in the company's name.
            Assert.False(frm.edConto.Enabled)
            Salva(frm)
            ' On save, the progressive of the new movf24 row is written back onto the November
            ' settlement, while the September one, never imported, keeps 0.
            Dim nProgr As Integer = NTSCInt(Valore("SELECT mf_progr FROM movf24 WHERE mf_codtrib = '6011'"))
            Assert.NotEqual(0, nProgr)
            Assert.Equal(nProgr, NTSCInt(Valore("SELECT tb_f24progr FROM tablipe WHERE tb_lipemese = 11")))
            Assert.Equal(0, NTSCInt(Valore("SELECT tb_f24progr FROM tablipe WHERE tb_lipemese = 9")))

            ' Importing it again into the same slip updates the row in place.
            Importa(frm, 11, True, False, False)
            Assert.Equal("", frm.edEtrib1.Text)

            ' The queued Yes answers the delete confirmation. Deleting the slip also resets the
            ' November settlement's link to 0, so it can be imported again.
            App(frm).Risposte.Enqueue(DialogResult.Yes)
            frm.tlbCancella.PerformClick()
            Assert.Equal(0, NTSCInt(Valore("SELECT tb_f24progr FROM tablipe WHERE tb_lipemese = 11")))
        End Using
    End Sub

    <Fact>
    Public Sub IvaTrimestrale_AttivitaMenoUno()
        DatiBase()
        Liquidazioni()
        Using frm = NuovaDicembre()
            Importa(frm, 9, False, True, False)
            Assert.Equal("6033", frm.edEtrib0.Text)
            Assert.Equal(1830.75D, NTSCDec(frm.edEdeb0.Text))
            Salva(frm)
            Assert.NotEqual(0, NTSCInt(Valore("SELECT tb_f24progr FROM tablipe WHERE tb_lipemese = 9 AND tb_lipecodatti = -1")))
        End Using
    End Sub

    <Fact>
    Public Sub Iva_RifiutiNessunaLiquidazioneACreditoGiaInAltraDelega()
        DatiBase()
        Liquidazioni()
        ' Seeds slip 2026/11/4 holding the November 6011 row with progressive 55 and links the
        ' November settlement to it. tabnuma is set to 55 as well, in step with the progressive
        ' already used.
        Esegui("INSERT INTO testf24 (codditt, tf_anno, tf_mese, tf_num, tf_datscad) VALUES ('TEST', 2026, 11, 4, '2026-11-16');" &
               "INSERT INTO movf24 (codditt, mf_anno, mf_mese, mf_num, mf_sezione, mf_riga, mf_progr, mf_codtrib, mf_importo) VALUES ('TEST', 2026, 11, 4, 'E', 0, 55, '6011', 2450.30);" &
               "UPDATE tablipe SET tb_f24progr = 55 WHERE tb_lipemese = 11; UPDATE tabnuma SET nu_numero = 55")
        Using frm = NuovaDicembre()
            ' Each import is refused for a different reason, and the messages arrive in call
            ' order. August has no settlement, October is a credit (820 against 300), and November
            ' already belongs to slip 2026/11/4, so nothing reaches the Erario section.
            Importa(frm, 8, True, False, False)
            Importa(frm, 10, True, False, False)
            Importa(frm, 11, True, False, False)
            Assert.Equal(3, App(frm).Info.Count)
            Assert.Contains("nessuna liquidazione IVA", App(frm).Info(0))
            Assert.Contains("importo a credito o a zero", App(frm).Info(1))
            Assert.Contains("2026/11/4", App(frm).Info(2))
            Assert.Equal("", frm.edEtrib0.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Ritenute_RaggruppatePerCodiceODettagliate()
        DatiBase()
        Ritenute()
        Using frm = NuovaDicembre()
            ' In grouped mode, 1001 comes first with 1320, then 1040 sums 400 + 250.50 = 650.50.
            ' Payment 104 belongs to October and is skipped, so row 2 stays empty, and the merged
            ' row's note says it was grouped.
            Importa(frm, 11, False, False, True, True)
            Assert.Equal("1001", frm.edEtrib0.Text)
            Assert.Equal(1320D, NTSCDec(frm.edEdeb0.Text))
            Assert.Equal("1040", frm.edEtrib1.Text)
            Assert.Equal(650.5D, NTSCDec(frm.edEdeb1.Text))
            Assert.Equal("0011", frm.edErate1.Text)
            Assert.Equal("", frm.edEtrib2.Text)
            Assert.Contains("Accorpato", frm.edEnote1.Text)
            ' tlbRipristina discards the unsaved grouped slip before a second screen is opened for
            ' the detailed import.
            frm.tlbRipristina.PerformClick()
        End Using
        Using frm = NuovaDicembre()
            ' In detailed mode there is one row per payment, so the second 1040 payment (progr
            ' 102, instalment 1) lands in row 2 with its own note.
            Importa(frm, 11, False, False, True, False)
            Assert.Equal("1040", frm.edEtrib2.Text)
            Assert.Equal(250.5D, NTSCDec(frm.edEdeb2.Text))
            Assert.Equal("Progr. 102, rata 1", frm.edEnote2.Text)
            Salva(frm)
            ' On save, each of the three November payments gets its own movf24 progressive, while
            ' the October payment 104 remains unlinked.
            Assert.Equal(3, NTSCInt(Valore("SELECT count(DISTINCT rtp_f24progr) FROM ritpag WHERE rtp_f24progr <> 0")))
            Assert.Equal(0, NTSCInt(Valore("SELECT rtp_f24progr FROM ritpag WHERE rtp_progr = 104")))

            ' A row removed on screen frees its payment on the next save.
            Digita(frm.edEtrib2, "")
            Salva(frm)
            Assert.Equal(0, NTSCInt(Valore("SELECT rtp_f24progr FROM ritpag WHERE rtp_progr = 102")))
            Assert.NotEqual(0, NTSCInt(Valore("SELECT rtp_f24progr FROM ritpag WHERE rtp_progr = 101")))
        End Using
    End Sub

    <Fact>
    Public Sub Ritenute_NessunoSpazioNomeIlTributoDaInserire()
        DatiBase()
        Ritenute()
        Using frm = NuovaDicembre()
            ' All six Erario rows, 0 to 5, are filled with placeholder codes, so the import finds
            ' no free row. A single message is raised, and it names 1001.
            For i As Integer = 0 To 5
                frm.pnErario.Controls("edEtrib" & i.ToString).Text = "X" & i.ToString
            Next
            Importa(frm, 11, False, False, True, True)
            Assert.Contains("tributo 1001 in quanto nella sezione erario non c'è più spazio", App(frm).Info.Single())
        End Using
    End Sub

    <Fact>
    Public Sub Ritenute_NessunPagamentoNelMese()
        DatiBase()
        Ritenute()
        Using frm = NuovaDicembre()
            ' September has no payments, since the seeded ones are in October and November, so the
            ' import only reports that none was found.
            Importa(frm, 9, False, False, True)
            Assert.Contains("Non è stato trovato nessun pagamento di ritenute", App(frm).Info.Single())
        End Using
    End Sub

    ''' <summary>The month before the slip's is proposed, December of the year before for January.</summary>
    Private Shared Function PeriodoProposto(ByVal frm As FRMF4GEST) As String
        ' The proposed year and period are read before anything is changed, so they are the
        ' defaults the dialog derives from the slip's month. Cancelling then leaves the slip
        ' without imports.
        Dim strProposto As String = ""
        AlDialogo(Of FRMF4IMPO)(Sub(d)
                                     strProposto = d.edAnno.Text & "/" & NTSCStr(d.cbPeriodo.SelectedValue)
                                     d.cmdAnnulla.PerformClick()
                                 End Sub)
        frm.tlbElabora.PerformClick()
        Return strProposto
    End Function

    <Fact>
    Public Sub Periodo_MesePrimaPropostoAccontoEscludeLeRitenute()
        DatiBase()
        Using frm = ApriSchermo()
            Nuova(frm, 2027, 1)
            ' A January 2027 slip rolls back across the year, giving 2026/12.
            Assert.Equal("2026/12", PeriodoProposto(frm))
        End Using
        Using frm = NuovaDicembre()
            Assert.Equal("2026/11", PeriodoProposto(frm))
            ' The flags start opposite to their expected values, so a handler that never ran makes
            ' both asserts fail.
            Dim bDopoAcconto As Boolean = True
            Dim bDopoMese As Boolean = False
            ' Both checks run inside one dialog. Period 13 disables the withholding option, and
            ' switching back to 11 enables it again while quarterly VAT stays disabled.
            AlDialogo(Of FRMF4IMPO)(Sub(d)
                                         d.cbPeriodo.SelectedValue = "13"
                                         bDopoAcconto = d.ckRitenute.Enabled
                                         d.cbPeriodo.SelectedValue = "11"
                                         bDopoMese = d.ckRitenute.Enabled And Not d.ckIvaTrim.Enabled
                                         d.cmdAnnulla.PerformClick()
                                     End Sub)
            frm.tlbElabora.PerformClick()
            Assert.False(bDopoAcconto)
            Assert.True(bDopoMese)
        End Using
    End Sub

    <Fact>
    Public Sub CreditoCompensabile_CifreEResiduo()
        DatiBase()
        ' Seeds an annual 2025 row with a compensable credit of 5000, and a March 2026 monthly row
        ' with a new credit of 1200, a VAT use of 400 and transfer amounts of 250 and 50. A March
        ' slip also seeds a negative 6099 row that already offsets 300.
        Esegui("INSERT INTO tablipe (codditt, tb_lipecodatti, tb_lpmentri, tb_lipeanno, tb_lipemese, tb_lipecredcomp) VALUES ('TEST', 0, 'A', 2025, 0, 5000);" &
               "INSERT INTO tablipe (codditt, tb_lipecodatti, tb_lpmentri, tb_lipeanno, tb_lipemese, tb_lipecrednew, tb_lipeusiva, tb_lipedaivaf24, tb_lipedaf24iva) VALUES ('TEST', 0, 'M', 2026, 3, 1200, 400, 250, 50);" &
               "INSERT INTO testf24 (codditt, tf_anno, tf_mese, tf_num, tf_datscad) VALUES ('TEST', 2026, 3, 1, '2026-03-16');" &
               "INSERT INTO movf24 (codditt, mf_anno, mf_mese, mf_num, mf_sezione, mf_riga, mf_progr, mf_codtrib, mf_importo) VALUES ('TEST', 2026, 3, 1, 'E', 0, 1, '6099', -300);" &
               "UPDATE tabnuma SET nu_numero = 1")
        Using frm = NuovaDicembre()
            ' The 100 typed as a credit on the current slip counts as the use being made now.
            Digita(frm.edEtrib0, "6099")
            Digita(frm.edEcred0, "100")
            Dim aCifre() As String = Nothing
            AlDialogo(Of FRMF4CRCO)(Sub(d)
                                         aCifre = {d.lbCrediva.Text, d.lbCrednew.Text, d.lbTotcred.Text, d.lbUsiva.Text, d.lbUsf24.Text, d.lbUsnow.Text, d.lbResiduo.Text, d.lbCredestr.Text}
                                         d.cmdOK.PerformClick()
                                     End Sub)
            frm.tlbCredcompres.PerformClick()
            ' The figures are in Italian format. 5000 + 1200 = 6200 in total, and taking away 400
            ' used in VAT, 300 in earlier slips and 100 now leaves 5400. The last figure, 200,
            ' matches 250 less 50.
            Assert.Equal({"5.000,00", "1.200,00", "6.200,00", "400,00", "300,00", "100,00", "5.400,00", "200,00"}, aCifre)
            Assert.Empty(App(frm).Info)

            ' Without the annual row the opening credit is 0, so the residual becomes 1200 - 400 -
            ' 300 - 100 = 400, and an information message is raised.
            Esegui("DELETE FROM tablipe WHERE tb_lpmentri = 'A'")
            AlDialogo(Of FRMF4CRCO)(Sub(d)
                                         aCifre = {d.lbCrediva.Text, d.lbResiduo.Text}
                                         d.cmdOK.PerformClick()
                                     End Sub)
            frm.tlbCredcompres.PerformClick()
            Assert.Equal({"0,00", "400,00"}, aCifre)
            Assert.Contains("ANNUALE o mese di DICEMBRE", App(frm).Info.Single())
        End Using
    End Sub

End Class
