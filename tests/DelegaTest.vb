''' <summary>New, open, fill in, save, delete, discard and exit, through the F24 screen.</summary>
Public Class DelegaTest

    ''' <summary>A stored slip of March 2026 number 1 with an E, an I and a P row.</summary>
    Private Shared Sub DelegaMarzo(Optional ByVal strProdef As String = "P")
        Esegui("INSERT INTO testf24 (codditt, tf_anno, tf_mese, tf_num, tf_datscad, tf_totdoc, tf_abi, tf_cab, tf_banc1, tf_prodef, tf_firma) VALUES " &
               "('TEST', 2026, 3, 1, '2026-03-16', 350, 3069, 1600, 'BANCA UNO', '" & strProdef & "', 'MARIO ROSSI');" &
               "INSERT INTO movf24 (codditt, mf_anno, mf_mese, mf_num, mf_sezione, mf_riga, mf_progr, mf_codtrib, mf_annorif, mf_importo, mf_ufficio, mf_matr) VALUES " &
               "('TEST', 2026, 3, 1, 'E', 0, 7, '1001', 2026, 300, 'T1', 'A99');" &
               "INSERT INTO movf24 (codditt, mf_anno, mf_mese, mf_num, mf_sezione, mf_riga, mf_progr, mf_codtrib, mf_importo, mf_sede, mf_matr, mf_periododa, mf_periodoa) VALUES " &
               "('TEST', 2026, 3, 1, 'I', 0, 8, 'DM10', 100, '1300', 'M1', 22026, 22026);" &
               "INSERT INTO movf24 (codditt, mf_anno, mf_mese, mf_num, mf_sezione, mf_riga, mf_progr, mf_codtrib, mf_importo, mf_ente) VALUES " &
               "('TEST', 2026, 3, 1, 'P', 1, 9, 'CM10', -50, 'E1');" &
               "UPDATE tabnuma SET nu_numero = 9")
    End Sub

    Private Shared Sub Apri(ByVal frm As FRMF4GEST, ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer)
        AlDialogo(Of FRMF4SEF4)(Sub(d)
                                     d.edAnno.Text = nAnno.ToString
                                     d.cbMese.SelectedValue = nMese.ToString
                                     d.edNum.Text = nNum.ToString
                                     d.cmdOK.PerformClick()
                                     ' Cancel follows OK only when the dialog sets bAnnullato; a
                                     ' dialog left open would keep the modal Open click from
                                     ' returning.
                                     If d.bAnnullato Then d.cmdAnnulla.PerformClick()
                                 End Sub)
        frm.tlbApri.PerformClick()
    End Sub

    <Fact>
    Public Sub Nuovo_ProponeNumeroScadenzaModelloEBancaDitta()
        DatiBase()
        DelegaMarzo()
        Using frm = ApriSchermo()
            ' One slip of March exists, so the proposed number is 2; the due date is 16/03/2026
            ' and the form file for 2026 is bsf42013.
            Assert.Equal("2", Nuova(frm, 2026, 3))
            Assert.Equal("2026", frm.lbAnno.Text)
            Assert.Equal("3", frm.lbMese.Text)
            Assert.Equal("2", frm.lbProgr.Text)
            Assert.Equal("16/03/2026", frm.edDatscad.Text)
            Assert.Equal("bsf42013", Campo(frm, "strFile"))
            ' The bank fields come from the company: ABI 3069 and CAB 1600 give BANCA UNO and
            ' FILIALE A, and edTf_codbanc shows 1, the bank row with that same ABI and CAB.
            Assert.Equal("3069", frm.edAbi.Text)
            Assert.Equal("BANCA UNO", frm.edBanc1.Text)
            Assert.Equal("FILIALE A", frm.edBanc2.Text)
            Assert.Equal("1", frm.edTf_codbanc.Text)
            Assert.Equal("", frm.edEtrib0.Text)
            Assert.Equal("", frm.edPtrib1.Text)
            Assert.Equal("DITTA DI PROVA SPA", frm.lbDesconto.Text)
            Assert.True(frm.tlbSalva.Enabled)
            Assert.False(frm.tlbCancella.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Nuovo_ModelloSecondoIlPeriodo()
        DatiBase()
        Using frm = ApriSchermo()
            ' The form file follows the period: May 2012 gives bsf42007 and the ICI label, June
            ' 2012 gives bsf42012 with IMU and no operator id, and July 2013 gives bsf42013 with
            ' the operator id open.
            Nuova(frm, 2012, 5)
            Assert.Equal("bsf42007", Campo(frm, "strFile"))
            Assert.Equal("SEZIONE ICI ED ALTRI TRIBUTI LOCALI", frm.lbSezioneICI.Text)
            Assert.Equal("0", frm.edTf_codbanc.Text)
            ' Ripristina discards the unsaved slip, and any confirmation gets AppTest's default
            ' Yes.
            frm.tlbRipristina.PerformClick()
            Nuova(frm, 2012, 6)
            Assert.Equal("bsf42012", Campo(frm, "strFile"))
            Assert.Equal("SEZIONE IMU ED ALTRI TRIBUTI LOCALI", frm.lbSezioneICI.Text)
            Assert.False(frm.edIciIdOperatore.Enabled)
            frm.tlbRipristina.PerformClick()
            Nuova(frm, 2013, 7)
            Assert.Equal("bsf42013", Campo(frm, "strFile"))
            Assert.True(frm.edIciIdOperatore.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Nuovo_NumerazioneNonAllineataRifiutata()
        DatiBase()
        DelegaMarzo()
        ' With the numbering at 3 while progressives up to 9 are stored, New is refused before the
        ' dialog opens, with a message asking for N°9 or higher.
        Esegui("UPDATE tabnuma SET nu_numero = 3")
        Using frm = ApriSchermo()
            AlDialogo(Of FRMF4SEF4)(Sub(d) d.cmdAnnulla.PerformClick())
            frm.tlbNuovo.PerformClick()
            ' The Cancel action never ran, so NessunaAttesa returns False and drops it.
            Assert.False(NessunaAttesa())
            Assert.Contains("N°9 o superiore", App(frm).Info.Single())
            Assert.False(frm.tlbSalva.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Selezione_NumeroEsistentePerNuovoInesistentePerApri()
        DatiBase()
        DelegaMarzo()
        Using frm = ApriSchermo()
            AlDialogo(Of FRMF4SEF4)(Sub(d)
                                         d.edAnno.Text = "2026"
                                         d.cbMese.SelectedValue = "3"
                                         d.edNum.Text = "1"
                                         ' For New, OK on an existing number is refused with an
                                         ' error and leaves the dialog open, so Cancel closes it
                                         ' and the click returns.
                                         d.cmdOK.PerformClick()
                                         d.cmdAnnulla.PerformClick()
                                     End Sub)
            frm.tlbNuovo.PerformClick()
            Assert.Contains("Esiste già una delega", App(frm).Errori.Single())
            ' Open with number 5, which does not exist, adds the second error and loads nothing.
            Apri(frm, 2026, 3, 5)
            Assert.Equal(2, App(frm).Errori.Count)
            Assert.Contains("Non esiste nessuna delega", App(frm).Errori(1))
            Assert.Equal("", frm.lbProgr.Text)
            Assert.True(NessunaAttesa())
        End Using
    End Sub

    <Fact>
    Public Sub Apri_ElencoDelMeseECaricamentoDellaDelega()
        DatiBase()
        DelegaMarzo()
        Using frm = ApriSchermo()
            Dim nRighe As Integer = -1
            Dim strCliente As String = ""
            AlDialogo(Of FRMF4SEF4)(Sub(d)
                                         d.edAnno.Text = "2026"
                                         d.cbMese.SelectedValue = "3"
                                         ' Registered inside the first action, so it waits for the
                                         ' help list that Zoom opens modally over the selection
                                         ' dialog; the list holds the one March slip, shown with
                                         ' the company name, and OK picks it.
                                         AlDialogo(Of FRMF4HLF4)(Sub(h)
                                                                      nRighe = h.grvHlf4.RowCount
                                                                      strCliente = NTSCStr(h.grvHlf4.NTSGetCurrentDataRow()!an_descr1)
                                                                      h.cmdOk.PerformClick()
                                                                  End Sub)
                                         d.Zoom()
                                         ' OK then opens the slip chosen in the list.
                                         d.cmdOK.PerformClick()
                                     End Sub)
            frm.tlbApri.PerformClick()
            Assert.Equal(1, nRighe)
            Assert.Equal("DITTA DI PROVA SPA", strCliente)
            Assert.Equal("1", frm.lbProgr.Text)
            Assert.Equal("16/03/2026", frm.edDatscad.Text)
            Assert.Equal("MARIO ROSSI", frm.edFirma.Text)
            Assert.Equal("1001", frm.edEtrib0.Text)
            Assert.Equal(300D, NTSCDec(frm.edEdeb0.Text))
            Assert.Equal("7", frm.lbEprogr0.Text)
            Assert.Equal("T1", frm.edEuff.Text)
            Assert.Equal("A99", frm.edEatto.Text)
            Assert.Equal("DM10", frm.edItrib0.Text)
            Assert.Equal("22026", frm.edIannoDA0.Text)
            Assert.Equal("CM10", frm.edPtrib1.Text)
            Assert.Equal(50D, NTSCDec(frm.edPcred1.Text))
            ' 350 matches both the stored total and the rows: 300 + 100 − 50.
            Assert.Equal(350D, NTSCDec(frm.lbDestotale.Text))
            Assert.True(frm.tlbCancella.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Apri_DefinitivaConPasswordErrataSolaLettura()
        DatiBase()
        DelegaMarzo("D")
        Using frm = ApriSchermo()
            App(frm).strPassword = "sbagliata"
            ' A definitive slip asks for a password; a wrong one only gives a message and opens
            ' the slip read-only, with Save and Delete off.
            Apri(frm, 2026, 3, 1)
            Assert.Contains("Password non corretta", App(frm).Info.Single())
            Assert.False(frm.tlbSalva.Enabled)
            Assert.False(frm.tlbCancella.Enabled)
            frm.tlbRipristina.PerformClick()
            App(frm).strPassword = "UNLOCK_PASSWORD"
            ' After Ripristina, opening the slip again with the right password makes it editable.
            Apri(frm, 2026, 3, 1)
            Assert.True(frm.tlbSalva.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Apri_DaProgrammaChiamante()
        DatiBase()
        DelegaMarzo()
        ' strParam packs year 2026, month 03 and number 0001, so the screen opens the stored slip
        ' without the selection dialog.
        Using frm = ApriSchermo(New CLE__CLDP With {.strParam = "2026030001"})
            Assert.Equal("1001", frm.edEtrib0.Text)
            Assert.Equal("MARIO ROSSI", frm.edFirma.Text)
            Assert.Equal("CM10", frm.edPtrib1.Text)
            Assert.True(frm.tlbSalva.Enabled)
            ' A new slip starts with every row empty, the second P row too.
            frm.tlbRipristina.PerformClick()
            Nuova(frm, 2026, 4)
            Assert.Equal("", frm.edPtrib1.Text)
            Assert.Equal(0D, NTSCDec(frm.edPcred1.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Compilazione_CodiceTributoEProgressivoDiRiga()
        DatiBase()
        Using frm = ApriSchermo()
            Nuova(frm, 2026, 3)
            ' The amount fields of a row stay disabled until the row has a valid tribute code.
            Assert.False(frm.edEdeb0.Enabled)
            Digita(frm.edEtrib0, "1001")
            ' The accepted code takes progressive 1 from the numbering, which started at 0.
            Assert.Equal("1", frm.lbEprogr0.Text)
            Assert.True(frm.edEdeb0.Enabled)
            Digita(frm.edEtrib1, "9999")
            ' An unknown code raises an error, is cleared, disables the amount again and takes no
            ' progressive.
            Assert.Contains("9999", App(frm).Errori.Single())
            Assert.Equal("", frm.edEtrib1.Text)
            Assert.False(frm.edEdeb1.Enabled)
            Assert.Equal("0", frm.lbEprogr1.Text)
            ' Lower case is stored as DM10 and takes progressive 2; the numbering table holds 2
            ' right away, before any save.
            Digita(frm.edItrib0, "dm10")
            Assert.Equal("DM10", frm.edItrib0.Text)
            Assert.Equal("2", frm.lbIprogr0.Text)
            Assert.Equal(2, NTSCInt(Valore("SELECT nu_numero FROM tabnuma")))
        End Using
    End Sub

    <Fact>
    Public Sub Compilazione_DebitoCreditoEsclusiviETotali()
        DatiBase()
        Using frm = ApriSchermo()
            Nuova(frm, 2026, 3)
            Digita(frm.edEtrib0, "1001")
            Digita(frm.edEdeb0, "100")
            ' Debit and credit of a row exclude each other: entering a credit of 30 zeroes the
            ' debit of 100.
            Digita(frm.edEcred0, "30")
            Assert.Equal(0D, NTSCDec(frm.edEdeb0.Text))
            Digita(frm.edEtrib1, "1040")
            ' 1250,5 is shown as 1.250,50; section E then has debit 1,250.50, credit 30 and
            ' balance 1,220.50.
            Digita(frm.edEdeb1, "1250,5")
            Assert.Equal("1.250,50", frm.edEdeb1.Text)
            Assert.Equal(1250.5D, NTSCDec(frm.lbEtotdeb.Text))
            Assert.Equal(30D, NTSCDec(frm.lbEtotcred.Text))
            Assert.Equal(1220.5D, NTSCDec(frm.lbEsaldo.Text))
            ' A credit of 2,000 on the R row brings the slip total to 1,220.50 − 2,000 = −779.50,
            ' shown in red.
            Digita(frm.edRtrib0, "3802")
            Digita(frm.edRcred0, "2000")
            Assert.Equal(-779.5D, NTSCDec(frm.lbDestotale.Text))
            Assert.Equal(Drawing.Color.Red, frm.lbDestotale.BackColor)
            ' Saving a negative total is refused with a message and writes nothing.
            frm.tlbSalva.PerformClick()
            Assert.Contains("negativo", App(frm).Info.Single())
            Assert.Equal(0, NTSCInt(Valore("SELECT count(*) FROM testf24")))
        End Using
    End Sub

    <Fact>
    Public Sub Compilazione_AnnoEPeriodoControllati()
        DatiBase()
        Using frm = ApriSchermo()
            Nuova(frm, 2026, 3)
            Digita(frm.edEtrib0, "1001")
            ' A year outside 1900–2099 is rejected and reset to 0.
            Digita(frm.edEanno0, "1850")
            Assert.Equal("0", frm.edEanno0.Text)
            Digita(frm.edItrib0, "DM10")
            Digita(frm.edIannoDA0, "2026")
            Assert.Equal("0", frm.edIannoDA0.Text)
            ' 11850 is month 1 of year 1850, rejected by its last four digits.
            Digita(frm.edIannoA0, "11850")
            Assert.Equal("0", frm.edIannoA0.Text)
            ' 132026 lies beyond the upper bound 122099, month 12 of 2099, while 122026 is
            ' accepted.
            Digita(frm.edIannoA0, "132026")
            Assert.Equal("0", frm.edIannoA0.Text)
            Digita(frm.edIannoA0, "122026")
            Assert.Equal("122026", frm.edIannoA0.Text)
            Assert.Equal(4, App(frm).Errori.Count)
            Assert.Contains("1900 e 2099", App(frm).Errori(0))
            Assert.Contains("mmaaaa", App(frm).Errori(1))
            Assert.Contains("ultime 4 cifre", App(frm).Errori(2))
            Assert.Contains("compreso tra 0 e 122099", App(frm).Errori(3))
        End Using
    End Sub

    <Fact>
    Public Sub Compilazione_BancheContoEScadenza()
        DatiBase()
        DelegaMarzo()
        Using frm = ApriSchermo()
            ' Opening a slip locks the account; only a licensed module unlocks it on a new one.
            Apri(frm, 2026, 3, 1)
            frm.tlbRipristina.PerformClick()
            Nuova(frm, 2026, 3)
            Assert.False(frm.edConto.Enabled)
            frm.tlbRipristina.PerformClick()
            ' bModuloCG is set before New, so the account field is enabled on the new slip.
            frm.oCleGest.bModuloCG = True
            Nuova(frm, 2026, 3)
            Assert.True(frm.edConto.Enabled)
            ' A new ABI fills its bank name and resets the CAB to 0; the CAB then has to match
            ' that ABI, and 5024 gives FILIALE B.
            Digita(frm.edAbi, "2008")
            Assert.Equal("BANCA DUE", frm.edBanc1.Text)
            Assert.Equal("0", frm.edCab.Text)
            Digita(frm.edCab, "5024")
            Assert.Equal("FILIALE B", frm.edBanc2.Text)
            ' The unknown CAB 1111 and ABI 7777 raise errors and restore the previous values.
            Digita(frm.edCab, "1111")
            Assert.Equal("5024", frm.edCab.Text)
            Digita(frm.edAbi, "7777")
            Assert.Equal("2008", frm.edAbi.Text)
            ' Bank account 2, whose CIN fields are empty, is rejected with the ABI, CAB, CIN error
            ' and reset to 0.
            Digita(frm.edTf_codbanc, "2")
            Assert.Equal("0", frm.edTf_codbanc.Text)
            ' Customer 501 is accepted, its name is shown and the definitive check box is
            ' disabled; supplier 502 is refused, keeping 501.
            Digita(frm.edConto, "501")
            Assert.Equal("CLIENTE UNO", frm.lbDesconto.Text)
            Assert.False(frm.ckDefinitiva.Enabled)
            Digita(frm.edConto, "502")
            Assert.Equal("501", frm.edConto.Text)
            ' A due date outside the slip's month is refused, and the proposed 16/03/2026 comes
            ' back.
            Digita(frm.edDatscad, "10/04/2026")
            Assert.Equal("16/03/2026", frm.edDatscad.Text)
            Assert.Equal(5, App(frm).Errori.Count)
            Assert.Contains("CAB 1111", App(frm).Errori(0))
            Assert.Contains("ABI 7777", App(frm).Errori(1))
            Assert.Contains("ABI, CAB, CIN", App(frm).Errori(2))
            Assert.Contains("502", App(frm).Errori(3))
            Assert.Contains("all'interno del mese", App(frm).Errori(4))
        End Using
    End Sub

    <Fact>
    Public Sub Compilazione_BarreDiScorrimento()
        DatiBase()
        Using frm = ApriSchermo()
            Nuova(frm, 2026, 3)
            ' The scroll range is the height by which the content panel exceeds the visible panel.
            Assert.Equal(frm.pnErario.Height - frm.pnCorpo1.Height, frm.VScr1.Maximum)
            frm.VScr1.Value = 40
            ' The handler is called by hand because setting Value from code does not raise Scroll
            ' in Windows Forms; a thumb at 40 moves the panel up to Top −40.
            frm.VScr1_Scroll(frm.VScr1, New ScrollEventArgs(ScrollEventType.ThumbPosition, 40))
            Assert.Equal(-40, frm.pnErario.Top)
        End Using
    End Sub

    <Fact>
    Public Sub Salva_RilettaUguale()
        DatiBase()
        Using frm = ApriSchermo()
            Nuova(frm, 2026, 3)
            Digita(frm.edFirma, "ANNA VERDI")
            Digita(frm.edEtrib0, "1001")
            Digita(frm.edEanno0, "2026")
            Digita(frm.edEdeb0, "500")
            Digita(frm.edEtrib1, "1040")
            Digita(frm.edEdeb1, "120,25")
            Digita(frm.edItrib0, "DM10")
            Digita(frm.edIsede0, "1300")
            Digita(frm.edIannoDA0, "22026")
            Digita(frm.edIannoA0, "22026")
            Digita(frm.edIdeb0, "80")
            Digita(frm.edLtrib0, "3918")
            Digita(frm.edLente0, "F205")
            frm.ckLsaldo0.Checked = True
            Digita(frm.edLdeb0, "45")
            Digita(frm.edPtrib0, "CM10")
            Digita(frm.edPente0, "E1")
            Digita(frm.edPdeb0, "4")
            Digita(frm.edPtrib1, "CM10")
            Digita(frm.edPdeb1, "6")
            ' The save confirmation is answered Yes by AppTest's default.
            frm.tlbSalva.PerformClick()
            Assert.Empty(App(frm).Errori)
            Assert.Contains("Salvare la delega?", App(frm).Domande.Last())
            Assert.True(frm.tlbCancella.Enabled)
            ' The total is the sum of the debits: 500 + 120.25 + 80 + 45 + 4 + 6 = 755.25, with
            ' one stored row per tribute code, six in all.
            Assert.Equal(755.25D, NTSCDec(Valore("SELECT tf_totdoc FROM testf24")))
            Assert.Equal(6, NTSCInt(Valore("SELECT count(*) FROM movf24")))

            ' A second save of the same slip replaces it.
            Digita(frm.edEtrib1, "")
            frm.tlbSalva.PerformClick()
            Assert.Empty(App(frm).Errori)
            ' Clearing edEtrib1 drops its row, so five rows remain and none is duplicated.
            Assert.Equal(5, NTSCInt(Valore("SELECT count(*) FROM movf24")))

            frm.tlbRipristina.PerformClick()
            Apri(frm, 2026, 3, 1)
            Assert.Equal("ANNA VERDI", frm.edFirma.Text)
            Assert.Equal("1600", frm.edCab.Text)
            Assert.Equal("FILIALE A", frm.edBanc2.Text)
            Assert.Equal("1001", frm.edEtrib0.Text)
            Assert.Equal("2026", frm.edEanno0.Text)
            Assert.Equal(500D, NTSCDec(frm.edEdeb0.Text))
            Assert.Equal("1", frm.lbEprogr0.Text)
            Assert.Equal("", frm.edEtrib1.Text)
            Assert.Equal("1300", frm.edIsede0.Text)
            Assert.Equal("22026", frm.edIannoA0.Text)
            Assert.Equal("F205", frm.edLente0.Text)
            Assert.True(frm.ckLsaldo0.Checked)
            Assert.Equal("CM10", frm.edPtrib1.Text)
            Assert.Equal(6D, NTSCDec(frm.edPdeb1.Text))
            Assert.Equal("E1", frm.edPente0.Text)
            ' 755.25 less the removed 120.25 gives 635.
            Assert.Equal(635D, NTSCDec(frm.lbDestotale.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Salva_NumeroGiaUsatoEDefinitivaConPrecedentiProvvisorie()
        DatiBase()
        DelegaMarzo()
        Using frm = ApriSchermo()
            Nuova(frm, 2026, 4)
            Digita(frm.edEtrib0, "1001")
            Digita(frm.edEdeb0, "10")
            ' Making the slip definitive while the March slip is still provisional is refused, and
            ' the error names 2026/3 number 1.
            frm.ckDefinitiva.Checked = True
            frm.tlbSalva.PerformClick()
            Assert.Contains("2026/3 numero 1", App(frm).Errori.Single())
            ' The March slip is made definitive and an April number 1 is stored directly, so the
            ' next save finds its own number taken.
            Esegui("UPDATE testf24 SET tf_prodef = 'D'; INSERT INTO testf24 (codditt, tf_anno, tf_mese, tf_num, tf_datscad) VALUES ('TEST', 2026, 4, 1, '2026-04-16')")
            frm.tlbSalva.PerformClick()
            Assert.Equal(2, App(frm).Errori.Count)
            Assert.Contains("Esiste già una delega 2026/4 numero 1", App(frm).Errori(1))
            Assert.Equal(0, NTSCInt(Valore("SELECT count(*) FROM movf24 WHERE mf_mese = 4")))
        End Using
    End Sub

    <Fact>
    Public Sub Cancella_ConConferma()
        DatiBase()
        DelegaMarzo()
        Using frm = ApriSchermo()
            Apri(frm, 2026, 3, 1)
            ' The first confirmation gets the queued No and nothing is deleted; the second, with
            ' the queue empty, gets Yes and removes the header and the rows.
            App(frm).Risposte.Enqueue(DialogResult.No)
            frm.tlbCancella.PerformClick()
            Assert.Equal(1, NTSCInt(Valore("SELECT count(*) FROM testf24")))
            frm.tlbCancella.PerformClick()
            Assert.Equal(0, NTSCInt(Valore("SELECT count(*) FROM testf24")))
            Assert.Equal(0, NTSCInt(Valore("SELECT count(*) FROM movf24")))
            Assert.False(frm.pnTop.Visible)
            Assert.True(frm.tlbNuovo.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RipristinaEdEsci_ChiedonoConfermaInModifica()
        DatiBase()
        Using frm = ApriSchermo()
            Nuova(frm, 2026, 3)
            ' The first Ripristina gets No and editing goes on; the second gets the default Yes
            ' and discards the slip, for two questions in all.
            App(frm).Risposte.Enqueue(DialogResult.No)
            frm.tlbRipristina.PerformClick()
            Assert.True(frm.tlbSalva.Enabled)
            frm.tlbRipristina.PerformClick()
            Assert.False(frm.tlbSalva.Enabled)
            Assert.Equal(2, App(frm).Domande.Count)
            Nuova(frm, 2026, 3)
            App(frm).Risposte.Enqueue(DialogResult.No)
            ' Exit answered No keeps the screen open; the next Exit, answered Yes, closes it.
            frm.tlbEsci.PerformClick()
            Assert.True(frm.Visible)
            Assert.Contains("Annullare la delega", App(frm).Domande.Last())
            frm.tlbEsci.PerformClick()
            Assert.False(frm.Visible)
        End Using
    End Sub

End Class
