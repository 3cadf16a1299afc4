' Event handlers for a form that edits F24 payment delegations, driven by a shared entity object,
' oCleGest. Load sets up controls, module flags, scroll ranges and Browse state. The toolbar
' handlers open modal dialogs that receive the same oCleGest, copy the chosen year, month and
' number back into labels, and switch the form to Editing. fStato, bNew, dRes and strFile are
' form-level state shared across handlers: strFile, for example, is chosen when a delegation is
' created and later selects the print layout. In non-Debug builds each handler wraps its body in
' Try and passes exceptions to GestError; in Debug builds they reach the caller.
Option Strict Off
Option Explicit On

Imports SytaVan.CLN__STD
Imports SytaVan.CLNfrmStd

Partial Public Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL


    ''' <summary>
    ''' Handles remote entity events; it reacts only to parts of TipoEvento, split on "|", that
    ''' start with the 10-character tag "SHOW_FILE:". Each matching part opens the file named in
    ''' e.Message, so two matching parts in one event open the same file twice.
    ''' </summary>
    Public Overrides Sub GestisciEventiEntity(sender As Object, ByRef e As NTSEventArgs)

        Dim aEventi() As String
        Dim i As Integer = 0

        ' Events not meant for this form return before reaching the base handler. The base handler
        ' runs before any tag here is checked.
        If Not Me.IsMyThrowRemoteEvent() Then
            Exit Sub
        End If
        MyBase.GestisciEventiEntity(sender, e)

#If Not Debug Then
        Dim strMsgErr As String
        Try
#End If

        ' Each tag is read as the first 10 characters of an event, so a shorter event string is
        ' ignored, and a shorter part of it matches no tag.
        If e.TipoEvento.Trim.Length < 10 Then
            Exit Sub
        End If

        ' One event string can carry several tags, for example "SHOW_FILE:|OTHER_TAG:" splits into
        ' two parts that are checked separately.
        aEventi = e.TipoEvento.Split("|")
        For i = 0 To aEventi.Length - 1
            ' Left returns the whole part when it is shorter than 10 characters, so such a part
            ' can never equal a 10-character tag.
            Select Case Microsoft.VisualBasic.Left(aEventi(i), 10)
                Case "SHOW_FILE:"
                    '  apri file passato dalla bnl4risp
                    If Not CLN__STD.IsBis Then
                        NTSProcessStart(e.Message, "")
                    Else
                        IS_ShowFileOnSbc(e.Message)
                    End If
            End Select
        Next i

#If Not Debug Then
        Catch exc As Exception
            strMsgErr = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If

    End Sub

    ''' <summary>
    ''' Does no work of its own; the body holds only the release-build error wrapper.
    ''' </summary>
    Public Sub FRMF4GEST_ActivatedFirst(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ActivatedFirst
#If Not Debug Then
        Dim strMsgErr As String
        Try

#End If

#If Not Debug Then
        Catch exc As Exception
            strMsgErr = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub

    ''' <summary>
    ''' InitControls runs first because the steps after it configure the controls it prepares.
    ''' </summary>
    Public Sub FRMF4GEST_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
#If Not Debug Then
        Dim strMsgErr As String
        Try
#End If
        InitControls()
        ' ModuliAzienda is read as a bit mask: bit 1 sets bModuloCG and bit 4 sets bModuloVE. For
        ' example, 5 sets both, 4 sets only bModuloVE and 2 sets neither. tlbElabora_ItemClick
        ' tests these flags.
        oCleGest.bModuloCG = CBool(oApp.ActKey.ModuliAzienda And 1)
        oCleGest.bModuloVE = CBool(oApp.ActKey.ModuliAzienda And 4)

        ' The unlock password setting is stored on the entity, where code that uses oCleGest can
        ' read it.
        oCleGest.strPwd = oMenu.GetSettingBus("BSF4GEST", "OPZIONI", ".", "PasswdSblocco", "UNLOCK_PASSWORD", " ", "UNLOCK_PASSWORD")

        ' Each scroll maximum is the inner panel size minus its viewport size. For example, if
        ' pnErario is 900 high and pnCorpo1 is 400, the maximum is 500, and the scroll handlers
        ' move pnErario.Top to as low as -500.
        VScr1.Maximum = pnErario.Height - pnCorpo1.Height
        VScr2.Maximum = pnICI.Height - pnCorpo2.Height
        HScr1.Maximum = pnErario.Width - pnCorpo1.Width
        HScr2.Maximum = pnICI.Width - pnCorpo2.Width

        GctlSetRoules()

        Call SetStato(OBJ__APP.ENM__STATO.Browse)

        Call oCleGest.IntestazioneDitta()

        lbDestrib.Text = ""
        lbDestrib.Visible = False
        AssegnaHandler()
        Call oCleGest.ImpostaBancaDitta()

        ' The delegation is opened from call parameters only when the form was launched with
        ' parameters and is not running in IsBis mode. Plain And evaluates both tests.
        If Not (oCallParams Is Nothing) And Not CLN__STD.IsBis Then
            Call ApriDaGest()
        End If


#If Not Debug Then
        Catch exc As Exception
            strMsgErr = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If

    End Sub


    ''' <summary>
    ''' Escape calls Close, which still goes through the unsaved-changes prompt in FormClosing.
    ''' </summary>
    Public Sub FRMF4GEST_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
#If Not Debug Then
        Try
#End If
        Select Case e.KeyCode
            Case Keys.Escape
                ' esci
                Me.Close()

        End Select
#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If

    End Sub


    ''' <summary>
    ''' While fStato is set, closing asks for confirmation. The wording depends on bNew, and
    ''' answering No cancels the close. dRes is a form-level field that tlbRipristina_ItemClick also
    ''' writes.
    ''' </summary>
    Public Sub FRMF4GEST_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
#If Not Debug Then
        Try
#End If

        If fStato Then
            If oCleGest.bNew Then
                dRes = oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 128956780172584210, "Annullare la delega che si sta inserendo?"))
            Else
                dRes = oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 128956780197709555, "Uscire senza salvare?"))
            End If

            If dRes = Windows.Forms.DialogResult.No Then
                e.Cancel = True
                Exit Sub
            End If

        End If

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub


    Public Sub VScr1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScr1.Scroll
#If Not Debug Then
        Try
#End If

        ' Maps the scroll value to a non-positive offset: Value 120 gives Top -120, and any
        ' negative result from a negative value is clamped to 0. IIf returns an Object, which is
        ' turned back into an integer through ToString and NTSCInt.
        pnErario.Top = NTSCInt(IIf((VScr1.Value * -1) > 0, 0, (VScr1.Value * -1)).ToString())

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub

    Public Sub VScr2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScr2.Scroll
#If Not Debug Then
        Try
#End If

        ' Same mapping as VScr1_Scroll, applied to pnICI.Top.
        pnICI.Top = NTSCInt(IIf((VScr2.Value * -1) > 0, 0, (VScr2.Value * -1)).ToString())

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub

    Public Sub HScr1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScr1.Scroll
#If Not Debug Then
        Try
#End If

        ' Same mapping as VScr1_Scroll, applied horizontally to pnErario.Left.
        pnErario.Left = NTSCInt(IIf((HScr1.Value * -1) > 0, 0, (HScr1.Value * -1)).ToString())

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub

    Public Sub HScr2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScr2.Scroll
#If Not Debug Then
        Try
#End If

        ' Same mapping as VScr1_Scroll, applied horizontally to pnICI.Left.
        pnICI.Left = NTSCInt(IIf((HScr2.Value * -1) > 0, 0, (HScr2.Value * -1)).ToString())

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub

    Public Sub tlbApri_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbApri.ItemClick
        Dim oForm As FRMF4SEF4 = Nothing
#If Not Debug Then
        Try
#End If
        ' bNew is cleared before the dialog opens because the dialog receives the same oCleGest.
        ' After this the entity is in open mode rather than new mode.
        oCleGest.bNew = False

        oForm = NTSNewFormModal("FRMF4SEF4")
        oForm.Init(oMenu, Nothing, DittaCorrente, Nothing)
        oForm.InitEntity(oCleGest)
        oForm.ShowDialog(Me)

        ' On cancel the current contents and state are left untouched.
        If oForm.bAnnullato Then
            Exit Sub
        End If

        Call AzzeraCampi()
        Call SetStato(OBJ__APP.ENM__STATO.Editing)
        lbAnno.Text = oForm.edAnno.Text
        lbMese.Text = oForm.nMese.ToString()
        lbProgr.Text = oForm.edNum.Text

        Call FileApri()

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' In release builds this Finally block also runs on the early Exit Sub taken after a
            ' cancelled dialog, so the dialog is disposed on every path.
            If Not (oForm Is Nothing) Then
                oForm.Dispose()
            End If
            oForm = Nothing
        End Try
#End If

    End Sub

    Public Sub tlbCancella_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick
#If Not Debug Then
        Try
#End If
        FileCancella(False)

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub

    ''' <summary>
    ''' Opens the credit-compensation dialog, preset with year, month, number and a credit amount.
    ''' Outside edit state the dialog gets the current year, month 0, number 0 and amount 0.
    ''' </summary>
    Public Sub tlbCredcompres_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCredcompres.ItemClick
        Dim nCont As Integer = 0
        Dim oForm As FRMF4CRCO = Nothing
        Dim nAnno As Integer = DateTime.Now.Year
        Dim nMese As Integer = 0
        Dim nNum As Integer = 0
        Dim dImporto As Decimal = 0

#If Not Debug Then
        Try

#End If

        If fStato Then

            ' The amount is summed only for delegations whose account code is 0. CLng throws if
            ' edConto.Text is not numeric.
            If CLng(edConto.Text) = 0 Then
                ' Erario rows 0 to 5 are reached by control name, for example edEtrib0 and
                ' edEcred0. Only rows with tribute code "6099" and a nonzero credit count, so
                ' credits of 100.50 and 20 on two such rows give 120.50.
                For nCont = 0 To 5
                    If pnErario.Controls("edEtrib" & nCont.ToString).Text = "6099" And NTSCDec(pnErario.Controls("edEcred" & nCont.ToString).Text) <> 0 Then
                        dImporto = dImporto + NTSCDec(pnErario.Controls("edEcred" & nCont.ToString).Text)
                    Else
                        ' devo aprire comunque la form per inserire un nuova compensazione
                    End If
                Next nCont

            End If

            nAnno = NTSCInt(lbAnno.Text)
            nMese = NTSCInt(lbMese.Text)
            nNum = NTSCInt(lbProgr.Text)
        End If

        oForm = NTSNewFormModal("FRMF4CRCO")
        oForm.Init(oMenu, Nothing, DittaCorrente, Nothing)
        oForm.InitEntity(oCleGest)
        oForm.nAnno = nAnno
        oForm.nMese = nMese
        oForm.nNum = nNum
        ' The sum is rounded to the number of decimals that TrovaNdec(0) returns before it is
        ' passed to the dialog.
        oForm.dImporto = ArrDbl(dImporto, oMenu.TrovaNdec(0))
        oForm.strDitta = DittaCorrente

        oForm.ShowDialog(Me)

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not (oForm Is Nothing) Then
                oForm.Dispose()
            End If
            oForm = Nothing
        End Try
#End If

    End Sub

    Public Sub tlbEsci_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick

        Call Me.Close()

    End Sub

    ''' <summary>
    ''' Help is raised by simulating an F1 key press rather than by opening help directly.
    ''' </summary>
    Public Sub tlbGuida_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick

        Call SendKeys.SendWait("{F1}")

    End Sub

    Public Sub tlbElabora_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbElabora.ItemClick
        Dim fIva As Boolean = False
        Dim fRitenute As Boolean = False
        Dim oForm As FRMF4IMPO = Nothing
#If Not Debug Then
        Try
#End If
        ' Tribute import is allowed only for delegations with account code 0. Otherwise the
        ' handler shows the message and changes nothing.
        If CLN__STD.NTSCInt(edConto.Text) <> 0 Then
            oApp.MsgBoxInfo(oApp.Tr(Me, 128956823851348525, "E' possibile importare tributi solo se il codice conto è uguale a 0 (ovvero la delega è intestata alla ditta)."))
            Exit Sub
        End If

        ' edConto is locked before the import dialog opens. The check after the import decides
        ' whether it is handed back to GctlSetVisEnab.
        edConto.Enabled = False

        oForm = NTSNewFormModal("FRMF4IMPO")
        oForm.Init(oMenu, Nothing, DittaCorrente, Nothing)
        oForm.InitEntity(oCleGest)
        oForm.nAnno = CLN__STD.NTSCInt(lbAnno.Text)
        oForm.nMese = CLN__STD.NTSCInt(lbMese.Text)
        oForm.ShowDialog(Me)

        If Not oForm.bAnnullato Then

            ' Monthly ("M") and quarterly ("T") VAT imports are independent. If both are ticked,
            ' fIva keeps only the result of the quarterly import.
            If oForm.ckIvaMen.Checked Then
                fIva = Me.ImportaTributiIva(CLN__STD.NTSCInt(oForm.edAnno.Text), CLN__STD.NTSCInt(oForm.cbPeriodo.SelectedValue), "M")
            End If

            If oForm.ckIvaTrim.Checked Then
                fIva = Me.ImportaTributiIva(CLN__STD.NTSCInt(oForm.edAnno.Text), CLN__STD.NTSCInt(oForm.cbPeriodo.SelectedValue), "T")
            End If

            If oForm.ckRitenute.Checked Then
                fRitenute = Me.ImportaTributiRitenute(CLN__STD.NTSCInt(oForm.edAnno.Text), CLN__STD.NTSCInt(oForm.cbPeriodo.SelectedValue), oForm.ckRaggruppa.Checked)
            End If

            ' Totals are recalculated only after a confirmed import dialog.
            Me.CalcolaTotali()
        End If

        ' This branch is also reached when the dialog was cancelled, because fIva and fRitenute
        ' then stay False.
        If Not fIva And Not fRitenute And oCleGest.bNew Then
            If oCleGest.bModuloCG Or oCleGest.bModuloVE Then
                Call GctlSetVisEnab(edConto, False)
            End If
        End If

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not (oForm Is Nothing) Then
                oForm.Dispose()
            End If
            oForm = Nothing
        End Try
#End If
    End Sub

    Public Sub tlbNuovo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick
        Dim nLastNum As Integer = 0
        Dim oForm As FRMF4SEF4 = Nothing
#If Not Debug Then
        Try
#End If


        ' A new delegation is refused when ControllaNumerazioni reports that the F24 numbering is
        ' out of line. nLastNum is the number the message suggests.
        If Not oCleGest.ControllaNumerazioni(nLastNum) Then
            oApp.MsgBoxInfo(oApp.Tr(Me, 129191681833578900, "Attenzione!" & ControlChars.CrLf & "La numerazione del progressivo 'F24', risulta essere non allineata con il numero dei movimenti F24 esistenti." _
                                                                     & ControlChars.CrLf & "Impossibile continuare." _
                                                                     & ControlChars.CrLf & "Aggiornare la numerazione dell'F24 (proponendo N°" + nLastNum.ToString() + " o superiore)" _
                                                                     & ControlChars.CrLf & "nel programma che gestisce le numerazioni e riprovare."))
            Exit Sub
        End If
        oCleGest.bNew = True
        oForm = NTSNewFormModal("FRMF4SEF4")
        oForm.Init(oMenu, Nothing, DittaCorrente, Nothing)
        oForm.InitEntity(oCleGest)
        oForm.ShowDialog(Me)

        If oForm.bAnnullato Then
            Exit Sub
        End If

        lbAnno.Text = oForm.edAnno.Text
        lbMese.Text = oForm.nMese.ToString()
        lbProgr.Text = oForm.edNum.Text
        ' The due date is the 16th of the chosen month: month 3 of 2014 gives "16/03/2014".
        ' Right("0" & month, 2) pads single-digit months and leaves "12" as it is.
        edDatscad.Text = "16" _
                                        & "/" _
                                        & Strings.Right("0" & lbMese.Text, 2) _
                                        & "/" _
                                        & lbAnno.Text

        ' strFile is the layout that both print handlers use. This handler is the only place in
        ' this partial class that sets it; the default is bsf42007, with ICI labels and the bank
        ' fields disabled.
        strFile = "bsf42007"
        lbSezioneICI.Text = oApp.Tr(Me, 129791378484015919, "SEZIONE ICI ED ALTRI TRIBUTI LOCALI")
        lbLdetr.Text = oApp.Tr(Me, 129791378499395956, "Detrazione ICI abitazione principale")
        NtsLabel1.Text = oApp.Tr(Me, 129791378513369991, "Posizione assicurativa")
        lbNnumpos.Text = oApp.Tr(Me, 129791378527580021, "numero")
        edTf_codbanc.Enabled = False

        Call GctlSetVisEnab(edAbibon, False)
        Call GctlSetVisEnab(edCabbon, False)
        Call GctlSetVisEnab(edCcbon, False)

        lbIciIdOperatore.Visible = False
        edIciIdOperatore.Visible = False
        edIciIdOperatore.Enabled = False

        ' VB's And binds tighter than Or, so the test reads year > 2012 Or (year = 2012 And month
        ' > 5). 2012/05 keeps bsf42007, 2012/06 gives bsf42012 with IMU labels, and 2013/07 gives
        ' bsf42013, which also shows the operator-id field.
        If NTSCInt(lbAnno.Text) > 2012 Or NTSCInt(lbAnno.Text) = 2012 And NTSCInt(lbMese.Text) > 5 Then
            strFile = "bsf42012"
            lbSezioneICI.Text = oApp.Tr(Me, 129791378554024073, "SEZIONE IMU ED ALTRI TRIBUTI LOCALI")
            lbLdetr.Text = oApp.Tr(Me, 129791378564304092, "Detrazione")
            NtsLabel1.Text = oApp.Tr(Me, 129791378573000110, "")
            lbNnumpos.Text = oApp.Tr(Me, 129791378582220128, "Codice ditta")
            Call GctlSetVisEnab(edTf_codbanc, False)
            edAbibon.Enabled = False
            edCabbon.Enabled = False
            edCcbon.Enabled = False

            If NTSCInt(lbAnno.Text) > 2013 Or NTSCInt(lbAnno.Text) = 2013 And NTSCInt(lbMese.Text) > 6 Then
                strFile = "bsf42013"
                lbIciIdOperatore.Visible = True
                edIciIdOperatore.Visible = True
                edIciIdOperatore.Enabled = True
            End If

        End If

        ' setto stato edit
        Call SetStato(OBJ__APP.ENM__STATO.Editing)
        ' Fields are cleared and rows unlocked after the form enters Editing. The header values
        ' set above live in labels and are kept, but the due date set above is assigned before
        ' AzzeraCampi.
        Call AzzeraCampi()
        Call BloccaSbloccaRiga("*", 0)

        edFirma.Text = ""
        ckErede.Checked = False
        ckDefinitiva.Checked = False
        ckImpnonsol.Checked = False

        Me.ImpostaBancaDitta()

        ' The list of ids deleted in an earlier session is reset so that it does not carry over
        ' into the new delegation.
        strIdDeleted = ""

        edDatscad.Focus()

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not (oForm Is Nothing) Then
                oForm.Dispose()
            End If
            oForm = Nothing
        End Try
#End If
    End Sub

    ''' <summary>
    ''' Unlike FormClosing, this asks for confirmation without checking fStato.
    ''' </summary>
    Public Sub tlbRipristina_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
#If Not Debug Then
        Try

#End If
        ' Edits are dropped only after confirmation. SetStato(Browse) returns the form to display
        ' state.
        If oCleGest.bNew Then
            dRes = oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 128956639618827615, "Annullare la delega che si sta inserendo?"))
        Else
            dRes = oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 128956639808046365, "Uscire senza salvare?"))
        End If

        If dRes = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' Browse state is restored only after the user confirms.
        Call SetStato(OBJ__APP.ENM__STATO.Browse)
#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub

    Public Sub tlbSalva_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
#If Not Debug Then
        Try
#End If

        ' Saving is handled entirely by FileSalva.
        Call FileSalva()

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub

    Public Sub tlbStampaf24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaf24.ItemClick
#If Not Debug Then
        Try

#End If
        ' Sends the F24 print to the printer using the layout in strFile. The only difference from
        ' tlbStampaVideo_ItemClick is the second argument, True here and False there.
        Call FileStampa(False, True, strFile)


#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub

    Public Sub tlbStampaVideo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaVideo.ItemClick
#If Not Debug Then
        Try
#End If


        ' Same call as tlbStampaf24_ItemClick but with the second argument False, so both handlers
        ' share the layout in strFile.
        Call FileStampa(False, False, strFile)

#If Not Debug Then
        Catch exc As Exception
            Dim strMsgErr As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
#End If
    End Sub
End Class
