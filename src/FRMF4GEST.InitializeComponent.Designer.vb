Partial Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMF4GEST))
        Me.NtsBarManager1 = New NTSBarManager
        Me.tlbMain = New NTSBar
        Me.tlbNuovo = New NTSBarButtonItem
        Me.tlbApri = New NTSBarButtonItem
        Me.tlbSalva = New NTSBarButtonItem
        Me.tlbRipristina = New NTSBarButtonItem
        Me.tlbCancella = New NTSBarButtonItem
        Me.tlbZoom = New NTSBarButtonItem
        Me.tlbElabora = New NTSBarButtonItem
        Me.tlbCredcompres = New NTSBarButtonItem
        Me.tlbStrumenti = New NTSBarSubItem
        Me.tlbImpostaStampante = New NTSBarMenuItem
        Me.tlbStampaVideo = New NTSBarButtonItem
        Me.tlbStampaf24 = New NTSBarButtonItem
        Me.tlbGuida = New NTSBarButtonItem
        Me.tlbEsci = New NTSBarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.pnTop = New NTSGroupBox
        Me.fmTopLeft = New NTSGroupBox
        Me.lbDestotale = New NTSLabel
        Me.lbTotale = New NTSLabel
        Me.edDatpag = New NTSTextBoxData
        Me.lbDatpag = New NTSLabel
        Me.edDatscad = New NTSTextBoxData
        Me.lbProgr = New NTSLabel
        Me.lbMese = New NTSLabel
        Me.lbDatscad = New NTSLabel
        Me.lbAnno = New NTSLabel
        Me.lbChiave = New NTSLabel
        Me.fmDefinitiva = New NTSGroupBox
        Me.ckDefinitiva = New NTSCheckBox
        Me.fmTopRight = New NTSGroupBox
        Me.lbTf_codbanc = New NTSLabel
        Me.edTf_codbanc = New NTSTextBoxNum
        Me.edFirma = New NTSTextBoxStr
        Me.lbFirma = New NTSLabel
        Me.edCcbon = New NTSTextBoxStr
        Me.edCabbon = New NTSTextBoxNum
        Me.lbAbibon = New NTSLabel
        Me.edAbibon = New NTSTextBoxNum
        Me.edBanc2 = New NTSTextBoxStr
        Me.lbCab = New NTSLabel
        Me.edCab = New NTSTextBoxNum
        Me.edBanc1 = New NTSTextBoxStr
        Me.lbAbi = New NTSLabel
        Me.edAbi = New NTSTextBoxNum
        Me.lbDesconto = New NTSLabel
        Me.edConto = New NTSTextBoxNum
        Me.lbConto = New NTSLabel
        Me.pnBottom = New NTSGroupBox
        Me.tsf24 = New NTSTabControl
        Me.NtsTabPage4 = New NTSTabPage
        Me.pnInail = New NTSPanel
        Me.lbSezioneAltri = New NTSLabel
        Me.edNtrib0 = New NTSTextBoxStr
        Me.lbPnote = New NTSLabel
        Me.edNtrib1 = New NTSTextBoxStr
        Me.edPnote1 = New NTSTextBoxStr
        Me.edNtrib2 = New NTSTextBoxStr
        Me.edPnote0 = New NTSTextBoxStr
        Me.lbNtrib = New NTSLabel
        Me.lbPProgr = New NTSLabel
        Me.edNsede0 = New NTSTextBoxStr
        Me.lbPprogr1 = New NTSLabel
        Me.lbNsede = New NTSLabel
        Me.lbPprogr0 = New NTSLabel
        Me.edNsede1 = New NTSTextBoxStr
        Me.lbPtotale = New NTSLabel
        Me.edNsede2 = New NTSTextBoxStr
        Me.lbPsaldo1 = New NTSLabel
        Me.edNnumpos0 = New NTSTextBoxStr
        Me.lbPsaldo = New NTSLabel
        Me.edNnumpos1 = New NTSTextBoxStr
        Me.lbPtotcred = New NTSLabel
        Me.edNnumpos2 = New NTSTextBoxStr
        Me.lbPtotdeb = New NTSLabel
        Me.NtsLabel1 = New NTSLabel
        Me.lbPcred = New NTSLabel
        Me.lbNnumpos = New NTSLabel
        Me.edPcred1 = New NTSTextBoxNum
        Me.edNcc0 = New NTSTextBoxStr
        Me.edPcred0 = New NTSTextBoxNum
        Me.edNcc1 = New NTSTextBoxStr
        Me.edPdeb1 = New NTSTextBoxNum
        Me.edNcc2 = New NTSTextBoxStr
        Me.edPdeb0 = New NTSTextBoxNum
        Me.lbNcc = New NTSLabel
        Me.lbPdeb = New NTSLabel
        Me.edNnum0 = New NTSTextBoxStr
        Me.edPannoA1 = New NTSTextBoxNum
        Me.lbNnum = New NTSLabel
        Me.edPannoA0 = New NTSTextBoxNum
        Me.edNnum1 = New NTSTextBoxStr
        Me.lbPannoA = New NTSLabel
        Me.edNnum2 = New NTSTextBoxStr
        Me.lbPannoDA = New NTSLabel
        Me.edNcaus0 = New NTSTextBoxStr
        Me.lbPanno = New NTSLabel
        Me.lbNcaus = New NTSLabel
        Me.edPannoDA1 = New NTSTextBoxNum
        Me.edNcaus1 = New NTSTextBoxStr
        Me.edPannoDA0 = New NTSTextBoxNum
        Me.edNcaus2 = New NTSTextBoxStr
        Me.edPpos1 = New NTSTextBoxStr
        Me.edNdeb0 = New NTSTextBoxNum
        Me.lbPpos = New NTSLabel
        Me.edNdeb1 = New NTSTextBoxNum
        Me.edPpos0 = New NTSTextBoxStr
        Me.edNdeb2 = New NTSTextBoxNum
        Me.lbPtrib = New NTSLabel
        Me.lbNdeb = New NTSLabel
        Me.edPtrib1 = New NTSTextBoxStr
        Me.edNcred0 = New NTSTextBoxNum
        Me.edPtrib0 = New NTSTextBoxStr
        Me.edNcred1 = New NTSTextBoxNum
        Me.edPsede1 = New NTSTextBoxStr
        Me.edNcred2 = New NTSTextBoxNum
        Me.lbPsede = New NTSLabel
        Me.lbNcred = New NTSLabel
        Me.edPsede0 = New NTSTextBoxStr
        Me.lbNprogr0 = New NTSLabel
        Me.lbPente = New NTSLabel
        Me.lbNprogr1 = New NTSLabel
        Me.edPente0 = New NTSTextBoxStr
        Me.lbNprogr2 = New NTSLabel
        Me.lbBarra1 = New NTSLabel
        Me.lbNProgr = New NTSLabel
        Me.lbNnote = New NTSLabel
        Me.lbNtotdeb = New NTSLabel
        Me.edNnote2 = New NTSTextBoxStr
        Me.lbNtotcred = New NTSLabel
        Me.edNnote1 = New NTSTextBoxStr
        Me.lbNsaldo = New NTSLabel
        Me.edNnote0 = New NTSTextBoxStr
        Me.lbNsaldo1 = New NTSLabel
        Me.lbNtotale = New NTSLabel
        Me.NtsTabPage1 = New NTSTabPage
        Me.pnCorpo1 = New NTSGroupBox
        Me.pnErario = New NTSPanel
        Me.lbIsaldo1 = New NTSLabel
        Me.lbIsaldo = New NTSLabel
        Me.lbItotale = New NTSLabel
        Me.lbItotcred = New NTSLabel
        Me.lbItotdeb = New NTSLabel
        Me.lbInote = New NTSLabel
        Me.edInote3 = New NTSTextBoxStr
        Me.edInote2 = New NTSTextBoxStr
        Me.edInote1 = New NTSTextBoxStr
        Me.edInote0 = New NTSTextBoxStr
        Me.lbIprogr = New NTSLabel
        Me.lbIprogr3 = New NTSLabel
        Me.lbIprogr2 = New NTSLabel
        Me.lbIprogr1 = New NTSLabel
        Me.lbIprogr0 = New NTSLabel
        Me.lbIcred = New NTSLabel
        Me.edIcred3 = New NTSTextBoxNum
        Me.edIcred2 = New NTSTextBoxNum
        Me.edIcred1 = New NTSTextBoxNum
        Me.edIcred0 = New NTSTextBoxNum
        Me.lbIdeb = New NTSLabel
        Me.edIdeb3 = New NTSTextBoxNum
        Me.edIdeb2 = New NTSTextBoxNum
        Me.edIdeb1 = New NTSTextBoxNum
        Me.edIdeb0 = New NTSTextBoxNum
        Me.edIannoA3 = New NTSTextBoxNum
        Me.edIannoA2 = New NTSTextBoxNum
        Me.edIannoA1 = New NTSTextBoxNum
        Me.edIannoA0 = New NTSTextBoxNum
        Me.lbIannoA = New NTSLabel
        Me.lbIannoDa = New NTSLabel
        Me.lbIanno = New NTSLabel
        Me.edIannoDA3 = New NTSTextBoxNum
        Me.edIannoDA2 = New NTSTextBoxNum
        Me.edIannoDA1 = New NTSTextBoxNum
        Me.edIannoDA0 = New NTSTextBoxNum
        Me.lbImatr = New NTSLabel
        Me.edImatr3 = New NTSTextBoxStr
        Me.edImatr2 = New NTSTextBoxStr
        Me.edImatr1 = New NTSTextBoxStr
        Me.edImatr0 = New NTSTextBoxStr
        Me.edItrib3 = New NTSTextBoxStr
        Me.edItrib2 = New NTSTextBoxStr
        Me.edItrib1 = New NTSTextBoxStr
        Me.lbItrib = New NTSLabel
        Me.edItrib0 = New NTSTextBoxStr
        Me.edIsede3 = New NTSTextBoxStr
        Me.edIsede2 = New NTSTextBoxStr
        Me.edIsede1 = New NTSTextBoxStr
        Me.lbIsede = New NTSLabel
        Me.edIsede0 = New NTSTextBoxStr
        Me.lbSezioneINPS = New NTSLabel
        Me.lbEatto = New NTSLabel
        Me.edEatto = New NTSTextBoxStr
        Me.edEuff = New NTSTextBoxStr
        Me.lbEuff = New NTSLabel
        Me.lbEnote = New NTSLabel
        Me.edEnote5 = New NTSTextBoxStr
        Me.edEnote4 = New NTSTextBoxStr
        Me.edEnote3 = New NTSTextBoxStr
        Me.edEnote2 = New NTSTextBoxStr
        Me.edEnote1 = New NTSTextBoxStr
        Me.edEnote0 = New NTSTextBoxStr
        Me.lbEsaldo1 = New NTSLabel
        Me.lbEsaldo = New NTSLabel
        Me.lbEprogr = New NTSLabel
        Me.lbEprogr5 = New NTSLabel
        Me.lbEprogr4 = New NTSLabel
        Me.lbEprogr3 = New NTSLabel
        Me.lbEprogr2 = New NTSLabel
        Me.lbEprogr1 = New NTSLabel
        Me.lbEprogr0 = New NTSLabel
        Me.lbEtotale = New NTSLabel
        Me.lbEtotcred = New NTSLabel
        Me.lbEtotdeb = New NTSLabel
        Me.edEcred = New NTSLabel
        Me.edEcred5 = New NTSTextBoxNum
        Me.edEcred4 = New NTSTextBoxNum
        Me.edEcred3 = New NTSTextBoxNum
        Me.edEcred2 = New NTSTextBoxNum
        Me.edEcred1 = New NTSTextBoxNum
        Me.edEcred0 = New NTSTextBoxNum
        Me.lbEdeb = New NTSLabel
        Me.edEdeb5 = New NTSTextBoxNum
        Me.edEdeb4 = New NTSTextBoxNum
        Me.edEdeb3 = New NTSTextBoxNum
        Me.edEdeb2 = New NTSTextBoxNum
        Me.edEdeb1 = New NTSTextBoxNum
        Me.edEdeb0 = New NTSTextBoxNum
        Me.lbEanno = New NTSLabel
        Me.lbErate = New NTSLabel
        Me.lbDescrErario = New NTSLabel
        Me.lbEtrib = New NTSLabel
        Me.edEanno5 = New NTSTextBoxNum
        Me.edEanno4 = New NTSTextBoxNum
        Me.edEanno3 = New NTSTextBoxNum
        Me.edEanno2 = New NTSTextBoxNum
        Me.edEanno1 = New NTSTextBoxNum
        Me.edEanno0 = New NTSTextBoxNum
        Me.edErate5 = New NTSTextBoxStr
        Me.edErate4 = New NTSTextBoxStr
        Me.edErate3 = New NTSTextBoxStr
        Me.edErate2 = New NTSTextBoxStr
        Me.edErate1 = New NTSTextBoxStr
        Me.edErate0 = New NTSTextBoxStr
        Me.edEtrib5 = New NTSTextBoxStr
        Me.edEtrib4 = New NTSTextBoxStr
        Me.edEtrib3 = New NTSTextBoxStr
        Me.edEtrib2 = New NTSTextBoxStr
        Me.edEtrib1 = New NTSTextBoxStr
        Me.edEtrib0 = New NTSTextBoxStr
        Me.lbSezioneErario = New NTSLabel
        Me.HScr1 = New NTSHScrollBar
        Me.VScr1 = New NTSVScrollBar
        Me.NtsTabPage2 = New NTSTabPage
        Me.pnCorpo2 = New NTSGroupBox
        Me.pnICI = New NTSGroupBox
        Me.lbIciIdOperatore = New NTSLabel
        Me.edIciIdOperatore = New NTSTextBoxStr
        Me.lbLdetr = New NTSLabel
        Me.edLdetr = New NTSTextBoxNum
        Me.lbLnote = New NTSLabel
        Me.edLnote3 = New NTSTextBoxStr
        Me.edLnote2 = New NTSTextBoxStr
        Me.edLnote1 = New NTSTextBoxStr
        Me.edLnote0 = New NTSTextBoxStr
        Me.lbLsaldo1 = New NTSLabel
        Me.lbLsaldo = New NTSLabel
        Me.lbLtotale = New NTSLabel
        Me.lbLtotcred = New NTSLabel
        Me.lbLtotdeb = New NTSLabel
        Me.lbLProgr = New NTSLabel
        Me.lbLProgr3 = New NTSLabel
        Me.lbLProgr2 = New NTSLabel
        Me.lbLProgr1 = New NTSLabel
        Me.lbLProgr0 = New NTSLabel
        Me.lbLcred = New NTSLabel
        Me.edLcred3 = New NTSTextBoxNum
        Me.edLcred2 = New NTSTextBoxNum
        Me.edLcred1 = New NTSTextBoxNum
        Me.edLcred0 = New NTSTextBoxNum
        Me.lbLdeb = New NTSLabel
        Me.edLdeb3 = New NTSTextBoxNum
        Me.edLdeb2 = New NTSTextBoxNum
        Me.edLdeb1 = New NTSTextBoxNum
        Me.edLdeb0 = New NTSTextBoxNum
        Me.lbLanno = New NTSLabel
        Me.edLanno3 = New NTSTextBoxNum
        Me.edLanno2 = New NTSTextBoxNum
        Me.edLanno1 = New NTSTextBoxNum
        Me.edLanno0 = New NTSTextBoxNum
        Me.edLrate3 = New NTSTextBoxStr
        Me.lbLrate = New NTSLabel
        Me.edLrate2 = New NTSTextBoxStr
        Me.edLrate1 = New NTSTextBoxStr
        Me.edLrate0 = New NTSTextBoxStr
        Me.lbLtrib = New NTSLabel
        Me.edLtrib3 = New NTSTextBoxStr
        Me.edLtrib2 = New NTSTextBoxStr
        Me.edLtrib1 = New NTSTextBoxStr
        Me.edLtrib0 = New NTSTextBoxStr
        Me.edLimm3 = New NTSTextBoxStr
        Me.edLimm2 = New NTSTextBoxStr
        Me.edLimm1 = New NTSTextBoxStr
        Me.lbLimm = New NTSLabel
        Me.edLimm0 = New NTSTextBoxStr
        Me.lbLsald = New NTSLabel
        Me.ckLsaldo3 = New NTSCheckBox
        Me.ckLsaldo2 = New NTSCheckBox
        Me.ckLsaldo1 = New NTSCheckBox
        Me.ckLsaldo0 = New NTSCheckBox
        Me.lbLacc = New NTSLabel
        Me.ckLacc3 = New NTSCheckBox
        Me.ckLacc2 = New NTSCheckBox
        Me.ckLacc1 = New NTSCheckBox
        Me.ckLacc0 = New NTSCheckBox
        Me.lbLvar = New NTSLabel
        Me.ckLvar3 = New NTSCheckBox
        Me.ckLvar2 = New NTSCheckBox
        Me.ckLvar1 = New NTSCheckBox
        Me.ckLvar0 = New NTSCheckBox
        Me.lbLrav = New NTSLabel
        Me.ckLrav3 = New NTSCheckBox
        Me.ckLrav2 = New NTSCheckBox
        Me.ckLrav1 = New NTSCheckBox
        Me.ckLrav0 = New NTSCheckBox
        Me.edLente3 = New NTSTextBoxStr
        Me.edLente2 = New NTSTextBoxStr
        Me.edLente1 = New NTSTextBoxStr
        Me.lbLente = New NTSLabel
        Me.edLente0 = New NTSTextBoxStr
        Me.lbSezioneICI = New NTSLabel
        Me.lbRsaldo1 = New NTSLabel
        Me.lbRsaldo = New NTSLabel
        Me.lbRtotale = New NTSLabel
        Me.lbRtotcred = New NTSLabel
        Me.lbRtotdeb = New NTSLabel
        Me.lbRnote = New NTSLabel
        Me.edRnote3 = New NTSTextBoxStr
        Me.edRnote2 = New NTSTextBoxStr
        Me.edRnote1 = New NTSTextBoxStr
        Me.edRnote0 = New NTSTextBoxStr
        Me.lbRProgr = New NTSLabel
        Me.lbRProgr3 = New NTSLabel
        Me.lbRProgr2 = New NTSLabel
        Me.lbRProgr1 = New NTSLabel
        Me.lbRProgr0 = New NTSLabel
        Me.lbRcred = New NTSLabel
        Me.edRcred3 = New NTSTextBoxNum
        Me.edRcred2 = New NTSTextBoxNum
        Me.edRcred1 = New NTSTextBoxNum
        Me.edRcred0 = New NTSTextBoxNum
        Me.lbRdeb = New NTSLabel
        Me.edRdeb3 = New NTSTextBoxNum
        Me.edRdeb2 = New NTSTextBoxNum
        Me.edRdeb1 = New NTSTextBoxNum
        Me.edRdeb0 = New NTSTextBoxNum
        Me.lbRanno = New NTSLabel
        Me.edRanno3 = New NTSTextBoxNum
        Me.edRanno2 = New NTSTextBoxNum
        Me.edRanno1 = New NTSTextBoxNum
        Me.edRanno0 = New NTSTextBoxNum
        Me.edRrate3 = New NTSTextBoxStr
        Me.lbRrate = New NTSLabel
        Me.edRrate2 = New NTSTextBoxStr
        Me.edRrate1 = New NTSTextBoxStr
        Me.edRrate0 = New NTSTextBoxStr
        Me.lbRtrib = New NTSLabel
        Me.edRtrib3 = New NTSTextBoxStr
        Me.edRtrib2 = New NTSTextBoxStr
        Me.edRtrib1 = New NTSTextBoxStr
        Me.edRtrib0 = New NTSTextBoxStr
        Me.lbRreg = New NTSLabel
        Me.edRreg3 = New NTSTextBoxStr
        Me.edRreg2 = New NTSTextBoxStr
        Me.edRreg1 = New NTSTextBoxStr
        Me.edRreg0 = New NTSTextBoxStr
        Me.lbSezioneRegioni = New NTSLabel
        Me.HScr2 = New NTSHScrollBar
        Me.VScr2 = New NTSVScrollBar
        Me.NtsTabPage3 = New NTSTabPage
        Me.pnPanel3 = New NTSGroupBox
        Me.edIderede = New NTSTextBoxStr
        Me.edCferede = New NTSTextBoxStr
        Me.lbCferede = New NTSLabel
        Me.ckErede = New NTSCheckBox
        Me.ckImpnonsol = New NTSCheckBox
        Me.lbDestrib = New NTSLabel
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnTop.SuspendLayout()
        CType(Me.fmTopLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmTopLeft.SuspendLayout()
        CType(Me.edDatpag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edDatscad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmDefinitiva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmDefinitiva.SuspendLayout()
        CType(Me.ckDefinitiva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmTopRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmTopRight.SuspendLayout()
        CType(Me.edTf_codbanc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edFirma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edCcbon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edCabbon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edAbibon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edBanc2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edCab.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edBanc1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edAbi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edConto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnBottom.SuspendLayout()
        CType(Me.tsf24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsf24.SuspendLayout()
        Me.NtsTabPage4.SuspendLayout()
        CType(Me.pnInail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnInail.SuspendLayout()
        CType(Me.edNtrib0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNtrib1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPnote1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNtrib2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPnote0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNsede0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNsede1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNsede2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNnumpos0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNnumpos1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNnumpos2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPcred1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNcc0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPcred0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNcc1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPdeb1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNcc2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPdeb0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNnum0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPannoA1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPannoA0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNnum1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNnum2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNcaus0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPannoDA1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNcaus1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPannoDA0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNcaus2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPpos1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNdeb0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNdeb1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPpos0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNdeb2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPtrib1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNcred0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPtrib0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNcred1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPsede1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNcred2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPsede0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPente0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNnote2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNnote1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNnote0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage1.SuspendLayout()
        CType(Me.pnCorpo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnCorpo1.SuspendLayout()
        CType(Me.pnErario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnErario.SuspendLayout()
        CType(Me.edInote3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edInote2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edInote1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edInote0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIcred3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIcred2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIcred1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIcred0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIdeb3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIdeb2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIdeb1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIdeb0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIannoA3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIannoA2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIannoA1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIannoA0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIannoDA3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIannoDA2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIannoDA1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIannoDA0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edImatr3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edImatr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edImatr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edImatr0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edItrib3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edItrib2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edItrib1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edItrib0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIsede3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIsede2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIsede1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edIsede0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEatto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEuff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEnote5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEnote4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEnote3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEnote2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEnote1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEnote0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEcred5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEcred4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEcred3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEcred2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEcred1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEcred0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEdeb5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEdeb4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEdeb3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEdeb2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEdeb1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEdeb0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEanno5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEanno4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEanno3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEanno2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEanno1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEanno0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edErate5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edErate4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edErate3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edErate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edErate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edErate0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEtrib5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEtrib4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEtrib3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEtrib2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEtrib1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edEtrib0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage2.SuspendLayout()
        CType(Me.pnCorpo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnCorpo2.SuspendLayout()
        CType(Me.pnICI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnICI.SuspendLayout()
        CType(Me.edIciIdOperatore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLdetr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLnote3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLnote2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLnote1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLnote0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLcred3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLcred2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLcred1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLcred0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLdeb3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLdeb2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLdeb1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLdeb0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLanno3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLanno2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLanno1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLanno0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLrate3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLrate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLrate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLrate0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLtrib3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLtrib2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLtrib1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLtrib0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLimm3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLimm2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLimm1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLimm0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLsaldo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLsaldo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLsaldo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLsaldo0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLacc3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLacc2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLacc1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLacc0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLvar3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLvar2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLvar1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLvar0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLrav3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLrav2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLrav1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLrav0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLente3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLente2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLente1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edLente0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRnote3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRnote2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRnote1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRnote0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRcred3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRcred2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRcred1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRcred0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRdeb3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRdeb2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRdeb1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRdeb0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRanno3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRanno2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRanno1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRanno0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRrate3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRrate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRrate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRrate0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRtrib3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRtrib2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRtrib1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRtrib0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRreg3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRreg2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRreg1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edRreg0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage3.SuspendLayout()
        CType(Me.pnPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPanel3.SuspendLayout()
        CType(Me.edIderede.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edCferede.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckErede.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckImpnonsol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'frmAuto
        '
        Me.frmAuto.Appearance.BackColor = System.Drawing.Color.Black
        Me.frmAuto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmAuto.Appearance.Options.UseBackColor = True
        Me.frmAuto.Appearance.Options.UseImage = True
        '
        'NtsBarManager1
        '
        Me.NtsBarManager1.AllowCustomization = False
        Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.NtsBarManager1.Form = Me
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbApri, Me.tlbSalva, Me.tlbRipristina, Me.tlbCancella, Me.tlbZoom, Me.tlbElabora, Me.tlbCredcompres, Me.tlbStampaVideo, Me.tlbStampaf24, Me.tlbStrumenti, Me.tlbImpostaStampante, Me.tlbGuida, Me.tlbEsci})
        Me.NtsBarManager1.MaxItemId = 14
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbApri), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbElabora), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCredcompres), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStrumenti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaVideo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaf24), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbNuovo
        '
        Me.tlbNuovo.Caption = "Nuovo"
        Me.tlbNuovo.Glyph = CType(resources.GetObject("tlbNuovo.Glyph"), System.Drawing.Image)
        Me.tlbNuovo.GlyphPath = ""
        Me.tlbNuovo.Id = 0
        Me.tlbNuovo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.tlbNuovo.Name = "tlbNuovo"
        Me.tlbNuovo.Visible = True
        '
        'tlbApri
        '
        Me.tlbApri.Caption = "Apri"
        Me.tlbApri.Glyph = CType(resources.GetObject("tlbApri.Glyph"), System.Drawing.Image)
        Me.tlbApri.GlyphPath = ""
        Me.tlbApri.Id = 1
        Me.tlbApri.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.tlbApri.Name = "tlbApri"
        Me.tlbApri.Visible = True
        '
        'tlbSalva
        '
        Me.tlbSalva.Caption = "Salva"
        Me.tlbSalva.Glyph = CType(resources.GetObject("tlbSalva.Glyph"), System.Drawing.Image)
        Me.tlbSalva.GlyphPath = ""
        Me.tlbSalva.Id = 2
        Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.tlbSalva.Name = "tlbSalva"
        Me.tlbSalva.Visible = True
        '
        'tlbRipristina
        '
        Me.tlbRipristina.Caption = "Ripristina"
        Me.tlbRipristina.Glyph = CType(resources.GetObject("tlbRipristina.Glyph"), System.Drawing.Image)
        Me.tlbRipristina.GlyphPath = ""
        Me.tlbRipristina.Id = 3
        Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.tlbRipristina.Name = "tlbRipristina"
        Me.tlbRipristina.Visible = True
        '
        'tlbCancella
        '
        Me.tlbCancella.Caption = "Cancella"
        Me.tlbCancella.Glyph = CType(resources.GetObject("tlbCancella.Glyph"), System.Drawing.Image)
        Me.tlbCancella.GlyphPath = ""
        Me.tlbCancella.Id = 4
        Me.tlbCancella.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.tlbCancella.Name = "tlbCancella"
        Me.tlbCancella.Visible = True
        '
        'tlbZoom
        '
        Me.tlbZoom.Caption = "Zoom"
        Me.tlbZoom.Glyph = CType(resources.GetObject("tlbZoom.Glyph"), System.Drawing.Image)
        Me.tlbZoom.GlyphPath = ""
        Me.tlbZoom.Id = 5
        Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.tlbZoom.Name = "tlbZoom"
        Me.tlbZoom.Visible = True
        '
        'tlbElabora
        '
        Me.tlbElabora.Caption = "Importa tributi da IVA/Ritenute"
        Me.tlbElabora.Glyph = CType(resources.GetObject("tlbElabora.Glyph"), System.Drawing.Image)
        Me.tlbElabora.GlyphPath = ""
        Me.tlbElabora.Id = 6
        Me.tlbElabora.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.F7 Or System.Windows.Forms.Keys.Control))
        Me.tlbElabora.Name = "tlbElabora"
        Me.tlbElabora.Visible = True
        '
        'tlbCredcompres
        '
        Me.tlbCredcompres.Caption = "Visualizza credito compensabile residuo"
        Me.tlbCredcompres.Glyph = CType(resources.GetObject("tlbCredcompres.Glyph"), System.Drawing.Image)
        Me.tlbCredcompres.GlyphPath = ""
        Me.tlbCredcompres.Id = 7
        Me.tlbCredcompres.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F7)
        Me.tlbCredcompres.Name = "tlbCredcompres"
        Me.tlbCredcompres.Visible = True
        '
        'tlbStrumenti
        '
        Me.tlbStrumenti.Caption = "Strumenti"
        Me.tlbStrumenti.Glyph = CType(resources.GetObject("tlbStrumenti.Glyph"), System.Drawing.Image)
        Me.tlbStrumenti.GlyphPath = ""
        Me.tlbStrumenti.Id = 10
        Me.tlbStrumenti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbImpostaStampante)})
        Me.tlbStrumenti.Name = "tlbStrumenti"
        Me.tlbStrumenti.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.tlbStrumenti.Visible = True
        '
        'tlbImpostaStampante
        '
        Me.tlbImpostaStampante.Caption = "Imposta Stampante"
        Me.tlbImpostaStampante.GlyphPath = ""
        Me.tlbImpostaStampante.Id = 11
        Me.tlbImpostaStampante.Name = "tlbImpostaStampante"
        Me.tlbImpostaStampante.NTSIsCheckBox = False
        Me.tlbImpostaStampante.Visible = True
        '
        'tlbStampaVideo
        '
        Me.tlbStampaVideo.Caption = "Stampa a Video"
        Me.tlbStampaVideo.Glyph = CType(resources.GetObject("tlbStampaVideo.Glyph"), System.Drawing.Image)
        Me.tlbStampaVideo.GlyphPath = ""
        Me.tlbStampaVideo.Id = 8
        Me.tlbStampaVideo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.tlbStampaVideo.Name = "tlbStampaVideo"
        Me.tlbStampaVideo.Visible = True
        '
        'tlbStampaf24
        '
        Me.tlbStampaf24.Caption = "Genera file F24 e stampa a video"
        Me.tlbStampaf24.Glyph = CType(resources.GetObject("tlbStampaf24.Glyph"), System.Drawing.Image)
        Me.tlbStampaf24.GlyphPath = ""
        Me.tlbStampaf24.Id = 9
        Me.tlbStampaf24.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.F12 Or System.Windows.Forms.Keys.Shift))
        Me.tlbStampaf24.Name = "tlbStampaf24"
        Me.tlbStampaf24.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
        Me.tlbGuida.GlyphPath = ""
        Me.tlbGuida.Id = 12
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
        Me.tlbEsci.GlyphPath = ""
        Me.tlbEsci.Id = 13
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'pnTop
        '
        Me.pnTop.AllowDrop = True
        Me.pnTop.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnTop.Appearance.Options.UseBackColor = True
        Me.pnTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnTop.Controls.Add(Me.fmTopLeft)
        Me.pnTop.Controls.Add(Me.fmDefinitiva)
        Me.pnTop.Controls.Add(Me.fmTopRight)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
    End Sub

    Friend WithEvents NtsBarManager1 As NTSBarManager
    Friend WithEvents NtsTabPage1 As NTSTabPage
    Friend WithEvents NtsTabPage2 As NTSTabPage
End Class
