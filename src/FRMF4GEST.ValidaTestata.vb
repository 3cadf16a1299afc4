' Validates the bank, account and due-date editors of the form. Each function checks one editor
' and returns True on success. On failure it restores the editor's previous value or clears the
' linked fields, then returns False. ABI, CAB and account checks call oCleGest, which hands back
' descriptions through the shared strDescr field. The transfer bank code is looked up in TABBANC
' through oMenu.ValCodiceDb. ABI should be validated before CAB, because CAB is checked against
' the current ABI and a changed ABI resets CAB to 0. If oCleGest is not set, every function
' returns False. An exception goes to GestError and the function ends with its default False.
Imports System.Data.Common
Imports SytaVan.CLN__STD
Imports SytaVan.CLD__BASE
Imports SytaVan.CLE__BASE
Imports SytaVan.CLE__CLI
Imports SytaVan.CLI__STD
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports SytaVan.CLE__APP
Imports SytaVan.ERR__BASE
Imports SytaVan.CLN__BNF0


Partial Public Class FRMF4GEST
    Inherits FRM__CHIL
  Public Overridable Function ValidaAbi() As Boolean
    Try
      If oCleGest Is Nothing Then Return False
      ' The validator fills strDescr with the bank description, which the branches below copy into
      ' edBanc1.
      If Not oCleGest.edAbi_Validated(NTSCInt(edAbi.Text), strDescr) Then
        edAbi.Text = NTSCStr(edAbi.NTSOldValue)
        Return False

      ElseIf NTSCInt(edAbi.Text) = 0 Then
        ' With ABI 0 the CAB and the branch description no longer apply, so they are reset.
        edBanc1.Text = strDescr
        edCab.Text = "0"
        edBanc2.Text = ""
      Else
        ' Resets CAB only when there was a previous value and the ABI really changed. For example,
        ' moving from 3069 to 5034 clears CAB, because the old CAB belonged to the other bank.
        If Not IsNothing(edAbi.OldEditValue) And (NTSCInt(edAbi.Text) <> NTSCInt(edAbi.OldEditValue)) Then
          edBanc1.Text = strDescr
          edCab.Text = "0"
          edBanc2.Text = ""
        End If
      End If
      Return True

    Catch ex As Exception
      GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Function

  Public Overridable Function ValidaTfcodbanc() As Boolean
    Dim dtbanc As New DataTable
    Try
      If oCleGest Is Nothing Then Return False
      ' A code of 0 means there is no transfer bank: the transfer ABI, CAB and account are cleared
      ' and the value is accepted.
      If NTSCInt(edTf_codbanc.Text) = 0 Then
        edAbibon.Text = "0"
        edCabbon.Text = "0"
        edCcbon.Text = ""
        Return True
      End If

      ' ValCodiceDb fills dtbanc. A False from the lookup itself ends validation without touching
      ' the fields.
      If Not oMenu.ValCodiceDb(NTSCInt(edTf_codbanc.Text).ToString, DittaCorrente, "TABBANC", "N", , dtbanc) Then Return False
      If dtbanc.Rows.Count = 0 Then
        oApp.MsgBoxErr(oApp.Tr(Me, 129791374957547714, "Codice banca inesistente"))
        edTf_codbanc.Text = "0"
        edAbibon.Text = "0"
        edCabbon.Text = "0"
        edCcbon.Text = ""
        Return False
      END If

      ' The bank is rejected if any of ABI, CAB, account, CIN or IBAN prefix is zero or blank. The
      ' code is reset to 0 so that no incomplete transfer data stays on the form.
      IF (NTSCInt(dtbanc.Rows(0)("tb_abi"))=0) OR      (NTSCInt(dtbanc.Rows(0)("tb_cab"))=0) OR     (NTSCStr(dtbanc.Rows(0)("tb_csbf")).Trim = "") OR      (NTSCStr(dtbanc.Rows(0)("tb_cin")).Trim="") OR      (NTSCStr(dtbanc.Rows(0)("tb_prefiban")).Trim="")Then
        oApp.MsgBoxErr(oApp.Tr(Me,129791376160011831,"Nella banca selezionata non sono compilati: ABI, CAB, CIN, C/C, IBAN"))
        edTf_codbanc.Text="0"
        edAbibon.Text="0"
        edCabbon.Text="0"
        edCcbon.Text=""
        Return false
      End If

      ' Copies the bank's ABI, CAB and account into the transfer fields, which then follow the
      ' selected bank.
      With dtbanc.Rows(0)
        edAbibon.Text = NTSCInt(.Item("tb_abi")).ToString
        edCabbon.Text = NTSCInt(.Item("tb_cab")).ToString
        edCcbon.Text = NTSCStr(.Item("tb_csbf"))
      End With
      Return True

    Catch ex As Exception
      GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
    Finally
      ' Runs on every path, including the early returns.
      dtbanc.Clear()
    End Try
  End Function


  Public Overridable Function ValidaAbibon() As Boolean
    Try
      If oCleGest Is Nothing Then Return False
      If Not oCleGest.edAbi_Validated(NTSCInt(edAbibon.Text), strDescr) Then
        edAbibon.Text = NTSCStr(edAbibon.NTSOldValue)
        Return False

      Else
        ' The transfer CAB is reset when ABI is 0 or differs from NTSOldValue. Re-confirming the
        ' same ABI keeps the CAB.
        If NTSCInt(edAbibon.Text) = 0 Or (NTSCInt(edAbibon.Text) <> NTSCInt(edAbibon.NTSOldValue)) Then
          edCabbon.Text = "0"
        End If
      End If
      Return True

    Catch ex As Exception
      GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Function
  Public Overridable Function ValidaCab() As Boolean
    Try
      If oCleGest Is Nothing Then Return False
      ' A CAB without an ABI is refused, and focus moves back to ABI so it is entered first.
      If NTSCInt(edAbi.Text) = 0 And NTSCInt(edCab.Text) <> 0 Then
        oApp.MsgBoxErr(oApp.Tr(Me, 128941074159249215, "Indicare il codice Abi prima di inserire il codice Cab."))
        edCab.Text = "0"
        edAbi.Focus()
        Return False
      End If

      If Not oCleGest.edCab_Validated(NTSCInt(edAbi.Text), NTSCInt(edCab.Text), strDescr) Then
        edCab.Text = NTSCStr(edCab.NTSOldValue)
        Return False
      Else
        ' The branch description returned by the validator goes to edBanc2.
        edBanc2.Text = strDescr
      End If
      Return True

    Catch ex As Exception
      GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Function
  Public Overridable Function ValidaCabbon() As Boolean
    Try
      If oCleGest Is Nothing Then Return False
      If NTSCInt(edAbibon.Text) = 0 And NTSCInt(edCabbon.Text) <> 0 Then
        oApp.MsgBoxErr(oApp.Tr(Me, 128941075963977455, "Indicare il codice Abi bonif. prima di inserire il codice Cab bonif."))
        edCabbon.Text = "0"
        edAbibon.Focus()
        Return False
      End If

      ' Unlike ValidaCab, no description is written for the transfer CAB.
      If Not oCleGest.edCab_Validated(NTSCInt(edAbibon.Text), NTSCInt(edCabbon.Text), strDescr) Then
        edCabbon.Text = NTSCStr(edCabbon.NTSOldValue)
        Return False
      End If
      Return True

    Catch ex As Exception
      GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Function

  Public Overridable Function ValidaConto() As Boolean
    Dim intAbi As Integer = 0, intCab As Integer = 0
    Dim strD1 As String = "", strD2 As String = ""
    Try
      If oCleGest Is Nothing Then Return False
      ' The validator is given the account plus locals for ABI, CAB and two bank descriptions,
      ' which are read below to fill the bank fields.
      If Not oCleGest.edConto_Validated(NTSCInt(edConto.Text), strDescr, intAbi, intCab, strD1, strD2) Then
        edConto.Text = NTSCStr(edConto.NTSOldValue)
        Return False
      ElseIf NTSCInt(edConto.Text) <> 0 Then
        ' With a non-zero account, the definitive option is unchecked and both it and the
        ' processing button are disabled.
        ckDefinitiva.Checked = False
        ckDefinitiva.Enabled = False
        tlbElabora.Enabled = False
        ' Bank fields are overwritten only when the account text changed. Re-confirming the same
        ' account keeps any manual edits to ABI, CAB, transfer data and signature.
        If Not (edConto.Text = NTSCStr(edConto.NTSOldValue)) Then
          edAbi.Text = intAbi.ToString
          edCab.Text = intCab.ToString
          edBanc1.Text = strD1
          edBanc2.Text = strD2
          edAbibon.Text = "0"
          edCabbon.Text = "0"
          edCcbon.Text = ""
          edFirma.Text = ""
          edTf_codbanc.Text = "0"
        End If
        lbDesconto.Text = strDescr
      Else
        ' With account 0, both controls go through GctlSetVisEnab with False instead of being set
        ' directly.
        GctlSetVisEnab(ckDefinitiva, False)
        GctlSetVisEnab(tlbElabora, False)
      End If
      Return True

    Catch ex As Exception
      GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Function

  Public Overridable Function ValidaDatscad() As Boolean
    Try
      If oCleGest Is Nothing Then Return False
      ' The date must fall inside the month and year shown in lbMese and lbAnno. With lbMese 3, a
      ' date in month 4 is rejected and the old value is restored.
      If (NTSCDate(edDatscad.Text).Month <> NTSCInt(lbMese.Text)) Or _
        (NTSCDate(edDatscad.Text).Year <> NTSCInt(lbAnno.Text)) Then
        oApp.MsgBoxErr(oApp.Tr(Me, 128941098766824620, "La data teorica di scadenza deve essere un giorno all'interno del mese/anno della delaga."))
        edDatscad.Text = NTSCStr(edDatscad.NTSOldValue)
        Return False
      End If
      Return True

    Catch ex As Exception
      GestError(ex, Me, , oApp.InfoError, oApp.ErrorLogFile, True)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Function

End Class
