''' <summary>Print to PDF, "F24 on line" file and CBI file.</summary>
Public Class StampaTest

    ''' <summary>A new slip of December 2026 with rows in the E, I and L sections.</summary>
    Private Shared Function DelegaCompilata() As FRMF4GEST
        Dim frm = ApriSchermo()
        App(frm).AscDir = IO.Path.GetTempPath()
        Nuova(frm, 2026, 12)
        Digita(frm.edFirma, "LUCA BIANCHI")
        Digita(frm.edEtrib0, "6011")
        Digita(frm.edEanno0, "2026")
        Digita(frm.edEdeb0, "2450,3")
        Digita(frm.edItrib0, "DM10")
        Digita(frm.edIsede0, "1300")
        Digita(frm.edIdeb0, "800")
        Digita(frm.edLtrib0, "3918")
        Digita(frm.edLente0, "F205")
        Digita(frm.edLcred0, "50")
        Return frm
    End Function

    ''' <summary>tlbStampaf24 with the dialog filled in: mode 1 F24 on line, 2 CBI.</summary>
    Private Shared Sub GeneraFile(ByVal frm As FRMF4GEST, ByVal nModalita As Integer, ByVal strCartella As String)
        ' The handler fills the personal data and the sending mode before tlbStampaf24 opens
        ' FRMF4DF24. nModalita 2 picks the second sending option and any other value the first,
        ' and the target folder is set directly on edPathfile.
        AlDialogo(Of FRMF4DF24)(Sub(d)
                                     Digita(d.edCF, "RSSMRA80A01F205X")
                                     Digita(d.edCognome, "ROSSI")
                                     Digita(d.edNome, "MARIO")
                                     d.optSesso1.Checked = True
                                     Digita(d.edDataNascita, "01/01/1980")
                                     Digita(d.edComuneNascita, "MILANO")
                                     Digita(d.edProvinciaNascita, "MI")
                                     Digita(d.edComuneResidenza, "MILANO")
                                     Digita(d.edProvinciaResidenza, "MI")
                                     Digita(d.edCapResidenza, "20121")
                                     Digita(d.edIndirizzoResidenza, "VIA ROMA 1")
                                     If nModalita = 2 Then d.optModalitaSpedizione2.Checked = True Else d.optModalitaSpedizione1.Checked = True
                                     Digita(d.edCIN, "X")
                                     Digita(d.edSIA, "SIA01")
                                     d.edPathfile.Text = strCartella
                                     d.cmdOK.PerformClick()
                                 End Sub)
        frm.tlbStampaf24.PerformClick()
    End Sub

    Private Shared Function Cartella() As String
        ' The folder is wiped and recreated on each call, so files from an earlier run cannot
        ' satisfy the file-count and content asserts.
        Dim strDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "sytavan_test_f24")
        If IO.Directory.Exists(strDir) Then IO.Directory.Delete(strDir, True)
        IO.Directory.CreateDirectory(strDir)
        Return strDir
    End Function

    <Fact>
    Public Sub StampaVideo_SalvaEApreIlPdfConIValori()
        DatiBase()
        Dim strNota As String = FileAperto()
        Using frm = DelegaCompilata()
            ' Printing to screen saves the slip first, as the single testf24 row shows. The PDF
            ' name carries year 2026, month 12, number 1 and the company code.
            frm.tlbStampaVideo.PerformClick()
            Assert.Empty(App(frm).Errori)
            Assert.Equal(1, NTSCInt(Valore("SELECT count(*) FROM testf24")))
            Dim strPdf As String = PercorsoAperto(strNota)
            Assert.EndsWith("F24_2026_12_1_TEST.pdf", strPdf)
            Dim strTesto As String = TestoPdf(strPdf)
            Assert.Contains("modello 2013", strTesto)
            Assert.Contains("SEZIONE IMU ED ALTRI TRIBUTI LOCALI", strTesto)
            Assert.Contains("DITTA DI PROVA SPA", strTesto)
            Assert.Contains("6011", strTesto)
            Assert.Contains("2.450,30", strTesto)
            Assert.Contains("DM10", strTesto)
            Assert.Contains("F205", strTesto)
            ' 3200,3 is the slip balance, 2450.30 + 800 - 50.
            Assert.Contains("3200,3", strTesto)
            Assert.Contains("LUCA BIANCHI", strTesto)
        End Using
    End Sub

    <Fact>
    Public Sub FileF24_TestataRigheETotali()
        DatiBase()
        FileAperto()
        Dim strDir As String = Cartella()
        Using frm = DelegaCompilata()
            GeneraFile(frm, 1, strDir)
            Assert.Empty(App(frm).Errori)
            ' The .f24 file holds header lines, one V record for each filled row (three here) and
            ' a closing Z record with the totals.
            Dim aRighe() As String = IO.File.ReadAllLines(IO.Path.Combine(strDir, "2026_12_000000001_TEST.f24"))
            Assert.Equal(7, aRighe.Length)
            Assert.StartsWith("AA01234567897", aRighe(0))
            Assert.StartsWith("MRSSMRA80A01F205XROSSI", aRighe(1))
            Assert.Equal("F", aRighe(1).Substring(77, 1))
            Assert.Equal(3, aRighe.Count(Function(r) r.StartsWith("V")))
            Assert.StartsWith("VE006011", aRighe(3))
            ' Amounts are written in cents, zero-padded and with no separator, so 2450.30 becomes
            ' 245030.
            Assert.Contains("000000000245030000000000000000", aRighe(3))
            Assert.StartsWith("Z000000000245030", aRighe(6))
            ' The Z line ends with the balance 320030, that is 3200.30.
            Assert.EndsWith("000000000320030", aRighe(6).TrimEnd())
            ' The chosen sending mode is kept among the recent settings of BSF4DF24 and read back
            ' here as A.
            Assert.Equal("A", NTSCStr(frm.oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "ModalitaSpedizione", "", " ", "")))
        End Using
    End Sub

    <Fact>
    Public Sub FileCbi_TestataRigheETotali()
        DatiBase()
        FileAperto()
        Dim strDir As String = Cartella()
        Using frm = DelegaCompilata()
            GeneraFile(frm, 2, strDir)
            Assert.Empty(App(frm).Errori)
            ' The CBI file name uses the two-digit year, the month, the number and the company
            ' code.
            Dim aRighe() As String = IO.File.ReadAllLines(IO.Path.Combine(strDir, "26_12_01_TEST.cbi"))
            Assert.Equal(11, aRighe.Length)
            Assert.StartsWith(" PCSIA0103069016000000000012", aRighe(0))
            Assert.Equal(3, aRighe.Count(Function(r) r.StartsWith(" 10")))
            ' The L-section record carries the credit of 50 as 5000 cents.
            Assert.StartsWith(" 40L000000000000000000000000005000", aRighe(7))
            Assert.StartsWith(" EFSIA0126_12_01_TEST", aRighe(10))
            ' The EF closing record carries the 3200.30 balance as 320030.
            Assert.Contains("0000003000000000320030", aRighe(10))
        End Using
    End Sub

    <Fact>
    Public Sub FileF24_RifiutiDiFileStampa()
        DatiBase()
        Using frm = DelegaCompilata()
            ' Each click meets a different refusal in turn: the heir flag, then ABI 0 with a
            ' transfer, then customer account 501. Since no testf24 row exists afterwards, each
            ' refusal comes before anything is saved.
            frm.ckErede.Checked = True
            frm.tlbStampaf24.PerformClick()
            frm.ckErede.Checked = False
            frm.edAbibon.Text = "0"
            frm.tlbStampaf24.PerformClick()
            frm.edConto.Text = "501"
            frm.tlbStampaf24.PerformClick()
            Assert.Equal(3, App(frm).Info.Count)
            Assert.Contains("presentata da un erede", App(frm).Info(0))
            Assert.Contains("codici ABI/CAB per bonifico", App(frm).Info(1))
            Assert.Contains("particolare codice cliente", App(frm).Info(2))
            Assert.Equal(0, NTSCInt(Valore("SELECT count(*) FROM testf24")))
        End Using
    End Sub

    <Fact>
    Public Sub DatiFile_CampiObbligatoriECodiceFiscale()
        DatiBase()
        FileAperto()
        Dim strDir As String = Cartella()
        Using frm = DelegaCompilata()
            ' The dialog stays open after each rejected OK, which lets one handler confirm twice
            ' and then cancel. tlbStampaf24 then collects the three errors checked below.
            AlDialogo(Of FRMF4DF24)(Sub(d)
                                         Digita(d.edCF, "RSSMRA80A01F205Y")
                                         d.cmdOK.PerformClick()
                                         Digita(d.edCF, "RSSMRA80A01F205X")
                                         d.cmdOK.PerformClick()
                                         d.cmdAnnulla.PerformClick()
                                     End Sub)
            frm.tlbStampaf24.PerformClick()
            Assert.Equal(3, App(frm).Errori.Count)
            Assert.Contains("Il Codice Fiscale non è corretto", App(frm).Errori(0))
            Assert.Contains("Il Codice Fiscale non è corretto", App(frm).Errori(1))
            Assert.Contains("Cognome", App(frm).Errori(2))
            ' Closing the dialog with the window's X writes no file either.
            AlDialogo(Of FRMF4DF24)(Sub(d)
                                         Digita(d.edCIN, "X")
                                         d.edPathfile.Text = strDir
                                         d.Close()
                                     End Sub)
            frm.tlbStampaf24.PerformClick()
            Assert.Empty(IO.Directory.GetFiles(strDir))
        End Using
    End Sub

    <Fact>
    Public Sub FileF24_DittaSenzaDatiRifiutata()
        DatiBase()
        FileAperto()
        Dim strDir As String = Cartella()
        ' Blanking the company's address and tax code makes file generation stop with a single
        ' error and leaves the folder empty.
        Esegui("UPDATE tabanaz SET az_indir = '', az_codfis = ''")
        Using frm = DelegaCompilata()
            GeneraFile(frm, 1, strDir)
            Assert.Contains("mancano codice fiscale, indirizzo", App(frm).Errori.Single())
            Assert.Empty(IO.Directory.GetFiles(strDir))
        End Using
    End Sub

End Class
