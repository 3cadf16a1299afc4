' Holds the shared procedures of a form whose data lives in oCleGest: section totals computed from
' debit and credit text boxes, the company's bank data, the toolbar and panel state, the check of
' a tax code field, the assignment of a progressive number and deletion. Every method catches its
' own exceptions and passes them to GestError, so a failure shows up there instead of reaching the
' caller. FileCancella calls SetStato to return the form to the Browse state after a deletion the
' user confirmed.
Imports System
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports SytaVan.CLN__STD
Imports SytaVan.CLDLAYOUTMOD
Imports SytaVan.CLN__SQL
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__STD
Imports SytaVan.CLE__STM
Imports SytaVan.CLE__APP
Imports DevExpress.XtraEditors

Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

#Region " Codice "

    ''' <summary>
    ''' Sums each section's debit and credit rows by building control names from a prefix plus a row
    ''' index, for example edEdeb0 to edEdeb5, and rounds after every addition to oMenu.TrovaNdec(0)
    ''' decimals. Each section balance is debit minus credit. For example, Erario debits of 100 and
    ''' 20 with a credit of 30 give totals of 120 and 30 and a balance of 90.
    ''' </summary>
    Public Overridable Sub CalcolaTotali()
        Try

            Dim dTmp As Decimal
            Dim dTmp1 As Decimal
            Dim dTmp2 As Decimal
            dTmp2 = 0
            dTmp = 0
            dTmp1 = 0
            'calcolo saldi e subtotali
            'ERARIO
            For i = 0 To 5
                ' The loop bound must match the number of named controls on the panel. If
                ' Controls.Item finds no control by that name it returns Nothing, and reading Text
                ' throws. The Catch then leaves this and all later labels unchanged.
                dTmp = ArrDbl(dTmp + NTSCDec(Me.pnErario.Controls.Item("edEdeb" & i.ToString).Text), oMenu.TrovaNdec(0))
                dTmp1 = ArrDbl(dTmp1 + NTSCDec(Me.pnErario.Controls.Item("edEcred" & i.ToString).Text), oMenu.TrovaNdec(0))
            Next i
            Me.lbEtotdeb.Text = dTmp.ToString
            Me.lbEtotcred.Text = dTmp1.ToString
            Me.lbEsaldo.Text = ArrDbl(dTmp - dTmp1, oMenu.TrovaNdec(0)).ToString
            ' The grand total is seeded from the balance read back from the label, so it adds the
            ' rounded displayed value rather than an unrounded one.
            dTmp2 = NTSCDec(Me.lbEsaldo.Text)
            dTmp = 0
            dTmp1 = 0
            'INPS
            dTmp = 0
            dTmp1 = 0
            For i = 0 To 3
                ' The INPS rows also sit on pnErario, under the edIdeb and edIcred
                ' names.
                dTmp = ArrDbl(dTmp + NTSCDec(Me.pnErario.Controls.Item("edIdeb" & i.ToString).Text), oMenu.TrovaNdec(0))
                dTmp1 = ArrDbl(dTmp1 + NTSCDec(Me.pnErario.Controls.Item("edIcred" & i.ToString).Text), oMenu.TrovaNdec(0))
            Next i
            Me.lbItotdeb.Text = dTmp.ToString
            Me.lbItotcred.Text = dTmp1.ToString
            Me.lbIsaldo.Text = ArrDbl(dTmp - dTmp1, oMenu.TrovaNdec(0)).ToString
            ' Each further section balance is added to the grand total in the same way, again
            ' taken from its label after rounding.
            dTmp2 = ArrDbl(dTmp2 + NTSCDec(Me.lbIsaldo.Text), oMenu.TrovaNdec(0))
            'REGIONI
            dTmp = 0
            dTmp1 = 0
            For i = 0 To 3
                dTmp = ArrDbl(dTmp + NTSCDec(Me.pnICI.Controls.Item("edRdeb" & i.ToString).Text), oMenu.TrovaNdec(0))
                dTmp1 = ArrDbl(dTmp1 + NTSCDec(Me.pnICI.Controls.Item("edRcred" & i.ToString).Text), oMenu.TrovaNdec(0))
            Next i
            Me.lbRtotdeb.Text = dTmp.ToString
            Me.lbRtotcred.Text = dTmp1.ToString
            Me.lbRsaldo.Text = ArrDbl(dTmp - dTmp1, oMenu.TrovaNdec(0)).ToString
            dTmp2 = ArrDbl(dTmp2 + NTSCDec(Me.lbRsaldo.Text), oMenu.TrovaNdec(0))
            'LOCALE
            dTmp = 0
            dTmp1 = 0
            For i = 0 To 3
                ' The local tax rows share pnICI with the Regioni rows, under different name prefixes.
                dTmp = ArrDbl(dTmp + NTSCDec(Me.pnICI.Controls.Item("edLdeb" & i.ToString).Text), oMenu.TrovaNdec(0))
                dTmp1 = ArrDbl(dTmp1 + NTSCDec(Me.pnICI.Controls.Item("edLcred" & i.ToString).Text), oMenu.TrovaNdec(0))
            Next i
            Me.lbLtotdeb.Text = dTmp.ToString
            Me.lbLtotcred.Text = dTmp1.ToString
            Me.lbLsaldo.Text = ArrDbl(dTmp - dTmp1, oMenu.TrovaNdec(0)).ToString
            dTmp2 = ArrDbl(dTmp2 + NTSCDec(Me.lbLsaldo.Text), oMenu.TrovaNdec(0))
            'INAIL
            dTmp = 0
            dTmp1 = 0
            ' INAIL has three rows (0 to 2) and the other entities two (0 to 1). Both groups sit
            ' on pnInail under different prefixes.
            For i = 0 To 2
                dTmp = ArrDbl(dTmp + NTSCDec(Me.pnInail.Controls.Item("edNdeb" & i.ToString).Text), oMenu.TrovaNdec(0))
                dTmp1 = ArrDbl(dTmp1 + NTSCDec(Me.pnInail.Controls.Item("edNcred" & i.ToString).Text), oMenu.TrovaNdec(0))
            Next i
            Me.lbNtotdeb.Text = dTmp.ToString
            Me.lbNtotcred.Text = dTmp1.ToString
            Me.lbNsaldo.Text = ArrDbl(dTmp - dTmp1, oMenu.TrovaNdec(0)).ToString
            dTmp2 = ArrDbl(dTmp2 + NTSCDec(Me.lbNsaldo.Text), oMenu.TrovaNdec(0))
            'ALTRI ENTI
            dTmp = 0
            dTmp1 = 0
            For i = 0 To 1
                ' The other entities' rows share pnInail with the INAIL rows.
                dTmp = ArrDbl(dTmp + NTSCDec(Me.pnInail.Controls.Item("edPdeb" & i.ToString).Text), oMenu.TrovaNdec(0))
                dTmp1 = ArrDbl(dTmp1 + NTSCDec(Me.pnInail.Controls.Item("edPcred" & i.ToString).Text), oMenu.TrovaNdec(0))
            Next i
            Me.lbPtotdeb.Text = dTmp.ToString
            Me.lbPtotcred.Text = dTmp1.ToString
            Me.lbPsaldo.Text = ArrDbl(dTmp - dTmp1, oMenu.TrovaNdec(0)).ToString
            dTmp2 = ArrDbl(dTmp2 + NTSCDec(Me.lbPsaldo.Text), oMenu.TrovaNdec(0))
            Me.lbDestotale.Text = dTmp2.ToString
            ' A negative grand total is shown on red. Any other value resets the background to
            ' transparent, so the red clears once the total is corrected. For example, balances of
            ' 90 and -120 give -30, which is shown in red.
            If dTmp2 < 0 Then Me.lbDestotale.BackColor = Color.Red Else Me.lbDestotale.BackColor = Color.Transparent
        Catch ex As Exception
            Dim strMessaggio As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the company's ABI, CAB and bank description from oCleGest. The second group of bank
    ''' fields is filled only while edTf_codbanc is enabled. Otherwise it is forced to zero or empty
    ''' text so no earlier values remain.
    ''' </summary>
    Public Overridable Sub ImpostaBancaDitta()
        Try
            Me.edAbi.Text = Me.oCleGest.lAbi.ToString
            Me.edCab.Text = Me.oCleGest.lCab.ToString
            Me.edBanc1.Text = Me.oCleGest.strBanc1
            Me.edBanc2.Text = Me.oCleGest.strBanc2
            If Me.edTf_codbanc.Enabled Then
                Me.edTf_codbanc.Text = Me.oCleGest.nCodbanc.ToString
                Me.edAbibon.Text = Me.oCleGest.lAbibon.ToString
                Me.edCabbon.Text = Me.oCleGest.lCabbon.ToString
                Me.edCcbon.Text = Me.oCleGest.strCcbon
            Else
                Me.edAbibon.Text = "0"
                Me.edCabbon.Text = "0"
                Me.edCcbon.Text = ""
                Me.edTf_codbanc.Text = "0"
            End If
        Catch ex As Exception
            Dim strMessaggio As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' fStato records whether the form is operational: False in Browse, True in Editing. Browse
    ''' also hides pnTop and pnBottom, and Editing shows them again.
    ''' </summary>
    Public Overridable Sub SetStato(ByVal nStato As Integer)
        Try

            ' Only Browse (initial) and Editing (operational) are handled; any other value leaves
            ' the toolbar and panels unchanged.
            Select Case nStato
                Case OBJ__APP.ENM__STATO.Browse
                    'imposta stato INIZIALE
                    Me.fStato = False
                    GctlSetVisEnab(Me.tlbNuovo, False)
                    GctlSetVisEnab(Me.tlbApri, False)
                    Me.tlbSalva.Enabled = False
                    Me.tlbRipristina.Enabled = False
                    Me.tlbCancella.Enabled = False
                    Me.tlbZoom.Enabled = False
                    Me.tlbElabora.Enabled = False
                    Me.tlbStampaVideo.Enabled = False
                    Me.tlbStampaf24.Enabled = False
                    Me.pnTop.Visible = False
                    Me.pnBottom.Visible = False
                Case OBJ__APP.ENM__STATO.Editing
                    'imposta stato OPERATIVO
                    Me.fStato = True
                    Me.tlbNuovo.Enabled = False
                    Me.tlbApri.Enabled = False
                    GctlSetVisEnab(Me.tlbSalva, False)
                    GctlSetVisEnab(Me.tlbRipristina, False)
                    ' Delete is offered only for a form that is already stored; for a new one it
                    ' keeps the disabled state set by Browse.
                    If Me.oCleGest.bNew = False Then GctlSetVisEnab(Me.tlbCancella, False)
                    GctlSetVisEnab(Me.tlbZoom, False)
                    GctlSetVisEnab(Me.tlbElabora, False)
                    GctlSetVisEnab(Me.tlbStampaVideo, False)
                    GctlSetVisEnab(Me.tlbStampaf24, False)
                    GctlSetVisEnab(Me.pnBottom, True)
                    GctlSetVisEnab(Me.pnTop, True)
            End Select

        Catch ex As Exception
            Dim strMessaggio As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' The row index is the last character of the sender's name, so these text boxes must end in a
    ''' single digit, which limits rows to 0 to 9. The index is worked out before the oCleGest
    ''' check, so it is updated even when validation is skipped.
    ''' </summary>
    Public Overridable Sub ValidaCampo(ByVal sender As Object, ByVal strTipo As String)
        Try
            'controllo validità codice tributo
            Me.strNome = CType(sender, NTSTextBoxStr).Name
            Me.i = NTSCInt(Me.strNome.Substring(Me.strNome.Length - 1))
            If Me.oCleGest Is Nothing Then Exit Sub
            ' The code is uppercased before it is checked. If edCodtrib_Validated rejects it, the
            ' field is emptied. BloccaSbloccaRiga still runs afterwards, so the row's locking
            ' follows the new content, empty or not.
            CType(sender, NTSTextBoxStr).Text = CType(sender, NTSTextBoxStr).Text.ToUpper
            If Me.oCleGest.edCodtrib_Validated(CType(sender, NTSTextBoxStr).Text) = False Then CType(sender, NTSTextBoxStr).Text = ""
            'blocco sblocco campi
            Me.BloccaSbloccaRiga(strTipo, Me.i)
        Catch ex As Exception
            Dim strMessaggio As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the current counter for the keys "F4", " " and 0 into lProgr, then returns the value
    ''' AggNuma gives for the same keys. If either call throws, the function returns its default of
    ''' 0. The cursor is reset in both cases.
    ''' </summary>
    Public Overridable Function AssegnaProgressivo() As Integer
        Try
            Me.lProgr = Me.oCleGest.LegNuma("F4", " ", 0)
            Return Me.oCleGest.AggNuma("F4", " ", 0)
        Catch ex As Exception
            Dim strMessaggio As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' With bPerSalva True there is no confirmation, and strIdDeleted and the form state are left
    ''' as they are. The result is True only when the deletion call completes. A No answer or an
    ''' exception returns False, the function's default.
    ''' </summary>
    Public Overridable Function FileCancella(ByVal bPerSalva As Boolean) As Boolean
        Try
            Try
                'chiede conferma della cancellazione
                If bPerSalva = False Then
                    Me.dRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128955817143904593, "Cancellare definitivamente la delega?"))
                    If Me.dRes = DialogResult.No Then Return False
                End If
                'cancella delega
                Me.oCleGest.FileCancella(bPerSalva, Me.strIdDeleted, NTSCInt(Me.lbAnno.Text), NTSCInt(Me.lbMese.Text), NTSCInt(Me.lbProgr.Text))
                If bPerSalva = False Then
                    ' After a deletion the user confirmed, strIdDeleted is cleared and the form
                    ' goes back to Browse, which disables every action button.
                    Me.strIdDeleted = ""
                    Me.SetStato(OBJ__APP.ENM__STATO.Browse)
                End If
                FileCancella = True
            Catch ex As Exception
                Dim strMessaggio As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
            End Try
        Finally
            ' The outer Finally resets the cursor on every exit path, including the early Return
            ' when the user answers No.
            Me.Cursor = Cursors.Default
        End Try
    End Function
#End Region

End Class
