' Wires Validated handlers onto the row edit boxes of the form, and resets those boxes and the
' related header fields to an empty state. Each row control is found by joining a name prefix and
' a row index, then looking it up in the panel that holds it: pnErario holds the erario and INPS
' rows, pnICI the regional and local rows, and pnInail the INAIL and other-entity rows.
' AssegnaHandler and AzzeraCampi both rely on the same names and row counts, so adding or renaming
' a row control means changing both. Each method catches any exception and passes it to
' CLN__STD.GestError.
Partial Public Class FRMF4GEST
  Inherits FRM__CHIL

  ''' <summary>
  ''' Each call adds another subscription, so calling this twice makes every handler run twice on
  ''' each validation. The loop bounds give six, four, four, four, three and two rows per section,
  ''' and they must match the controls that exist.
  ''' </summary>
  Public Overridable Sub AssegnaHandler()
    Try
      'Trib erario
      For i = 0 To 5
        ' A missing control name yields Nothing and AddHandler on it throws, and a control of
        ' another type makes DirectCast throw. In either case the catch ends the method, and every
        ' row after that point is left without handlers.
        AddHandler DirectCast(Me.pnErario.Controls("edEtrib" + i.ToString), NTSTextBoxStr).Validated, AddressOf edEtrib_Validated
        AddHandler DirectCast(Me.pnErario.Controls("edEanno" + i.ToString), NTSTextBoxNum).Validated, AddressOf edEanno_Validated
        AddHandler DirectCast(Me.pnErario.Controls("edEdeb" + i.ToString), NTSTextBoxNum).Validated, AddressOf edEdeb_Validated
        AddHandler DirectCast(Me.pnErario.Controls("edEcred" + i.ToString), NTSTextBoxNum).Validated, AddressOf edEcred_Validated
      Next

      'Trib INPS
      For i = 0 To 3
        ' The INPS rows sit in pnErario, not in pnICI.
        AddHandler DirectCast(Me.pnErario.Controls("edItrib" + i.ToString), NTSTextBoxStr).Validated, AddressOf edItrib_Validated
        AddHandler DirectCast(Me.pnErario.Controls("edIannoDA" + i.ToString), NTSTextBoxNum).Validated, AddressOf edIannoDA_Validated
        AddHandler DirectCast(Me.pnErario.Controls("edIannoA" + i.ToString), NTSTextBoxNum).Validated, AddressOf edIannoA_Validated
        AddHandler DirectCast(Me.pnErario.Controls("edIdeb" + i.ToString), NTSTextBoxNum).Validated, AddressOf edIdeb_Validated
        AddHandler DirectCast(Me.pnErario.Controls("edIcred" + i.ToString), NTSTextBoxNum).Validated, AddressOf edIcred_Validated
      Next

      'Trib REGIONI
      For i = 0 To 3
        AddHandler DirectCast(Me.pnICI.Controls("edRtrib" + i.ToString), NTSTextBoxStr).Validated, AddressOf edRtrib_Validated
        AddHandler DirectCast(Me.pnICI.Controls("edRdeb" + i.ToString), NTSTextBoxNum).Validated, AddressOf edRdeb_Validated
        AddHandler DirectCast(Me.pnICI.Controls("edRcred" + i.ToString), NTSTextBoxNum).Validated, AddressOf edRcred_Validated
      Next

      'Trib LOCAL
      For i = 0 To 3
        AddHandler DirectCast(Me.pnICI.Controls("edLtrib" + i.ToString), NTSTextBoxStr).Validated, AddressOf edLtrib_Validated
        AddHandler DirectCast(Me.pnICI.Controls("edLdeb" + i.ToString), NTSTextBoxNum).Validated, AddressOf edLdeb_Validated
        AddHandler DirectCast(Me.pnICI.Controls("edLcred" + i.ToString), NTSTextBoxNum).Validated, AddressOf edLcred_Validated
      Next

      'Trib INAIL
      For i = 0 To 2
        AddHandler DirectCast(Me.pnInail.Controls("edNtrib" + i.ToString), NTSTextBoxStr).Validated, AddressOf edNtrib_Validated
        AddHandler DirectCast(Me.pnInail.Controls("edNdeb" + i.ToString), NTSTextBoxNum).Validated, AddressOf edNdeb_Validated
        AddHandler DirectCast(Me.pnInail.Controls("edNcred" + i.ToString), NTSTextBoxNum).Validated, AddressOf edNcred_Validated
      Next

      'Trib ALTRI ENTI
      For i = 0 To 1
        AddHandler DirectCast(Me.pnInail.Controls("edPtrib" + i.ToString), NTSTextBoxStr).Validated, AddressOf edPtrib_Validated
        AddHandler DirectCast(Me.pnInail.Controls("edPdeb" + i.ToString), NTSTextBoxNum).Validated, AddressOf edPdeb_Validated
        AddHandler DirectCast(Me.pnInail.Controls("edPcred" + i.ToString), NTSTextBoxNum).Validated, AddressOf edPcred_Validated
      Next
    Catch ex As Exception

      ' The returned message is not used again in this method.
      Dim strMsgError As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try

  End Sub

  ''' <summary>
  ''' The first tab is shown, the header fields are cleared, every row of each section is emptied,
  ''' and two controls are handed to GctlSetVisEnab with False.
  ''' </summary>
  Public Overridable Sub AzzeraCampi()
    Dim i As Integer = 0
    Try
      Me.tsf24.SelectedTabPageIndex = 0
      edDatpag.Text = ""
      ' Or evaluates both module flags. When either flag is set, edConto goes to GctlSetVisEnab
      ' with False before its value is reset to "0".
      If oCleGest.bModuloCG Or oCleGest.bModuloVE Then
        GctlSetVisEnab(edConto, False)
      End If
      edConto.Text = "0"
      lbDesconto.Text = oCleGest.strCaption
      edIciIdOperatore.Text = ""

      ' One loop covers every section. The 0 to 5 range matches the erario rows, and the If guards
      ' below limit the smaller sections to four, three and two rows.
      For i = 0 To 5

        ' Code and note boxes get an empty string, and the other row fields and the lbEprogr label
        ' get "0".
        Me.pnErario.Controls("edEtrib" + i.ToString).Text = ""
        Me.pnErario.Controls("edErate" + i.ToString).Text = ""
        Me.pnErario.Controls("edEanno" + i.ToString).Text = "0"
        Me.pnErario.Controls("edEdeb" + i.ToString).Text = "0"
        Me.pnErario.Controls("edEcred" + i.ToString).Text = "0"
        Me.pnErario.Controls("lbEprogr" + i.ToString).Text = "0"
        Me.pnErario.Controls("edEnote" + i.ToString).Text = ""
        ' strEwhere needs at least six elements, one per erario row. Otherwise this index throws,
        ' and the catch stops the reset partway.
        strEwhere(i) = ""

        ' For example, when i = 3 the INPS, regional and local rows are cleared, but the INAIL and
        ' other-entity blocks are skipped because 3 is not below 3 or 2.
        If i < 4 Then
          Me.pnErario.Controls("edItrib" + i.ToString).Text = ""
          Me.pnErario.Controls("edIannoDA" + i.ToString).Text = "0"
          Me.pnErario.Controls("edIannoA" + i.ToString).Text = "0"
          Me.pnErario.Controls("edIdeb" + i.ToString).Text = "0"
          Me.pnErario.Controls("edIcred" + i.ToString).Text = "0"

          Me.pnICI.Controls("edRtrib" + i.ToString).Text = ""
          Me.pnICI.Controls("edRanno" + i.ToString).Text = "0"
          Me.pnICI.Controls("edRdeb" + i.ToString).Text = "0"
          Me.pnICI.Controls("edRcred" + i.ToString).Text = "0"

          Me.pnICI.Controls("edLtrib" + i.ToString).Text = ""
          Me.pnICI.Controls("edLanno" + i.ToString).Text = "0"
          Me.pnICI.Controls("edLdeb" + i.ToString).Text = "0"
          Me.pnICI.Controls("edLcred" + i.ToString).Text = "0"
        End If

        If i < 3 Then
          Me.pnInail.Controls("edNtrib" + i.ToString).Text = ""
          Me.pnInail.Controls("edNdeb" + i.ToString).Text = "0"
          Me.pnInail.Controls("edNcred" + i.ToString).Text = "0"
        End If

        If i < 2 Then
          Me.pnInail.Controls("edPtrib" + i.ToString).Text = ""
          Me.pnInail.Controls("edPannoDA" + i.ToString).Text = "0"
          Me.pnInail.Controls("edPannoA" + i.ToString).Text = "0"
          Me.pnInail.Controls("edPdeb" + i.ToString).Text = "0"
          Me.pnInail.Controls("edPcred" + i.ToString).Text = "0"
        End If

      Next

      ' These header fields are reset only after the loop. If a lookup inside the loop fails, they
      ' keep their old values.
      edEuff.Text = ""
      edEatto.Text = ""
      edLdetr.Text = "0"
      edCferede.Text = ""
      edIderede.Text = ""
      ' Both are enabled again.
      GctlSetVisEnab(Me.ckDefinitiva, False)

      ' ckDefinitiva above and tlbElabora here are both handed to GctlSetVisEnab with False.
      GctlSetVisEnab(Me.tlbElabora, False)


    Catch ex As Exception
      Dim strMsgError As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

End Class
