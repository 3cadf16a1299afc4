' Sets up the controls of the F24 delegation form when InitControls runs. The toolbar gets its
' icons and tooltips first. Then each field of the header, bank, taxpayer and tax sections gets a
' label from oApp.Tr and either an NTSSetParam or an NTSSetParamTabe call. A script hook named
' InitControls runs last. Tax sections repeat row by row, with controls named by a trailing index
' (0 to 5 for ERARIO, 0 to 3 for INPS, REGIONI and ICI, 0 to 2 and 0 to 1 for the two ALTRI ENTI
' groups). The sequence is bracketed by two InitControlsBeginEndInit calls, False before and True
' after, and exceptions in between go to CLN__STD.GestError.
Imports System.Math

Partial Class FRMF4GEST
    Inherits FRM__CHIL
    'Finestra di Gestione deleghe F24

#Region " Codice generato dalla Progettazione schermo MASCHERA "


    ''' <summary>
    ''' Being Overridable, a derived form can replace this setup entirely or call the base version
    ''' and then add its own settings, which would then run after the script hook at the end of this
    ''' method.
    ''' </summary>
    Public Overridable Sub InitControls()
        ' Opens the bracket that the call with True closes at the bottom. That closing call sits
        ' after the outer Try, so it is reached both when setup finishes normally and after
        ' GestError has handled an exception, as long as GestError returns.
        InitControlsBeginEndInit(Me, False)
        ' An exception in any setup call below skips all later calls in this block and jumps to
        ' the outer Catch. Fields already configured keep their settings, and the rest keep
        ' whatever state they had.
        Try
            ' The icon paths have their own Try with an empty Catch, so a failure here is dropped
            ' and tooltips and fields are still set up. All thirteen assignments share this one
            ' block, so a throw on one of them skips every assignment after it.
            Try
                ' Each path is oApp.ChildImageDir joined with a backslash and a file name using
                ' string +. For example, a ChildImageDir of C:\img gives C:\img\new.gif. No check
                ' is made on whether the directory value already ends with a separator.
                tlbNuovo.GlyphPath = oApp.ChildImageDir + "\new.gif"
                tlbApri.GlyphPath = oApp.ChildImageDir + "\open.gif"
                tlbSalva.GlyphPath = oApp.ChildImageDir + "\save.gif"
                tlbRipristina.GlyphPath = oApp.ChildImageDir + "\restore.gif"
                tlbCancella.GlyphPath = oApp.ChildImageDir + "\delete.gif"
                tlbZoom.GlyphPath = oApp.ChildImageDir + "\zoom.gif"
                tlbElabora.GlyphPath = oApp.ChildImageDir + "\elabora.gif"
                tlbCredcompres.GlyphPath = oApp.ChildImageDir + "\visualizza.gif"
                tlbStrumenti.GlyphPath = oApp.ChildImageDir + "\options.gif"
                tlbStampaVideo.GlyphPath = oApp.ChildImageDir + "\prnscreen.gif"
                tlbStampaf24.GlyphPath = oApp.ChildImageDir + "\generafile.gif"
                tlbGuida.GlyphPath = oApp.ChildImageDir + "\help.gif"
                tlbEsci.GlyphPath = oApp.ChildImageDir + "\exit.gif"

            Catch ex As Exception
            End Try

            ' Runs after the icon block, whether that block completed or was abandoned. It is
            ' outside the inner Try, so an exception here reaches the outer handler and ends the
            ' rest of the field setup.
            tlbMain.NTSSetToolTip()

            'TESTATA F24
            edDatscad.NTSSetParam(oMenu, oApp.Tr(Me, 128938657665796215, "Data teorica scadenza"), False)
            ' The two date fields are set up the same way except for the trailing Boolean: False
            ' for the theoretical due date and True for the payment date.
            edDatpag.NTSSetParam(oMenu, oApp.Tr(Me, 128938657944870150, "Data pagamento"), True)

            'SEZIONE BANCA
            edAbi.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938658169465150, "Abi (banca prop.)"), 48)
            ' The bank section alternates call styles. edAbi, edCab, edAbibon and edCabbon go
            ' through NTSSetParamTabe with 48 or 49, while the two bank name fields use plain
            ' NTSSetParam with 50 and the account field uses 12.
            edBanc1.NTSSetParam(oMenu, oApp.Tr(Me, 128938658478127035, "Banca 1 (banca prop.)"), 50)
            edCab.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938659725156595, "Cab (banca prop.)"), 49)
            edBanc2.NTSSetParam(oMenu, oApp.Tr(Me, 128938659877754250, "Banca 2 (banca prop.)"), 50)
            edAbibon.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938660323643680, "Abi bonif."), 48)
            edCabbon.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938660509217740, "Cab bonif."), 49)
            edCcbon.NTSSetParam(oMenu, oApp.Tr(Me, 128938660835593335, "C/C bonif."), 12)
            'SEZIONE CONTRIBUENTE
            edConto.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938661366770275, "Codice cliente (0 = Ditta)"), 3)
            edFirma.NTSSetParam(oMenu, oApp.Tr(Me, 128956621977643245, "Firma"), 40)
            ' edTf_codbanc is the only control in this method given the numeric argument 62.
            ' Changing that value therefore affects this one field and no other.
            edTf_codbanc.NTSSetParamTabe(oMenu, oApp.Tr(Me, 129791372291875025, "Codice banca per addebito"), 62)

            'SEZIONE ERARIO 
            edEtrib0.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938710289654635, "Codice tributo 1 (sezione ERARIO)"), 292, True)
            ' Each ERARIO tax-code row passes 292 and True. This same pair is used by every
            ' tax-code and contribution-cause field in the INPS, REGIONI, ICI and ALTRI ENTI
            ' sections, so changing it in one section leaves the others out of step unless they
            ' are changed too.
            edEtrib1.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938710569353530, "Codice tributo 2 (sezione ERARIO)"), 292, True)
            edEtrib2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938710585270480, "Codice tributo 3 (sezione ERARIO)"), 292, True)
            edEtrib3.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938710599732445, "Codice tributo 4 (sezione ERARIO)"), 292, True)
            edEtrib4.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938710620707665, "Codice tributo 5 (sezione ERARIO)"), 292, True)
            edEtrib5.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938710636126600, "Codice tributo 6 (sezione ERARIO)"), 292, True)

            ' The instalment/region/province rows pass only a label and 6. The REGIONI and ICI
            ' instalment rows and the various sede and entity codes use the same form of call.
            edErate0.NTSSetParam(oMenu, oApp.Tr(Me, 128938711752070800, "Rateazione/Regione/Prov. 1 (sezione ERARIO)"), 6)
            edErate1.NTSSetParam(oMenu, oApp.Tr(Me, 128938711718664735, "Rateazione/Regione/Prov. 2 (sezione ERARIO)"), 6)
            edErate2.NTSSetParam(oMenu, oApp.Tr(Me, 128938711735275000, "Rateazione/Regione/Prov. 3 (sezione ERARIO)"), 6)
            edErate3.NTSSetParam(oMenu, oApp.Tr(Me, 128938711775946225, "Rateazione/Regione/Prov. 4 (sezione ERARIO)"), 6)
            edErate4.NTSSetParam(oMenu, oApp.Tr(Me, 128938711790857380, "Rateazione/Regione/Prov. 5 (sezione ERARIO)"), 6)
            edErate5.NTSSetParam(oMenu, oApp.Tr(Me, 128938711817789250, "Rateazione/Regione/Prov. 6 (sezione ERARIO)"), 6)

            ' Year fields pass "0", 4, 0 and 2099. The same four arguments recur in the REGIONI
            ' and ICI year rows, so a change to the accepted years has to be made in all fourteen
            ' year calls (six here, four in each of the other two sections).
            edEanno0.NTSSetParam(oMenu, oApp.Tr(Me, 128938713221586120, "Anno di riferimento 1 (sezione ERARIO)"), "0", 4, 0, 2099)
            edEanno1.NTSSetParam(oMenu, oApp.Tr(Me, 128938713245500605, "Anno di riferimento 2 (sezione ERARIO)"), "0", 4, 0, 2099)
            edEanno2.NTSSetParam(oMenu, oApp.Tr(Me, 128938713261554265, "Anno di riferimento 3 (sezione ERARIO)"), "0", 4, 0, 2099)
            edEanno3.NTSSetParam(oMenu, oApp.Tr(Me, 128938713276621660, "Anno di riferimento 4 (sezione ERARIO)"), "0", 4, 0, 2099)
            edEanno4.NTSSetParam(oMenu, oApp.Tr(Me, 128938713291474225, "Anno di riferimento 5 (sezione ERARIO)"), "0", 4, 0, 2099)
            edEanno5.NTSSetParam(oMenu, oApp.Tr(Me, 128938713308094255, "Anno di riferimento 6 (sezione ERARIO)"), "0", 4, 0, 2099)

            ' Every amount field on the form, debit or credit in any section plus edLdetr, passes
            ' oApp.FormatImporti followed by 13, -9999999999 and 99999999999. The display format
            ' therefore follows the single application-wide setting, not a per-field value.
            edEdeb0.NTSSetParam(oMenu, oApp.Tr(Me, 128938715417666265, "Importo a debito versato 1 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEdeb1.NTSSetParam(oMenu, oApp.Tr(Me, 128938715431923165, "Importo a debito versato 2 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEdeb2.NTSSetParam(oMenu, oApp.Tr(Me, 128938715452712850, "Importo a debito versato 3 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEdeb3.NTSSetParam(oMenu, oApp.Tr(Me, 128938715467497060, "Importo a debito versato 4 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEdeb4.NTSSetParam(oMenu, oApp.Tr(Me, 128938715481724665, "Importo a debito versato 5 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEdeb5.NTSSetParam(oMenu, oApp.Tr(Me, 128938715495307780, "Importo a debito versato 6 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' Credit rows mirror the debit rows one for one with the same index suffixes and
            ' matching numbered labels. Credit 1 sits beside debit 1, and so on through row 6.
            edEcred0.NTSSetParam(oMenu, oApp.Tr(Me, 128938716054158730, "Importo a credito compensato 1 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEcred1.NTSSetParam(oMenu, oApp.Tr(Me, 128938716069470250, "Importo a credito compensato 2 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEcred2.NTSSetParam(oMenu, oApp.Tr(Me, 128938716083414670, "Importo a credito compensato 3 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEcred3.NTSSetParam(oMenu, oApp.Tr(Me, 128938716097329795, "Importo a credito compensato 4 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEcred4.NTSSetParam(oMenu, oApp.Tr(Me, 128938716111391395, "Importo a credito compensato 5 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edEcred5.NTSSetParam(oMenu, oApp.Tr(Me, 128938716125286990, "Importo a credito compensato 6 (sezione ERARIO)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' Note fields in every section pass 255, the largest value given to any text field in
            ' this method.
            edEnote0.NTSSetParam(oMenu, oApp.Tr(Me, 128939367471098450, "Note 1 (sezione ERARIO)"), 255)
            edEnote1.NTSSetParam(oMenu, oApp.Tr(Me, 128939367497035950, "Note 2 (sezione ERARIO)"), 255)
            edEnote2.NTSSetParam(oMenu, oApp.Tr(Me, 128939367512973450, "Note 3 (sezione ERARIO)"), 255)
            edEnote3.NTSSetParam(oMenu, oApp.Tr(Me, 128939367530160950, "Note 4 (sezione ERARIO)"), 255)
            edEnote4.NTSSetParam(oMenu, oApp.Tr(Me, 128939367547660950, "Note 5 (sezione ERARIO)"), 255)
            edEnote5.NTSSetParam(oMenu, oApp.Tr(Me, 128939367561723450, "Note 6 (sezione ERARIO)"), 255)

            ' The office and deed codes are single controls, not one per row, so each holds one
            ' value for the whole ERARIO section.
            edEuff.NTSSetParam(oMenu, oApp.Tr(Me, 128938717430467125, "Codice ufficio (sezione ERARIO)"), 3)
            edEatto.NTSSetParam(oMenu, oApp.Tr(Me, 128938717657405725, "Codice atto (sezione ERARIO)"), 20)
            ' This operator identifier is set up inside the ERARIO block. It is the only text
            ' field here that passes a Boolean, True, after its numeric argument.
            edIciIdOperatore.NTSSetParam(oMenu, oApp.Tr(Me, 130173186246659232, "Identificativo operatore"), 18, True)

            'SEZIONE INPS
            edIsede0.NTSSetParam(oMenu, oApp.Tr(Me, 128938739730832995, "Codice sede 1 (sezione INPS)"), 6)
            ' The INPS section has four rows (0 to 3), against six in ERARIO. Adding a row means a
            ' new control with the next suffix and one new call in each field group of the
            ' section, each with its own numeric Tr key.
            edIsede1.NTSSetParam(oMenu, oApp.Tr(Me, 128938739745520495, "Codice sede 2 (sezione INPS)"), 6)
            edIsede2.NTSSetParam(oMenu, oApp.Tr(Me, 128938739759895495, "Codice sede 3 (sezione INPS)"), 6)
            edIsede3.NTSSetParam(oMenu, oApp.Tr(Me, 128938739773645495, "Codice sede 4 (sezione INPS)"), 6)

            ' The contribution-cause rows use NTSSetParamTabe with the same 292 and True pair as
            ' the tax-code rows elsewhere.
            edItrib0.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938740329582995, "Causale contributo 1 (sezione INPS)"), 292, True)
            edItrib1.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938740344739245, "Causale contributo 2 (sezione INPS)"), 292, True)
            edItrib2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938740360676745, "Causale contributo 3 (sezione INPS)"), 292, True)
            edItrib3.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128938740376145495, "Causale contributo 4 (sezione INPS)"), 292, True)

            ' Company registration rows pass 20, matching the position-number and position-code
            ' fields of the ALTRI ENTI groups.
            edImatr0.NTSSetParam(oMenu, oApp.Tr(Me, 128938741081770495, "Matricola INPS/codice INPS/filiale azienda 1 (sezione INPS)"), 20)
            edImatr1.NTSSetParam(oMenu, oApp.Tr(Me, 128938741097082995, "Matricola INPS/codice INPS/filiale azienda 2 (sezione INPS)"), 20)
            edImatr2.NTSSetParam(oMenu, oApp.Tr(Me, 128938741111770495, "Matricola INPS/codice INPS/filiale azienda 3 (sezione INPS)"), 20)
            edImatr3.NTSSetParam(oMenu, oApp.Tr(Me, 128938741125832995, "Matricola INPS/codice INPS/filiale azienda 4 (sezione INPS)"), 20)

            ' Period fields pass "0", 6 and 0, then an upper argument of 122099. In the mm/aaaa
            ' shape named by the label, written without the slash, that reads as month 12 and year
            ' 2099. The year-only fields stop at 2099 in the same way.
            edIannoDA0.NTSSetParam(oMenu, oApp.Tr(Me, 128938742571614245, "Da mm/aaaa 1 (sezione INPS)"), "0", 6, 0, 122099)
            edIannoDA1.NTSSetParam(oMenu, oApp.Tr(Me, 128938742586926745, "Da mm/aaaa 2 (sezione INPS)"), "0", 6, 0, 122099)
            edIannoDA2.NTSSetParam(oMenu, oApp.Tr(Me, 128938742606614245, "Da mm/aaaa 3 (sezione INPS)"), "0", 6, 0, 122099)
            edIannoDA3.NTSSetParam(oMenu, oApp.Tr(Me, 128938742624739245, "Da mm/aaaa 4 (sezione INPS)"), "0", 6, 0, 122099)

            ' The end-of-period rows take exactly the same arguments as the start-of-period rows,
            ' so nothing in these calls requires the end period to follow the start period.
            edIannoA0.NTSSetParam(oMenu, oApp.Tr(Me, 128938743228801745, "a mm/aaaa 1 (sezione INPS)"), "0", 6, 0, 122099)
            edIannoA1.NTSSetParam(oMenu, oApp.Tr(Me, 128938743243801745, "a mm/aaaa 2 (sezione INPS)"), "0", 6, 0, 122099)
            edIannoA2.NTSSetParam(oMenu, oApp.Tr(Me, 128938743257864245, "a mm/aaaa 3 (sezione INPS)"), "0", 6, 0, 122099)
            edIannoA3.NTSSetParam(oMenu, oApp.Tr(Me, 128938743273176745, "a mm/aaaa 4 (sezione INPS)"), "0", 6, 0, 122099)

            ' The INPS debit rows repeat the amount setup used in ERARIO, with only the index
            ' suffix, the Tr key and the section name in the label changing.
            edIdeb0.NTSSetParam(oMenu, oApp.Tr(Me, 128938743724739245, "Importo a debito versato 1 (sezione INPS)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edIdeb1.NTSSetParam(oMenu, oApp.Tr(Me, 128938743739426745, "Importo a debito versato 2 (sezione INPS)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edIdeb2.NTSSetParam(oMenu, oApp.Tr(Me, 128938743754426745, "Importo a debito versato 3 (sezione INPS)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edIdeb3.NTSSetParam(oMenu, oApp.Tr(Me, 128938743798645495, "Importo a debito versato 4 (sezione INPS)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The INPS credit rows pair with the debit rows above by index, 0 to 3.
            edIcred0.NTSSetParam(oMenu, oApp.Tr(Me, 128938744122707995, "Importo a credito compensato 1 (sezione INPS)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edIcred1.NTSSetParam(oMenu, oApp.Tr(Me, 128938744137239245, "Importo a credito compensato 2 (sezione INPS)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edIcred2.NTSSetParam(oMenu, oApp.Tr(Me, 128938744152395495, "Importo a credito compensato 3 (sezione INPS)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edIcred3.NTSSetParam(oMenu, oApp.Tr(Me, 128938744166301745, "Importo a credito compensato 4 (sezione INPS)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The INPS notes follow the same 255 setting as the notes of every other section.
            edInote0.NTSSetParam(oMenu, oApp.Tr(Me, 128938744998957995, "Note 1 (sezione INPS)"), 255)
            edInote1.NTSSetParam(oMenu, oApp.Tr(Me, 128938745013801745, "Note 2 (sezione INPS)"), 255)
            edInote2.NTSSetParam(oMenu, oApp.Tr(Me, 128938745027864245, "Note 3 (sezione INPS)"), 255)
            edInote3.NTSSetParam(oMenu, oApp.Tr(Me, 128938745041926745, "Note 4 (sezione INPS)"), 255)

            'SEZIONE REGIONI
            edRreg0.NTSSetParam(oMenu, oApp.Tr(Me, 128939283079791585, "Codice regione 1 (sezione REGIONI)"), 2)
            ' Region codes pass 2 and use plain NTSSetParam, not the table form used for the tax
            ' codes right after them.
            edRreg1.NTSSetParam(oMenu, oApp.Tr(Me, 128939283097456470, "Codice regione 2 (sezione REGIONI)"), 2)
            edRreg2.NTSSetParam(oMenu, oApp.Tr(Me, 128939283112699635, "Codice regione 3 (sezione REGIONI)"), 2)
            edRreg3.NTSSetParam(oMenu, oApp.Tr(Me, 128939283128177160, "Codice regione 4 (sezione REGIONI)"), 2)

            ' The REGIONI tax codes share the 292 and True setup with all other tax-code and cause
            ' fields.
            edRtrib0.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939284192484040, "Codice tributo 1 (sezione REGIONI)"), 292, True)
            edRtrib1.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939284209084540, "Codice tributo 2 (sezione REGIONI)"), 292, True)
            edRtrib2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939284225382325, "Codice tributo 3 (sezione REGIONI)"), 292, True)
            edRtrib3.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939284243115565, "Codice tributo 4 (sezione REGIONI)"), 292, True)

            ' The REGIONI instalment rows pass only 6, unlike ERARIO's combined
            ' instalment/region/province field, because the region has its own control in this
            ' section.
            edRrate0.NTSSetParam(oMenu, oApp.Tr(Me, 128939367760473450, "Rateazione 1 (sezione REGIONI)"), 6)
            edRrate1.NTSSetParam(oMenu, oApp.Tr(Me, 128939286016732515, "Rateazione 2 (sezione REGIONI)"), 6)
            edRrate2.NTSSetParam(oMenu, oApp.Tr(Me, 128939286032620170, "Rateazione 3 (sezione REGIONI)"), 6)
            edRrate3.NTSSetParam(oMenu, oApp.Tr(Me, 128939286048390645, "Rateazione 4 (sezione REGIONI)"), 6)

            ' The REGIONI years accept the same 0 to 2099 arguments as the ERARIO and ICI years.
            edRanno0.NTSSetParam(oMenu, oApp.Tr(Me, 128939286587496765, "Anno di riferimento 1 (sezione REGIONI)"), "0", 4, 0, 2099)
            edRanno1.NTSSetParam(oMenu, oApp.Tr(Me, 128939286621830505, "Anno di riferimento 2 (sezione REGIONI)"), "0", 4, 0, 2099)
            edRanno2.NTSSetParam(oMenu, oApp.Tr(Me, 128939286637132260, "Anno di riferimento 3 (sezione REGIONI)"), "0", 4, 0, 2099)
            edRanno3.NTSSetParam(oMenu, oApp.Tr(Me, 128939286653771820, "Anno di riferimento 4 (sezione REGIONI)"), "0", 4, 0, 2099)

            ' The REGIONI debit rows use the shared amount arguments, so their format follows
            ' oApp.FormatImporti like every other amount.
            edRdeb0.NTSSetParam(oMenu, oApp.Tr(Me, 128939287117511670, "Importo a debito versato 1 (sezione REGIONI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edRdeb1.NTSSetParam(oMenu, oApp.Tr(Me, 128939287132950135, "Importo a debito versato 2 (sezione REGIONI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edRdeb2.NTSSetParam(oMenu, oApp.Tr(Me, 128939287148144475, "Importo a debito versato 3 (sezione REGIONI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edRdeb3.NTSSetParam(oMenu, oApp.Tr(Me, 128939287164578970, "Importo a debito versato 4 (sezione REGIONI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The REGIONI credit rows mirror the debit rows above, index for index.
            edRcred0.NTSSetParam(oMenu, oApp.Tr(Me, 128939287853001705, "Importo a credito compensato 1 (sezione REGIONI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edRcred1.NTSSetParam(oMenu, oApp.Tr(Me, 128939287870217400, "Importo a credito compensato 2 (sezione REGIONI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edRcred2.NTSSetParam(oMenu, oApp.Tr(Me, 128939287886134350, "Importo a credito compensato 3 (sezione REGIONI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edRcred3.NTSSetParam(oMenu, oApp.Tr(Me, 128939287901924355, "Importo a credito compensato 4 (sezione REGIONI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The REGIONI notes: four rows, 255 each.
            edRnote0.NTSSetParam(oMenu, oApp.Tr(Me, 128939288403093450, "Note 1 (sezione REGIONI)"), 255)
            edRnote1.NTSSetParam(oMenu, oApp.Tr(Me, 128939288418649095, "Note 2 (sezione REGIONI)"), 255)
            edRnote2.NTSSetParam(oMenu, oApp.Tr(Me, 128939288435357010, "Note 3 (sezione REGIONI)"), 255)
            edRnote3.NTSSetParam(oMenu, oApp.Tr(Me, 128939288451244665, "Note 4 (sezione REGIONI)"), 255)

            'SEZIONE ICI
            edLente0.NTSSetParam(oMenu, oApp.Tr(Me, 128939310671261920, "Codice ente comune 1 (sezione ICI)"), 6)
            ' The ICI entity-code rows pass 6, the same value as the sede codes in INPS and ALTRI
            ' ENTI.
            edLente1.NTSSetParam(oMenu, oApp.Tr(Me, 128939310687432760, "Codice ente comune 2 (sezione ICI)"), 6)
            edLente2.NTSSetParam(oMenu, oApp.Tr(Me, 128939310703007935, "Codice ente comune 3 (sezione ICI)"), 6)
            edLente3.NTSSetParam(oMenu, oApp.Tr(Me, 128939310717313660, "Codice ente comune 4 (sezione ICI)"), 6)

            ' Each check box passes two strings after its label, S then N, and every check box in
            ' this method passes that same pair. Each ICI row has four such flags: rav, var, acc
            ' and saldo.
            ckLrav0.NTSSetParam(oMenu, oApp.Tr(Me, 128939311428967330, "Rav 1 (sezione ICI)"), "S", "N")
            ckLrav1.NTSSetParam(oMenu, oApp.Tr(Me, 128939311444073785, "Rav 2 (sezione ICI)"), "S", "N")
            ckLrav2.NTSSetParam(oMenu, oApp.Tr(Me, 128939311462890940, "Rav 3 (sezione ICI)"), "S", "N")
            ckLrav3.NTSSetParam(oMenu, oApp.Tr(Me, 128939311479823450, "Rav 4 (sezione ICI)"), "S", "N")

            ' The property-variation flags follow the same S/N pattern, one per ICI row.
            ckLvar0.NTSSetParam(oMenu, oApp.Tr(Me, 128939311878577225, "Imm var 1 (sezione ICI)"), "S", "N")
            ckLvar1.NTSSetParam(oMenu, oApp.Tr(Me, 128939311901114845, "Imm var 2 (sezione ICI)"), "S", "N")
            ckLvar2.NTSSetParam(oMenu, oApp.Tr(Me, 128939311919121505, "Imm var 3 (sezione ICI)"), "S", "N")
            ckLvar3.NTSSetParam(oMenu, oApp.Tr(Me, 128939311935575530, "Imm var 4 (sezione ICI)"), "S", "N")

            ' The advance-payment flags follow the same S/N pattern, one per ICI row.
            ckLacc0.NTSSetParam(oMenu, oApp.Tr(Me, 128939312413582045, "Acc 1 (sezione ICI)"), "S", "N")
            ckLacc1.NTSSetParam(oMenu, oApp.Tr(Me, 128939312431305520, "Acc 2 (sezione ICI)"), "S", "N")
            ckLacc2.NTSSetParam(oMenu, oApp.Tr(Me, 128939312445855370, "Acc 3 (sezione ICI)"), "S", "N")
            ckLacc3.NTSSetParam(oMenu, oApp.Tr(Me, 128939312464867825, "Acc 4 (sezione ICI)"), "S", "N")

            ' The balance flags complete the four per-row flags of the ICI section, with the same
            ' S/N pair.
            ckLsaldo0.NTSSetParam(oMenu, oApp.Tr(Me, 128939312792405455, "Saldo 1 (sezione ICI)"), "S", "N")
            ckLsaldo1.NTSSetParam(oMenu, oApp.Tr(Me, 128939312808351700, "Saldo 2 (sezione ICI)"), "S", "N")
            ckLsaldo2.NTSSetParam(oMenu, oApp.Tr(Me, 128939312823204265, "Saldo 3 (sezione ICI)"), "S", "N")
            ckLsaldo3.NTSSetParam(oMenu, oApp.Tr(Me, 128939312837588110, "Saldo 4 (sezione ICI)"), "S", "N")

            ' The property-count rows pass 5 with plain NTSSetParam, with no numeric range like
            ' the year fields have.
            edLimm0.NTSSetParam(oMenu, oApp.Tr(Me, 128939313377700025, "Num. imm. 1 (sezione ICI)"), 5)
            edLimm1.NTSSetParam(oMenu, oApp.Tr(Me, 128939313395599270, "Num. imm. 2 (sezione ICI)"), 5)
            edLimm2.NTSSetParam(oMenu, oApp.Tr(Me, 128939313411340450, "Num. imm. 3 (sezione ICI)"), 5)
            edLimm3.NTSSetParam(oMenu, oApp.Tr(Me, 128939313426066070, "Num. imm. 4 (sezione ICI)"), 5)

            ' The ICI tax codes share the 292 and True pair with the other sections.
            edLtrib0.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939314729049080, "Codice tributo 1 (sezione ICI)"), 292, True)
            edLtrib1.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939314746294070, "Codice tributo 2 (sezione ICI)"), 292, True)
            edLtrib2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939314763128930, "Codice tributo 3 (sezione ICI)"), 292, True)
            edLtrib3.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939314779241180, "Codice tributo 4 (sezione ICI)"), 292, True)

            ' The ICI instalment rows pass 6, like those in REGIONI.
            edLrate0.NTSSetParam(oMenu, oApp.Tr(Me, 128939367780317200, "Rateazione 1 (sezione ICI)"), 6)
            edLrate1.NTSSetParam(oMenu, oApp.Tr(Me, 128939367793754700, "Rateazione 2 (sezione ICI)"), 6)
            edLrate2.NTSSetParam(oMenu, oApp.Tr(Me, 128939367807035950, "Rateazione 3 (sezione ICI)"), 6)
            edLrate3.NTSSetParam(oMenu, oApp.Tr(Me, 128939367820004700, "Rateazione 4 (sezione ICI)"), 6)

            ' The ICI years repeat the 0 to 2099 arguments.
            edLanno0.NTSSetParam(oMenu, oApp.Tr(Me, 128939315605955845, "Anno di riferimento 1 (sezione ICI)"), "0", 4, 0, 2099)
            edLanno1.NTSSetParam(oMenu, oApp.Tr(Me, 128939315622575875, "Anno di riferimento 2 (sezione ICI)"), "0", 4, 0, 2099)
            edLanno2.NTSSetParam(oMenu, oApp.Tr(Me, 128939315637965515, "Anno di riferimento 3 (sezione ICI)"), "0", 4, 0, 2099)
            edLanno3.NTSSetParam(oMenu, oApp.Tr(Me, 128939315652827845, "Anno di riferimento 4 (sezione ICI)"), "0", 4, 0, 2099)

            ' The ICI debit rows use the shared amount setup.
            edLdeb0.NTSSetParam(oMenu, oApp.Tr(Me, 128939316024513040, "Importo a debito versato 1 (sezione ICI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edLdeb1.NTSSetParam(oMenu, oApp.Tr(Me, 128939316039443725, "Importo a debito versato 2 (sezione ICI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edLdeb2.NTSSetParam(oMenu, oApp.Tr(Me, 128939316054345115, "Importo a debito versato 3 (sezione ICI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edLdeb3.NTSSetParam(oMenu, oApp.Tr(Me, 128939316069637105, "Importo a debito versato 4 (sezione ICI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The ICI credit rows pair with the debit rows by index.
            edLcred0.NTSSetParam(oMenu, oApp.Tr(Me, 128939316425004985, "Importo a credito compensato 1 (sezione ICI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edLcred1.NTSSetParam(oMenu, oApp.Tr(Me, 128939316439730605, "Importo a credito compensato 2 (sezione ICI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edLcred2.NTSSetParam(oMenu, oApp.Tr(Me, 128939316454231630, "Importo a credito compensato 3 (sezione ICI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edLcred3.NTSSetParam(oMenu, oApp.Tr(Me, 128939316470617300, "Importo a credito compensato 4 (sezione ICI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The ICI notes: four rows, 255 each.
            edLnote0.NTSSetParam(oMenu, oApp.Tr(Me, 128939316873316135, "Note 1 (sezione ICI)"), 255)
            edLnote1.NTSSetParam(oMenu, oApp.Tr(Me, 128939316889096375, "Note 2 (sezione ICI)"), 255)
            edLnote2.NTSSetParam(oMenu, oApp.Tr(Me, 128939316904173535, "Note 3 (sezione ICI)"), 255)
            edLnote3.NTSSetParam(oMenu, oApp.Tr(Me, 128939316918957745, "Note 4 (sezione ICI)"), 255)

            ' A single deduction amount serves the whole ICI section, not one per row, yet it uses
            ' the same amount arguments as the row fields.
            edLdetr.NTSSetParam(oMenu, oApp.Tr(Me, 128939318805321385, "Detrazione ICI abitazione principale (sezione ICI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            'SEZIONE ALTRI ENTI
            edNtrib0.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939333346098450, "Codice tributo INAIL 1 (sezione ALTRI ENTI)"), 292, True)
            ' The first ALTRI ENTI group has three rows (0 to 2). Each row has a tax code, sede,
            ' position number, a companion field with 3, a reference number, a cause, a debit, a
            ' credit and a note.
            edNtrib1.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939333361879700, "Codice tributo INAIL 2 (sezione ALTRI ENTI)"), 292, True)
            edNtrib2.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939333382192200, "Codice tributo INAIL 3 (sezione ALTRI ENTI)"), 292, True)

            ' The sede rows pass 6, as in the INPS section.
            edNsede0.NTSSetParam(oMenu, oApp.Tr(Me, 128939334064848450, "Codice sede 1 (sezione ALTRI ENTI)"), 6)
            edNsede1.NTSSetParam(oMenu, oApp.Tr(Me, 128939334082973450, "Codice sede 2 (sezione ALTRI ENTI)"), 6)
            edNsede2.NTSSetParam(oMenu, oApp.Tr(Me, 128939334098598450, "Codice sede 3 (sezione ALTRI ENTI)"), 6)

            ' The position-number rows pass 20.
            edNnumpos0.NTSSetParam(oMenu, oApp.Tr(Me, 128939334749535950, "Numero posizione assicurativa 1 (sezione ALTRI ENTI)"), 20)
            edNnumpos1.NTSSetParam(oMenu, oApp.Tr(Me, 128939334766567200, "Numero posizione assicurativa 2 (sezione ALTRI ENTI)"), 20)
            edNnumpos2.NTSSetParam(oMenu, oApp.Tr(Me, 128939334782973450, "Numero posizione assicurativa 3 (sezione ALTRI ENTI)"), 20)

            ' Each position number has a companion control set with 3, under the same row index.
            edNcc0.NTSSetParam(oMenu, oApp.Tr(Me, 128939335137192200, "C.c. posizione assicurativa 1 (sezione ALTRI ENTI)"), 3)
            edNcc1.NTSSetParam(oMenu, oApp.Tr(Me, 128939335152504700, "C.c. posizione assicurativa 2 (sezione ALTRI ENTI)"), 3)
            edNcc2.NTSSetParam(oMenu, oApp.Tr(Me, 128939335168442200, "C.c. posizione assicurativa 3 (sezione ALTRI ENTI)"), 3)

            ' The reference-number rows pass 8.
            edNnum0.NTSSetParam(oMenu, oApp.Tr(Me, 128939336180004700, "Numero di riferimento 1 (sezione ALTRI ENTI)"), 8)
            edNnum1.NTSSetParam(oMenu, oApp.Tr(Me, 128939336197192200, "Numero di riferimento 2 (sezione ALTRI ENTI)"), 8)
            edNnum2.NTSSetParam(oMenu, oApp.Tr(Me, 128939336213754700, "Numero di riferimento 3 (sezione ALTRI ENTI)"), 8)

            ' The cause rows pass 1, the smallest value given to any field in this method.
            edNcaus0.NTSSetParam(oMenu, oApp.Tr(Me, 128939336655942200, "Causale 1 (sezione ALTRI ENTI)"), 1)
            edNcaus1.NTSSetParam(oMenu, oApp.Tr(Me, 128939336671098450, "Causale 2 (sezione ALTRI ENTI)"), 1)
            edNcaus2.NTSSetParam(oMenu, oApp.Tr(Me, 128939336686410950, "Causale 3 (sezione ALTRI ENTI)"), 1)

            ' The ALTRI ENTI debit rows use the shared amount arguments.
            edNdeb0.NTSSetParam(oMenu, oApp.Tr(Me, 128939337000942200, "Importo a debito versato 1 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edNdeb1.NTSSetParam(oMenu, oApp.Tr(Me, 128939337018442200, "Importo a debito versato 2 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edNdeb2.NTSSetParam(oMenu, oApp.Tr(Me, 128939337033442200, "Importo a debito versato 3 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The ALTRI ENTI credit rows mirror the debits for rows 0 to 2.
            edNcred0.NTSSetParam(oMenu, oApp.Tr(Me, 128939337368442200, "Importo a credito compensato 1 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edNcred1.NTSSetParam(oMenu, oApp.Tr(Me, 128939337384223450, "Importo a credito compensato 2 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edNcred2.NTSSetParam(oMenu, oApp.Tr(Me, 128939337398598450, "Importo a credito compensato 3 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The notes for the first ALTRI ENTI group: three rows, 255 each.
            edNnote0.NTSSetParam(oMenu, oApp.Tr(Me, 128939337701254700, "Note 1 (sezione ALTRI ENTI)"), 255)
            edNnote1.NTSSetParam(oMenu, oApp.Tr(Me, 128939337717973450, "Note 2 (sezione ALTRI ENTI)"), 255)
            edNnote2.NTSSetParam(oMenu, oApp.Tr(Me, 128939337734535950, "Note 3 (sezione ALTRI ENTI)"), 255)

            ' The second ALTRI ENTI group has a single entity code with suffix 0, but two rows (0
            ' and 1) of sede, cause, position, period, amounts and notes.
            edPente0.NTSSetParam(oMenu, oApp.Tr(Me, 128939355977035950, "Codice ente (sezione ALTRI ENTI)"), 6)
            edPsede0.NTSSetParam(oMenu, oApp.Tr(Me, 128939356002973450, "Codice sede 1 (sezione ALTRI ENTI)"), 6)
            edPsede1.NTSSetParam(oMenu, oApp.Tr(Me, 128939356057504700, "Codice sede 2 (sezione ALTRI ENTI)"), 6)

            ' The contribution causes of this group use the same 292 and True pair.
            edPtrib0.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939356753598450, "Causale contributo 1 (sezione ALTRI ENTI)"), 292, True)
            edPtrib1.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128939356769692200, "Causale contributo 2 (sezione ALTRI ENTI)"), 292, True)

            ' The position codes pass 20, like the INPS registration rows.
            edPpos0.NTSSetParam(oMenu, oApp.Tr(Me, 128939358136879700, "Codice posizione 1 (sezione ALTRI ENTI)"), 20)
            edPpos1.NTSSetParam(oMenu, oApp.Tr(Me, 128939358158442200, "Codice posizione 2 (sezione ALTRI ENTI)"), 20)

            ' The period rows reuse the INPS period arguments, up to 122099 (December 2099 in
            ' mm/aaaa form).
            edPannoDA0.NTSSetParam(oMenu, oApp.Tr(Me, 128939358748442200, "Da mm/aaaa 1 (sezione ALTRI ENTI)"), "0", 6, 0, 122099)
            edPannoDA1.NTSSetParam(oMenu, oApp.Tr(Me, 128939358767192200, "Da mm/aaaa 2 (sezione ALTRI ENTI)"), "0", 6, 0, 122099)

            ' The end-of-period rows have the same arguments as the start rows, so nothing here
            ' orders the two periods.
            edPannoA0.NTSSetParam(oMenu, oApp.Tr(Me, 128939359004379700, "a mm/aaaa 1 (sezione ALTRI ENTI)"), "0", 6, 0, 122099)
            edPannoA1.NTSSetParam(oMenu, oApp.Tr(Me, 128939359022348450, "a mm/aaaa 2 (sezione ALTRI ENTI)"), "0", 6, 0, 122099)

            ' The debit amounts for the second group use the shared amount setup.
            edPdeb0.NTSSetParam(oMenu, oApp.Tr(Me, 128939359490317200, "Importo a debito versato 1 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edPdeb1.NTSSetParam(oMenu, oApp.Tr(Me, 128939359507660950, "Importo a debito versato 2 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The credit amounts for the second group pair with its debit rows by index.
            edPcred0.NTSSetParam(oMenu, oApp.Tr(Me, 128939359761723450, "Importo a credito compensato 1 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)
            edPcred1.NTSSetParam(oMenu, oApp.Tr(Me, 128939359780785950, "Importo a credito compensato 2 (sezione ALTRI ENTI)"), oApp.FormatImporti, 13, -9999999999, 99999999999)

            ' The notes for the second group: two rows, 255 each.
            edPnote0.NTSSetParam(oMenu, oApp.Tr(Me, 128939360074067200, "Note 1 (sezione ALTRI ENTI)"), 255)
            edPnote1.NTSSetParam(oMenu, oApp.Tr(Me, 128939360092504700, "Note 2 (sezione ALTRI ENTI)"), 255)

            'CONTRIBUENTE AMPLIATO
            ckImpnonsol.NTSSetParam(oMenu, oApp.Tr(Me, 128939365878285950, "Anno imposta non solare"), "S", "N")
            ' The extended taxpayer block has two S/N check boxes, a fiscal-code field set with 16
            ' and an ID field set with 2. Nothing in these calls ties the two text fields to the
            ' state of ckErede.
            ckErede.NTSSetParam(oMenu, oApp.Tr(Me, 128939365858754700, "Erede, genitore, tutore, curatore fallimentare"), "S", "N")
            edCferede.NTSSetParam(oMenu, oApp.Tr(Me, 128939365824848450, "Codice Fiscale coobbligato, erede, ..."), 16)
            ' This is the last field set up before the script hook named InitControls runs with
            ' this form. The script therefore finds every control already configured, and any
            ' setting it changes overrides the values applied above.
            edIderede.NTSSetParam(oMenu, oApp.Tr(Me, 128939366242035950, "ID coobbligato, erede, ..."), 2)

            'FINE PERSONALIZZAZIONI CONTROLLI
            NTSScriptExec("InitControls", Me, Nothing)

        Catch e As Exception
            ' GestError receives the exception, the form, an empty string, the application's error
            ' info and its error log file. Any exception from the field setup or from the script
            ' hook ends here and does not reach the caller of InitControls, unless GestError
            ' itself raises one.
            CLN__STD.GestError(e, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        ' Closes the bracket opened with False at the start. It sits after the Try block, not in a
        ' Finally, so it is skipped only if GestError lets an exception escape.
        InitControlsBeginEndInit(Me, True)

    End Sub

#End Region

End Class
