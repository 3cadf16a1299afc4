' Collects the data needed to generate an F24 file for the current company: the taxpayer's
' personal details, CIN, SIA code, sending mode ('F24 on line' or 'Remote banking (CBI)') and the
' destination folder. Load uses oMenu, oApp and oCleGest, so Init and InitEntity must both have
' run before the form is shown. Load reads company data through the CLEF4GEST entity and refills
' the fields from the values saved under BSF4DF24/RECENT. On OK the inputs are checked, a file
' name is built from nAnno, nMese, nNum and DittaCorrente, and the choices are saved back.
' bAnnullato and gstrDf24NomeFile then carry the outcome out of the form.
#Region "Imports"
Imports System.IO
Imports SytaVan.CLN__STD
Imports SytaVan.CLS__LOG
Imports SytaVan.CLE__APP
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__PATB
#End Region

Public Class FRMF4DF24
    Inherits FRM__CHIL

#Region "Eventi Controls"
    Public oCallParams As CLE__CLDP                                     'Parametri di chiamata
    Public oCleGest As CLEF4GEST                                        'Entity

    ''' <summary>
    ''' Starts True and only a confirmed OK sets it to False, so closing the window any other way
    ''' leaves the run marked as cancelled.
    ''' </summary>
    Public bAnnullato As Boolean = True
    ''' <summary>
    ''' Holds the value left by oCleGest.LeggiDatiDitta in Load. When True the personal detail
    ''' fields are filled from saved settings and become mandatory in CheckSelection; when False
    ''' they are disabled and skipped.
    ''' </summary>
    Public bPersonaGiuridica As Boolean = False
    ''' <summary>
    ''' Read by FormClosing, which cancels the close while this is False. cmdPathfile sets it to
    ''' False and only OK or Annulla set it back to True, so after the folder browser has been
    ''' opened the window closes only through those two buttons.
    ''' </summary>
    Public bAllowExit As Boolean = True

    ''' <summary>
    ''' Year, month and number used only to build the output file name in cmdOK. They start at 0,
    ''' which still yields a name, for example "00_00_00_" in CBI mode.
    ''' </summary>
    Public nAnno As Integer = 0
    Public nMese As Integer = 0
    Public nNum As Integer = 0

    ''' <summary>
    ''' Each str field mirrors one saved setting or one input, read in Load and compared or restored
    ''' in later handlers. strSia is the one value that Load can get from LeggiDatiDitta instead of
    ''' from settings.
    ''' </summary>
    Public strDitta As String = ""
    Public strSia As String = ""
    Public strCF As String = ""
    Public strCognome As String = ""
    Public strNome As String = ""
    Public strSesso As String = ""
    Public strDataNascita As String = ""
    Public strComuneNascita As String = ""
    Public strProvinciaNascita As String = ""
    Public strComuneResidenza As String = ""
    Public strProvinciaResidenza As String = ""
    Public strCapResidenza As String = ""
    Public strIndirizzoResidenza As String = ""
    Public strCin As String = ""
    Public strModalitaSpedizione As String = ""
    Public strCCNonIntestato As String = ""
    Public strPathfile As String = ""
    Public strDf24ModalitaSpedizione As String = ""
    ''' <summary>
    ''' Scratch buffer shared by several methods: CheckSelection puts the folder with its separator
    ''' in it, and cmdOK then overwrites it with the CBI base name and later with the mode letter to
    ''' save. Don't rely on its value across calls.
    ''' </summary>
    Public strTmp As String = ""
    ''' <summary>
    ''' Set by cmdOK to the file name without folder or extension, for example "2024_03_000000007_X"
    ''' in F24 on line mode.
    ''' </summary>
    Public gstrDf24NomeFile As String = ""
    ''' <summary>
    ''' Shared result of the Yes/No confirmations in cmdOK and cmdAnnulla; both handlers check only
    ''' for No.
    ''' </summary>
    Public dRes As DialogResult

    'Inizializza i menu ed i controlli associati
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        'Inizializza il Menu
        oMenu = Menu
        ' The application object comes from the menu, so Menu must be a fully set up menu before
        ' Init is called.
        oApp = oMenu.App
        oCallParams = Param
        ' An explicit company code takes priority; an empty string falls back to the application's
        ' current company, and that value later becomes the file name suffix and the zoom context.
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If

        ' Cleared before InitializeComponent so that the controls are created with no document
        ' type set.
        GctlTipoDoc = ""

        'Inizializza i controlli
        InitializeComponent()

        'Dimensioni minime
        Me.MinimumSize = Me.Size

        ' Setting MinimumSize after InitializeComponent fixes the designed size as the smallest
        ' size the window can be resized to. The function always returns True.
        Return True

    End Function

    'Inizializza i controlli standard
    Public Overridable Sub InitControls()
        ' InitControlsBeginEndInit brackets the whole setup (False here, True at the end) and runs
        ' even when a parameter call throws, because the closing call sits outside the Try.
        InitControlsBeginEndInit(Me, False)
        Try

            'Casella edit di testo
            edCF.NTSSetParam(oMenu, oApp.Tr(Me, 128957722956005787, "Codice Fiscale"), 16)
            edCognome.NTSSetParam(oMenu, oApp.Tr(Me, 128957723453708307, "Cognome"), 24)
            edNome.NTSSetParam(oMenu, oApp.Tr(Me, 128957723593767702, "Nome"), 20)
            ckCCNonIntestato.NTSSetParam(oMenu, oApp.Tr(Me, 128957726727125032, "Conto corrente di pagamento NON intestato al contribuente"), "S", "N")
            edDataNascita.NTSSetParam(oMenu, oApp.Tr(Me, 128957725203322887, "Data di nascita"), True)
            optSesso0.NTSSetParam(oMenu, oApp.Tr(Me, 128957727671009932, "Maschio"), "S")
            optSesso1.NTSSetParam(oMenu, oApp.Tr(Me, 128957727761697487, "Femmina"), "S")
            edComuneNascita.NTSSetParam(oMenu, oApp.Tr(Me, 128957729185269107, "Comune o stato estero nascita"), 40)
            edProvinciaNascita.NTSSetParam(oMenu, oApp.Tr(Me, 128957729577597512, "Provincia di nascita"), 2)
            edComuneResidenza.NTSSetParam(oMenu, oApp.Tr(Me, 128957731256650202, "Comune di residenza anagrafica"), 40)
            edProvinciaResidenza.NTSSetParam(oMenu, oApp.Tr(Me, 128957759696204234, "Provincia di residenza"), 2)
            edCapResidenza.NTSSetParam(oMenu, oApp.Tr(Me, 128957759713547984, "C.A.P. di residenza"), 5)
            edIndirizzoResidenza.NTSSetParam(oMenu, oApp.Tr(Me, 128957732537554682, "Indirizzo di residenza"), 40)
            edPathfile.NTSSetParam(oMenu, oApp.Tr(Me, 128957732884387952, " NOME CARTELLA CONTENENTE IL FILE F24 GENERATO"), 0)
            edCIN.NTSSetParam(oMenu, oApp.Tr(Me, 128957733204191702, "Codice CIN"), 1)
            edSIA.NTSSetParam(oMenu, oApp.Tr(Me, 128957733347756732, "Codice SIA"), 5)
            optModalitaSpedizione1.NTSSetParam(oMenu, oApp.Tr(Me, 128957734030303707, "F24 on line"), "S")
            optModalitaSpedizione2.NTSSetParam(oMenu, oApp.Tr(Me, 128957734048242012, "Remote banking (CBI)"), "S")

            ' Forced on for the four place fields. These are the fields for which Zoom runs the
            ' municipality lookup, alongside the residence CAP.
            edComuneNascita.NTSForzaVisZoom = True
            edProvinciaNascita.NTSForzaVisZoom = True
            edComuneResidenza.NTSForzaVisZoom = True
            edProvinciaResidenza.NTSForzaVisZoom = True

            ' Runs after all the built-in setup, so anything it changes on the controls overrides
            ' the defaults set above.
            NTSScriptExec("InitControls", Me, Nothing)

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

        InitControlsBeginEndInit(Me, True)

    End Sub

    'Init delle variabili a livello form
    Public Overridable Sub InitEntity(ByVal cleGest As CLEF4GEST)
        ' Keeps the entity for Load, Zoom and the lookups, and subscribes GestisciEventiEntity to
        ' its RemoteEvent. A second call adds a second handler without removing the first.
        oCleGest = cleGest
        'Grantisce che l'Entity possa far sparare eventi
        'A questa funzione di callback
        AddHandler oCleGest.RemoteEvent, AddressOf GestisciEventiEntity
    End Sub

    'Inizializza dati del Form
    Public Overridable Sub FRMF4DF24_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Order matters: controls and rules are set up first, then LeggiDatiDitta decides the
        ' company type and may return a SIA code, and only then are fields filled and enabled to
        ' suit that type.
        Try

            'Inizzializza i controlli
            InitControls()

            'Inizializza le regole dei controlli
            GctlSetRoules()

            oCleGest.LeggiDatiDitta(bPersonaGiuridica, strSia)

            If bPersonaGiuridica Then

                ' Each personal field is read back from the last saved run under BSF4DF24/RECENT
                ' and shown in its control.
                strCF = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "CF", "", " ", "")
                edCF.Text = strCF
                strCognome = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "Cognome", "", " ", "")
                edCognome.Text = strCognome
                strNome = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "Nome", "", " ", "")
                edNome.Text = strNome
                strSesso = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "Sesso", "", " ", "")
                ' Only "M" or "F" selects an option; any other stored value leaves both sex
                ' options as designed.
                Select Case strSesso
                    Case "M"
                        optSesso0.Checked = True
                    Case "F"
                        optSesso1.Checked = True
                End Select
                strDataNascita = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "DataNascita", "", " ", "")
                edDataNascita.Text = strDataNascita
                strComuneNascita = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "ComuneNascita", "", " ", "")
                edComuneNascita.Text = strComuneNascita
                strProvinciaNascita = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "ProvinciaNascita", "", " ", "")
                edProvinciaNascita.Text = strProvinciaNascita
                strComuneResidenza = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "ComuneResidenza", "", " ", "")
                edComuneResidenza.Text = strComuneResidenza
                strProvinciaResidenza = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "ProvinciaResidenza", "", " ", "")
                edProvinciaResidenza.Text = strProvinciaResidenza
                strCapResidenza = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "CapResidenza", "", " ", "")
                edCapResidenza.Text = strCapResidenza
                strIndirizzoResidenza = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "IndirizzoResidenza", "", " ", "")
                edIndirizzoResidenza.Text = strIndirizzoResidenza
            Else
                ' For a company that is not a legal person the taxpayer block is disabled, with
                ' both labels and inputs, and CheckSelection does not require it.
                lbCF.Enabled = False
                edCF.Enabled = False
                lbCognome.Enabled = False
                edCognome.Enabled = False
                lbNome.Enabled = False
                edNome.Enabled = False
                optSesso0.Enabled = False
                optSesso1.Enabled = False
                lbDataNascita.Enabled = False
                edDataNascita.Enabled = False
                lbComuneNascita.Enabled = False
                edComuneNascita.Enabled = False
                lbProvinciaNascita.Enabled = False
                edProvinciaNascita.Enabled = False
                lbComuneResidenza.Enabled = False
                edComuneResidenza.Enabled = False
                lbProvinciaResidenza.Enabled = False
                edProvinciaResidenza.Enabled = False
                lbCapResidenza.Enabled = False
                edCapResidenza.Enabled = False
                lbIndirizzoResidenza.Enabled = False
                edIndirizzoResidenza.Enabled = False
            End If

            strCin = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "CIN", "", " ", "")
            edCIN.Text = strCin
            ' A SIA code from the company data wins. The saved value is used only when
            ' LeggiDatiDitta left strSia blank.
            If strSia.Trim = "" Then
                strSia = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "SIA", "", " ", "")
            End If
            edSIA.Text = strSia
            ' The saved mode letter picks the option: "A" or "E" select F24 on line, "K" selects
            ' remote banking, and other values select neither. "E" is passed where the other reads
            ' pass an empty string.
            strModalitaSpedizione = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "ModalitaSpedizione", "E", " ", "E")
            Select Case strModalitaSpedizione
                Case "A", "E"
                    optModalitaSpedizione1.Checked = True
                Case "K"
                    optModalitaSpedizione2.Checked = True
            End Select
            strCCNonIntestato = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "CCNonIntestato", "N", " ", "N")
            ' The check box is ticked only when the saved value is exactly "S".
            ckCCNonIntestato.Checked = (strCCNonIntestato = "S")
            ' The folder falls back to oApp.AscDir when no path has been saved; strPathfile is
            ' kept as the value CheckSelection restores when the typed folder is rejected.
            strPathfile = oMenu.GetSettingBus("BSF4DF24", "RECENT", ".", "Pathfile", oApp.AscDir, " ", oApp.AscDir)
            edPathfile.Text = strPathfile
            ' This mirrors the option change handlers, which do not run for the state set here.
            ' CBI mode keeps SIA and the check box usable, while the other mode clears SIA,
            ' unticks the box and disables both.
            If optModalitaSpedizione2.Checked Then
                GctlSetVisEnab(lbSIA, False)
                GctlSetVisEnab(edSIA, False)
                GctlSetVisEnab(ckCCNonIntestato, False)
            Else
                edSIA.Text = ""
                edSIA.Enabled = False
                lbSIA.Enabled = False
                ckCCNonIntestato.Checked = False
                ckCCNonIntestato.Enabled = False
            End If

            ' Focus goes to the first field the user must fill: the tax code when the personal
            ' block is active, the CIN otherwise.
            If bPersonaGiuridica Then
                edCF.Focus()
            Else
                edCIN.Focus()
            End If

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    'Shortcut da tastiera
    Public Overridable Sub FRMF4DF24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            ' Only a bare F5 opens the lookup; Ctrl, Alt or Shift with F5 is let through
            ' unhandled.
            If e.KeyCode = Keys.F5 And Not e.Control And Not e.Alt And Not e.Shift Then
                Call Zoom()
                e.Handled = True
            End If


        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    'Contolla che non si chiuda il form con il tasto x
    Public Overridable Sub FRMF4DF24_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Setting e.Cancel keeps the form open, whichever way the close was requested, as long
            ' as bAllowExit is False.
            If bAllowExit = False Then
                e.Cancel = True
            End If
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try


    End Sub


#End Region

#Region "Eventi grafici sulla form"

    Public Overridable Sub edCF_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edCF.Validated
        Try
            ' An empty tax code is accepted here; CheckSelection still demands one when the
            ' personal block is active.
            If edCF.Text.Trim = "" Then  ' Codice fiscale non obbligatorio
                Return
            End If

            ' When oApp.CheckCfpi rejects the text, the user is told and the control goes back to
            ' its previous value. Either way the final text is upper-cased, so a valid lower-case
            ' code is stored in upper case.
            If Not oApp.CheckCfpi(3, edCF.Text) Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964657691759365, "Attenzione!" & vbCrLf & _
                                                               "Il Codice Fiscale non è corretto." & vbCrLf & _
                                                               "Ripetere l'inserimento."))
                edCF.Text = NTSCStr(edCF.NTSOldValue)
            End If
            edCF.Text = edCF.Text.ToUpper
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same body as the F24 on line handler: SIA is emptied and disabled and the not-owned account
    ''' box is cleared and disabled.
    ''' </summary>
    Public Overridable Sub optModalitaSpedizione0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
        lbSIA.Enabled = False
        edSIA.Text = ""
        edSIA.Enabled = False
        ckCCNonIntestato.Checked = False
        ckCCNonIntestato.Enabled = False
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fires on both check and uncheck. When it unchecks because CBI was chosen, the CBI handler's
    ''' own CheckedChanged restores SIA.
    ''' </summary>
    Public Overridable Sub optModalitaSpedizione1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optModalitaSpedizione1.CheckedChanged
        Try
        lbSIA.Enabled = False
        edSIA.Text = ""
        edSIA.Enabled = False
        ckCCNonIntestato.Checked = False
        ckCCNonIntestato.Enabled = False
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables SIA and the account box with the same GctlSetVisEnab calls Load uses for CBI
    ''' mode, and puts back strSia when the box was emptied by a switch to F24 on line. A SIA typed
    ''' before the switch is lost; the loaded one comes back.
    ''' </summary>
    Public Overridable Sub optModalitaSpedizione2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optModalitaSpedizione2.CheckedChanged
        Try
        Call GctlSetVisEnab(lbSIA, False)
        Call GctlSetVisEnab(edSIA, False)
        If edSIA.Text.Trim = "" Then
            edSIA.Text = strSia
        End If
        Call GctlSetVisEnab(ckCCNonIntestato, False)
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: validate, build the name, confirm, save settings, then close.
    ''' Any failure or a No answer exits before anything is saved, and the file itself is not
    ''' written here.
    ''' </summary>
    Public Overridable Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim strNomeFile As String = ""
        Try

            ' Called ahead of CheckSelection, which reads the controls' Text.
            ValidaLastControl()

            'Controlli e messaggistica in conflitto
            If Not CheckSelection() Then Exit Sub

            If optModalitaSpedizione2.Checked Then
                ' CBI name: two-digit year, month and number with a company suffix, cut to 20
                ' characters. For example nAnno 2024, nMese 3, nNum 7 and company "X" give
                ' "24_03_07_X". Values above 99 keep only their last two digits, and a long
                ' company code is cut off.
                strTmp = Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right("".PadLeft(2, "0"c) & nAnno.ToString(), 2) & "_" & Microsoft.VisualBasic.Right("".PadLeft(2, "0"c) & nMese.ToString(), 2) & "_" & Microsoft.VisualBasic.Right("".PadLeft(2, "0"c) & nNum.ToString(), 2) & "_" & DittaCorrente, 20)
                ' A backslash is added only when the folder does not already end with one, and
                ' ".cbi" is appended; gstrDf24NomeFile keeps the name without folder or extension.
                strNomeFile = edPathfile.Text & IIf(Microsoft.VisualBasic.Right(edPathfile.Text, 1) <> "\", "\", "").ToString() & strTmp & ".cbi"
                gstrDf24NomeFile = strTmp
            Else
                ' F24 on line name: four-digit year, two-digit month, nine-digit number and the
                ' company, with no length cap. 2024, 3, 7 and "X" give "2024_03_000000007_X", and
                ' the full path gets ".F24".
                gstrDf24NomeFile = Microsoft.VisualBasic.Right("".PadLeft(4, "0"c) & nAnno.ToString(), 4) & "_" & Microsoft.VisualBasic.Right("".PadLeft(2, "0"c) & nMese.ToString(), 2) & "_" & Microsoft.VisualBasic.Right("".PadLeft(9, "0"c) & nNum.ToString(), 9) & "_" & DittaCorrente
                strNomeFile = edPathfile.Text & IIf(Microsoft.VisualBasic.Right(edPathfile.Text, 1) <> "\", "\", "").ToString() & Microsoft.VisualBasic.Right("".PadLeft(4, "0"c) & nAnno.ToString(), 4) & "_" & Microsoft.VisualBasic.Right("".PadLeft(2, "0"c) & nMese.ToString(), 2) & "_" & Microsoft.VisualBasic.Right("".PadLeft(9, "0"c) & nNum.ToString(), 9) & "_" & DittaCorrente & ".F24"
            End If
            If optModalitaSpedizione1.Checked Then
                dRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128964682643591635, "Confermare la generazione del file F24:" & vbCrLf & " --> " & strNomeFile & vbCrLf & "con modalità di spedizione 'F24 on line'?"))
            End If
            If optModalitaSpedizione2.Checked Then
                dRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128964682879972990, "Confermare la generazione del file F24:" & vbCrLf & " --> " & strNomeFile & vbCrLf & "con modalità di spedizione 'Remote banking (CBI)'?"))
            End If
            ' Only an explicit No stops here. If neither mode option is checked, no question is
            ' asked and dRes keeps its previous value.
            If dRes = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' The personal fields are saved only for a legal person, so values saved in an earlier
            ' run stay untouched otherwise. Sex is saved as "M" when the first option is checked
            ' and "F" in every other case.
            If bPersonaGiuridica Then
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "CF", edCF.Text, " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "Cognome", edCognome.Text, " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "Nome", edNome.Text, " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "Sesso", IIf(optSesso0.Checked, "M", "F").ToString(), " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "DataNascita", edDataNascita.Text, " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "ComuneNascita", edComuneNascita.Text, " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "ProvinciaNascita", edProvinciaNascita.Text, " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "ComuneResidenza", edComuneResidenza.Text, " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "ProvinciaResidenza", edProvinciaResidenza.Text, " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "CapResidenza", edCapResidenza.Text, " ", "NS.", "SSS", "...")
                oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "IndirizzoResidenza", edIndirizzoResidenza.Text, " ", "NS.", "SSS", "...")
            End If
            oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "CIN", edCIN.Text, " ", "NS.", "SSS", "...")
            ' An empty SIA is stored as a single space; on reload the Trim test in Load treats it
            ' as blank and CheckSelection rejects it in CBI mode.
            oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "SIA", IIf(edSIA.Text = "", " ", edSIA.Text).ToString(), " ", "NS.", "SSS", "...")
            ' The mode is saved as "A" or "K", both of which Load maps back to an option. With
            ' neither checked, strTmp still holds whatever the name building left in it.
            If optModalitaSpedizione1.Checked Then
                strTmp = "A"
            End If
            If optModalitaSpedizione2.Checked Then
                strTmp = "K"
            End If
            oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "ModalitaSpedizione", strTmp, " ", "NS.", "SSS", "...")
            oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "CCNonIntestato", IIf(ckCCNonIntestato.Checked, "S", "N").ToString(), " ", "NS.", "SSS", "...")
            oMenu.SaveSettingBus("BSF4DF24", "RECENT", ".", "Pathfile", edPathfile.Text, " ", "NS.", "SSS", "...")


            ' Outcome flags are set before Close so that FormClosing lets the form go and the
            ' caller sees a confirmed run.
            bAnnullato = False
            bAllowExit = True
            Me.Close()

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        Try

            ' The question names CBI or F24 after the current mode and warns that the payment form
            ' is already saved; the default button is No.
            dRes = oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 128964652938303840, "Confermare l'annullamento della creazione del file " & IIf(optModalitaSpedizione2.Checked, "CBI", "F24").ToString() & "?" & vbCrLf & "Attenzione: la delega è già stata salvata."))
            If dRes = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            'Impostazione flag annullato
            bAnnullato = True
            ' bAllowExit is reset here too, because an earlier folder browse may have set it to
            ' False.
            bAllowExit = True
            Me.Close()

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub cmdPathfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPathfile.Click
        Try
            ' From here on the X button no longer closes the form; see FormClosing.
            bAllowExit = False
            FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
            FolderBrowserDialog1.oMenu = oMenu
            FolderBrowserDialog1.ShowDialog()
            ' A blank selection, such as a cancelled dialog, keeps the current folder.
            If FolderBrowserDialog1.SelectedPath.Trim <> "" Then
                edPathfile.Text = FolderBrowserDialog1.SelectedPath
            End If

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

#End Region

#Region "Procedure del programma"

    ''' <summary>
    ''' Checks fields in a fixed order and stops at the first failure, showing a message and moving
    ''' focus there. The personal block is required only for a legal person, CIN always, SIA only in
    ''' CBI mode, and the folder must exist.
    ''' </summary>
    Public Overridable Function CheckSelection() As Boolean

        If bPersonaGiuridica Then
            If edCF.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964663963662625, "Attenzione!" & vbCrLf & _
                                                               "Il Codice Fiscale non è corretto." & vbCrLf & _
                                                               "Ripetere l'inserimento."))
                edCF.Focus()
                Return False
            ElseIf edCognome.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964664372093515, "Attenzione!" & vbCrLf & _
                                                               "Indicare un Cognome valido."))
                edCognome.Focus()
                Return False
            ElseIf edNome.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964664875157020, "Attenzione!" & vbCrLf & _
                                                               "Indicare un Nome valido."))
                edNome.Focus()
                Return False
            ElseIf edDataNascita.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964665445940800, "Attenzione!" & vbCrLf & _
                                                               "Indicare la data di nascita."))
                edDataNascita.Focus()
                Return False
            ElseIf edComuneNascita.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964665919211290, "Attenzione!" & vbCrLf & _
                                                               "Indicare un Comune/stato estero di nascita valido."))
                edComuneNascita.Focus()
                Return False
            ElseIf edProvinciaNascita.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964666307946175, "Attenzione!" & vbCrLf & _
                                                               "Indicare una Provincia di nascita valida."))
                edProvinciaNascita.Focus()
                Return False
            ElseIf edComuneResidenza.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964666880663425, "Attenzione!" & vbCrLf & _
                                                               "Indicare un Comune di residenza valido."))
                edComuneResidenza.Focus()
                Return False
            ElseIf edProvinciaResidenza.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964667409360055, "Attenzione!" & vbCrLf & _
                                                               "Indicare una Provincia di residenza valida."))
                edProvinciaResidenza.Focus()
                Return False
            ElseIf edCapResidenza.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964668260584870, "Attenzione!" & vbCrLf & _
                                                               "Indicare un C.A.P. di residenza valido."))
                edCapResidenza.Focus()
                Return False
            ElseIf edIndirizzoResidenza.Text.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964668577927840, "Attenzione!" & vbCrLf & _
                                                               "Indicare un Indirizzo di residenza valido."))
                edIndirizzoResidenza.Focus()
                Return False
            End If
        End If
        ' Blank here means empty after trimming, so a field holding only spaces fails the same way
        ' as an empty one.
        If edCIN.Text.Trim = "" Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128964668963938290, "Attenzione!" & vbCrLf & _
                                                           "Indicare un CIN valido."))
            edCIN.Focus()
            Return False
        ElseIf optModalitaSpedizione2.Checked And edSIA.Text.Trim = "" Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128964669389213805, "Attenzione!" & vbCrLf & _
                                                           "Indicare un Codice SIA valido."))
            edSIA.Focus()
            Return False
        ElseIf edPathfile.Text.Trim = "" Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128964670071767775, "Attenzione!" & vbCrLf & _
                                                           "Indicare una cartella per file F24 valida."))
            edPathfile.Text = strPathfile
            edPathfile.Focus()
            Return False
        Else
            ' AddDirSep works on the copy in strTmp, so the text in edPathfile is left as typed
            ' and cmdOK adds its own separator.
            strTmp = edPathfile.Text
            AddDirSep(strTmp)
            If strTmp.Trim = "" Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964673044077535, "Attenzione!" & vbCrLf & _
                                                               "Nome cartella per file F24 obbligatorio."))
                edPathfile.Text = strPathfile
                edPathfile.Focus()
                Return False
            ElseIf Not Directory.Exists(strTmp) Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128964674652421860, "Percorso |" & edPathfile.Text.ToUpper & "| non trovato."))
                edPathfile.Text = strPathfile
                edPathfile.Focus()
                Return False
            End If
        End If

        Return True

    End Function

    'Gestione e filtri delle richieste dei files di zoom
    Public Overridable Sub Zoom()
        ' Each call creates a new CLE__PATB and passes it to the lookup.
        Dim struttura As CLE__PATB
        Dim ctlCurrent As Control
        Dim strComune As String = ""
        Dim strProvincia As String = ""
        Dim strCAP As String = ""


        'ASSEGNO LA STRUTTURA DI COMODO
        struttura = New CLE__PATB

        Try
            ' Without a focused control there is nothing to fill or refocus, so the lookup is
            ' skipped.
            ctlCurrent = NTSFindControlFocused(Me)
            If ctlCurrent Is Nothing Then
                Exit Sub
            End If

            'I metodi Zoomxxx passano il cod ditta usato alla ParsNumASAttr nello zoom
            If edComuneNascita.Focused Or edProvinciaNascita.Focused Then
                NTSZOOM.ZoomStrIn("ZOOMCOMUNI", DittaCorrente, struttura)

                ' A blank lookup result, such as a cancelled zoom, changes nothing. A code that
                ' RitornaDatiComune does not confirm also leaves the fields untouched.
                If NTSZOOM.strIn.Trim <> "" Then
                    If oCleGest.RitornaDatiComune(NTSZOOM.strIn.Trim, strComune, strProvincia, strCAP) Then
                        edComuneNascita.Text = strComune
                        edProvinciaNascita.Text = strProvincia
                    End If
                End If
            ElseIf edComuneResidenza.Focused Or edProvinciaResidenza.Focused Or edCapResidenza.Focused Then
                NTSZOOM.ZoomStrIn("ZOOMCOMUNI", DittaCorrente, struttura)

                If NTSZOOM.strIn.Trim <> "" Then
                    If oCleGest.RitornaDatiComune(NTSZOOM.strIn.Trim, strComune, strProvincia, strCAP) Then
                        edComuneResidenza.Text = strComune
                        edProvinciaResidenza.Text = strProvincia
                        edCapResidenza.Text = strCAP
                    End If
                End If
            End If

            'Rimette il fuoco sul controllo in uso
            ctlCurrent.Focus()

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region


End Class
