' Locks or clears the detail fields of payment-form rows in six sections (E, I, R, L, N and P),
' which are spread over the pnErario, pnICI and pnInail panels, and then recalculates the totals.
' BloccaSbloccaRiga handles either one row, named by a section letter and an index, or, when given
' "*", every row of every section in a fixed order. Controls are found by name, built from a
' prefix plus the row index, so the designer's control names must follow these patterns. On a row
' whose code field is filled, the detail fields are passed to GctlSetVisEnab. On an empty row they
' are disabled and reset, and the row's progressive label is zeroed. The method shares state with
' the rest of the form through the field i, strIdDeleted, strEwhere and the numbers returned by
' AssegnaProgressivo.
#Region " Imports "
Imports SytaVan.CLN__STD
Imports SytaVan.CLS__STD
Imports SytaVan.CLS__CPLNT
Imports SytaVan.CLS__UTLDATA
Imports SytaVan.CLT__GENERALE
Imports SytaVan.CLS__MOD74
#End Region


Partial Public Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL

    '****dichiarazione array

#Region "Zona Sola Lettura"
    ''' <summary>
    ''' Runs one pass of the Do loop for each row it visits. When strSez is a section letter, it
    ''' handles only row nRiga of that section and stops after one pass. When strSez is "*", it
    ''' ignores nRiga and starts at row 0 of section E. CalcolaTotali runs once at the end in both
    ''' modes, unless an exception is raised first.
    ''' </summary>
    Public Overridable Sub BloccaSbloccaRiga(ByVal strSez As String, ByVal nRiga As Integer)
        ' Set to True only by the advancing block after the last section in "*" mode, or after the
        ' single pass in single-row mode.
        Dim bolEsci As Boolean
        ' Stays False for the whole call in "*" mode, because each place that sets it also
        ' requires strSez <> "*". A full pass therefore never assigns progressives or moves focus.
        ' It is not reset between rows.
        Dim bolLeggi As Boolean
        ' Receives the result of GestError, which is not used afterwards.
        Dim strRis As String
        'in base alla variabile sez sistemi il contenuto della sezione
        Dim strSezAttuale As String
        Try
            If strSez <> "*" Then
                strSezAttuale = strSez
                ' i is a form-level field, not a local variable. The row index set here, or the
                ' one left by the walk below, persists after the call and is visible to the rest
                ' of the form.
                i = nRiga
            Else
                ' A full pass starts at the first row of section E. The advancing block at the end
                ' of the loop then walks the sections E, I, R, L, N and P in that order.
                strSezAttuale = "E"
                i = 0
            End If
            bolEsci = False
            bolLeggi = False
            ' The loop ends only when bolEsci is set, which the advancing block does in both
            ' modes.
            Do Until bolEsci
                ' Each case reads the row's code field (prefix ending in "trib" plus the index)
                ' and chooses a branch. A filled code keeps the values and locks the details; an
                ' empty code disables, resets and zeroes the progressive. A letter that matches no
                ' case does nothing, so single-row mode then exits with only the totals
                ' recomputed.
                Select Case strSezAttuale
                    Case "E" 'Sezione erariali
                        ' Because of Trim, a code made only of spaces counts as empty in this
                        ' section. Sections I, R and L compare the raw text, while N and P use
                        ' .Trim.
                        If Trim(Me.pnErario.Controls.Item("edEtrib" & i.ToString).Text) <> "" Then
                            'valorizza il campo di controllo LEGGI SOLO
                            If strSez <> "*" And Me.pnErario.Controls.Item("edErate" & i.ToString).BackColor <> Me.pnErario.Controls.Item("edEtrib" & i.ToString).BackColor Then
                                ' Applies only in single-row mode. If the first detail field has a
                                ' different BackColor from the code field, this row is marked to
                                ' receive a progressive below.
                                bolLeggi = True
                            End If
                            ' On a filled row the detail fields are handed to GctlSetVisEnab
                            ' instead of being changed directly, so their current values are left
                            ' as they are.
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edErate" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edEanno" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edEdeb" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edEcred" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edEnote" & i.ToString), False)
                        Else
                            'elimina il contenuto
                            If Me.pnErario.Controls.Item("lbEprogr" & i.ToString).Text <> "" Then
                                ' Only section E records removed rows. A nonzero progressive is
                                ' appended to strIdDeleted followed by a comma and a space; for
                                ' example, label "17" adds "17, ". Because the label is set to "0"
                                ' just below, clearing the same row again does not add it twice.
                                If Me.pnErario.Controls.Item("lbEprogr" & i.ToString).Text <> "0" Then strIdDeleted = strIdDeleted & Me.pnErario.Controls.Item("lbEprogr" & i.ToString).Text & ", "
                            End If
                            Me.pnErario.Controls.Item("edErate" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edEanno" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edEdeb" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edEcred" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edEnote" & i.ToString).Enabled = False
                            ' Numeric fields are reset to "0" and text fields to empty, so the row
                            ' holds blank values when CalcolaTotali runs.
                            Me.pnErario.Controls.Item("edErate" & i.ToString).Text = ""
                            Me.pnErario.Controls.Item("edEanno" & i.ToString).Text = "0"
                            Me.pnErario.Controls.Item("edEdeb" & i.ToString).Text = "0"
                            Me.pnErario.Controls.Item("edEcred" & i.ToString).Text = "0"
                            Me.pnErario.Controls.Item("edEnote" & i.ToString).Text = ""
                            Me.pnErario.Controls.Item("lbEprogr" & i.ToString).Text = "0"
                            ' Empties the stored where text for this E row. strEwhere needs a slot
                            ' for each E row index visited, which is 0 to 5 in a full pass.
                            strEwhere(i) = "" 'forza where a vuoto se nuovo
                        End If
                        ' bolLeggi is set only inside the filled branch, and single-row mode makes
                        ' a single pass. So this block acts only on a filled row whose colour
                        ' check succeeded.
                        If bolLeggi = True Then
                            'Valorizza le letture dei progressivi Erariali
                            If NTSCInt(Me.pnErario.Controls.Item("lbEprogr" & i.ToString).Text) = 0 Then
                                ' A progressive is assigned only when NTSCInt gives 0 for the
                                ' label, so an existing nonzero number is not replaced. Focus then
                                ' moves to the row's first detail field.
                                Me.pnErario.Controls.Item("lbEprogr" & i.ToString).Text = AssegnaProgressivo.ToString
                                Me.pnErario.Controls.Item("edErate" & i.ToString).Focus()
                            End If
                        End If
                    Case "I" 'Sezione INPS
                        If Me.pnErario.Controls.Item("edItrib" & i.ToString).Text <> "" Then
                            'valorizza il campo di controllo LEGGI SOLO
                            If strSez <> "*" And Me.pnErario.Controls.Item("edIsede" & i.ToString).BackColor <> Me.pnErario.Controls.Item("edItrib" & i.ToString).BackColor Then
                                bolLeggi = True
                            End If
                            ' Seven detail fields, including the year range edIannoDA and
                            ' edIannoA, are passed on with False.
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edIsede" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edImatr" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edIannoDA" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edIannoA" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edIdeb" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edIcred" & i.ToString), False)
                            GctlSetVisEnab(Me.pnErario.Controls.Item("edInote" & i.ToString), False)
                        Else
                            'elimina il contenuto
                            Me.pnErario.Controls.Item("edIsede" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edImatr" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edIannoDA" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edIannoA" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edIdeb" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edIcred" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edInote" & i.ToString).Enabled = False
                            Me.pnErario.Controls.Item("edIsede" & i.ToString).Text = ""
                            Me.pnErario.Controls.Item("edImatr" & i.ToString).Text = ""
                            Me.pnErario.Controls.Item("edIannoDA" & i.ToString).Text = "0"
                            Me.pnErario.Controls.Item("edIannoA" & i.ToString).Text = "0"
                            Me.pnErario.Controls.Item("edIdeb" & i.ToString).Text = "0"
                            Me.pnErario.Controls.Item("edIcred" & i.ToString).Text = "0"
                            Me.pnErario.Controls.Item("edInote" & i.ToString).Text = ""
                            ' Zeroing the progressive lets the block below assign a new one in a
                            ' later single-row call, once the row is filled again.
                            Me.pnErario.Controls.Item("lbIprogr" & i.ToString).Text = "0"
                        End If
                        If bolLeggi = True Then
                            'Valorizza le letture dei progressivi INPS
                            If NTSCInt(Me.pnErario.Controls.Item("lbIprogr" & i.ToString).Text) = 0 Then
                                ' Follows the same rule as section E: a progressive is assigned
                                ' only when the label gives 0, and focus then moves to edIsede.
                                Me.pnErario.Controls.Item("lbIprogr" & i.ToString).Text = AssegnaProgressivo.ToString
                                Me.pnErario.Controls.Item("edIsede" & i.ToString).Focus()
                            End If
                        End If
                    ' Sections R and L are both on pnICI. In a full pass each has rows 0 to 3.
                    Case "R" 'Sezione regioni
                        If Me.pnICI.Controls.Item("edRtrib" & i.ToString).Text <> "" Then
                            'valorizza il campo di controllo LEGGI SOLO
                            If strSez <> "*" And Me.pnICI.Controls.Item("edRreg" & i.ToString).BackColor <> Me.pnICI.Controls.Item("edRtrib" & i.ToString).BackColor Then
                                bolLeggi = True
                            End If
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edRreg" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edRrate" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edRanno" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edRdeb" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edRcred" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edRnote" & i.ToString), False)
                        Else
                            'elimina il contenuto
                            Me.pnICI.Controls.Item("edRreg" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edRrate" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edRanno" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edRdeb" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edRcred" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edRnote" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edRreg" & i.ToString).Text = ""
                            Me.pnICI.Controls.Item("edRrate" & i.ToString).Text = ""
                            Me.pnICI.Controls.Item("edRanno" & i.ToString).Text = "0"
                            Me.pnICI.Controls.Item("edRdeb" & i.ToString).Text = "0"
                            Me.pnICI.Controls.Item("edRcred" & i.ToString).Text = "0"
                            Me.pnICI.Controls.Item("edRnote" & i.ToString).Text = ""
                            Me.pnICI.Controls.Item("lbRProgr" & i.ToString).Text = "0"
                        End If
                        If bolLeggi = True Then
                            'Valorizza le letture dei progressivi
                            If NTSCInt(Me.pnICI.Controls.Item("lbRProgr" & i.ToString).Text) = 0 Then
                                Me.pnICI.Controls.Item("lbRProgr" & i.ToString).Text = AssegnaProgressivo.ToString
                                Me.pnICI.Controls.Item("edRreg" & i.ToString).Focus()
                            End If
                        End If
                    Case "L" 'Sezione ici tributi locali  "R" - "L"
                        ' Besides its text fields, section L has four check boxes (ckLrav, ckLvar,
                        ' ckLacc and ckLsaldo), which go through the same locking and reset.
                        If Me.pnICI.Controls.Item("edLtrib" & i.ToString).Text <> "" Then
                            'valorizza il campo di controllo LEGGI SOLO
                            If strSez <> "*" And Me.pnICI.Controls.Item("edLente" & i.ToString).BackColor <> Me.pnICI.Controls.Item("edLtrib" & i.ToString).BackColor Then
                                bolLeggi = True
                            End If
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edLente" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("ckLrav" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("ckLvar" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("ckLacc" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("ckLsaldo" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edLimm" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edLrate" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edLanno" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edLdeb" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edLcred" & i.ToString), False)
                            GctlSetVisEnab(Me.pnICI.Controls.Item("edLnote" & i.ToString), False)
                        Else
                            'elimina il contenuto
                            Me.pnICI.Controls.Item("edLente" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("ckLrav" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("ckLvar" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("ckLacc" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("ckLsaldo" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edLimm" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edLrate" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edLanno" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edLdeb" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edLcred" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edLnote" & i.ToString).Enabled = False
                            Me.pnICI.Controls.Item("edLente" & i.ToString).Text = ""
                            ' Setting Text cannot clear a check box, so each control is cast to
                            ' NTSCheckBox to reset Checked. A control of another type under that
                            ' name makes CType throw, and the Catch takes over.
                            CType(Me.pnICI.Controls.Item("ckLrav" & i.ToString), NTSCheckBox).Checked = False
                            CType(Me.pnICI.Controls.Item("ckLvar" & i.ToString), NTSCheckBox).Checked = False
                            CType(Me.pnICI.Controls.Item("ckLacc" & i.ToString), NTSCheckBox).Checked = False
                            CType(Me.pnICI.Controls.Item("ckLsaldo" & i.ToString), NTSCheckBox).Checked = False
                            Me.pnICI.Controls.Item("edLimm" & i.ToString).Text = ""
                            Me.pnICI.Controls.Item("edLrate" & i.ToString).Text = ""
                            Me.pnICI.Controls.Item("edLanno" & i.ToString).Text = "0"
                            Me.pnICI.Controls.Item("edLdeb" & i.ToString).Text = "0"
                            Me.pnICI.Controls.Item("edLcred" & i.ToString).Text = "0"
                            Me.pnICI.Controls.Item("edLnote" & i.ToString).Text = ""
                            Me.pnICI.Controls.Item("lbLProgr" & i.ToString).Text = "0"
                        End If
                        If bolLeggi = True Then
                            'Valorizza le letture dei progressivi
                            If NTSCInt(Me.pnICI.Controls.Item("lbLProgr" & i.ToString).Text) = 0 Then
                                ' Focus goes to edLente, the first detail field of the L row.
                                Me.pnICI.Controls.Item("lbLProgr" & i.ToString).Text = AssegnaProgressivo.ToString
                                Me.pnICI.Controls.Item("edLente" & i.ToString).Focus()
                            End If
                        End If
                    ' Sections N and P are both on pnInail. In a full pass, N has rows 0 to 2.
                    Case "N" 'Sezione inail D.mod2008
                        If Me.pnInail.Controls.Item("edNtrib" & i.ToString).Text.Trim <> "" Then
                            'valorizza il campo di controllo LEGGI SOLO
                            If strSez <> "*" And Me.pnInail.Controls.Item("edNsede" & i.ToString).BackColor <> Me.pnInail.Controls.Item("edNtrib" & i.ToString).BackColor Then
                                bolLeggi = True
                            End If
                            ' All eight N detail fields, from the office and position through
                            ' cause, amounts and note, are passed on with False.
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edNsede" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edNnumpos" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edNcc" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edNnum" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edNcaus" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edNdeb" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edNcred" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edNnote" & i.ToString), False)
                        Else
                            'elimina il contenuto
                            Me.pnInail.Controls.Item("edNsede" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edNnumpos" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edNcc" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edNnum" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edNcaus" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edNdeb" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edNcred" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edNnote" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edNsede" & i.ToString).Text = ""
                            Me.pnInail.Controls.Item("edNnumpos" & i.ToString).Text = ""
                            Me.pnInail.Controls.Item("edNcc" & i.ToString).Text = ""
                            Me.pnInail.Controls.Item("edNnum" & i.ToString).Text = ""
                            Me.pnInail.Controls.Item("edNcaus" & i.ToString).Text = ""
                            ' In section N only the debit and credit amounts reset to "0"; every
                            ' other N field, including the text fields above, is emptied.
                            Me.pnInail.Controls.Item("edNdeb" & i.ToString).Text = "0"
                            Me.pnInail.Controls.Item("edNcred" & i.ToString).Text = "0"
                            Me.pnInail.Controls.Item("edNnote" & i.ToString).Text = ""
                            Me.pnInail.Controls.Item("lbNProgr" & i.ToString).Text = "0"
                        End If
                        If bolLeggi = True Then
                            'Valorizza le letture dei progressivi Inail
                            If NTSCInt(Me.pnInail.Controls.Item("lbNProgr" & i.ToString).Text) = 0 Then
                                Me.pnInail.Controls.Item("lbNProgr" & i.ToString).Text = AssegnaProgressivo.ToString
                                Me.pnInail.Controls.Item("edNsede" & i.ToString).Focus()
                            End If
                        End If
                    ' In a full pass, section P has only two rows, 0 and 1.
                    Case "P" 'Sezione inail D.gov 2014
                        If Me.pnInail.Controls.Item("edPtrib" & i.ToString).Text.Trim <> "" Then
                            'valorizza il campo di controllo LEGGI SOLO
                            If strSez <> "*" And Me.pnInail.Controls.Item("edPsede" & i.ToString).BackColor <> Me.pnInail.Controls.Item("edPtrib" & i.ToString).BackColor Then
                                bolLeggi = True
                            End If
                            ' The edPente field is handled only for row 0, both here and in the
                            ' reset below. For row 1 any edPente control is left untouched.
                            If i = 0 Then GctlSetVisEnab(Me.pnInail.Controls.Item("edPente" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edPsede" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edPpos" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edPannoDA" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edPannoA" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edPdeb" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edPcred" & i.ToString), False)
                            GctlSetVisEnab(Me.pnInail.Controls.Item("edPnote" & i.ToString), False)
                        Else
                            'elimina il contenuto
                            If i = 0 Then Me.pnInail.Controls.Item("edPente" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edPsede" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edPpos" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edPannoDA" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edPannoA" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edPdeb" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edPcred" & i.ToString).Enabled = False
                            Me.pnInail.Controls.Item("edPnote" & i.ToString).Enabled = False
                            If i = 0 Then Me.pnInail.Controls.Item("edPente" & i.ToString).Text = ""
                            Me.pnInail.Controls.Item("edPsede" & i.ToString).Text = ""
                            Me.pnInail.Controls.Item("edPpos" & i.ToString).Text = ""
                            Me.pnInail.Controls.Item("edPannoDA" & i.ToString).Text = "0"
                            Me.pnInail.Controls.Item("edPannoA" & i.ToString).Text = "0"
                            Me.pnInail.Controls.Item("edPdeb" & i.ToString).Text = "0"
                            Me.pnInail.Controls.Item("edPcred" & i.ToString).Text = "0"
                            Me.pnInail.Controls.Item("edPnote" & i.ToString).Text = ""
                            Me.pnInail.Controls.Item("lbPProgr" & i.ToString).Text = ""
                        End If
                        If bolLeggi = True Then
                            'Valorizza le letture dei progressivi Inail
                            If NTSCInt(Me.pnInail.Controls.Item("lbPProgr" & i.ToString).Text) = 0 Then
                                ' A progressive is assigned when NTSCInt gives 0 for the label,
                                ' and focus then moves to edPsede.
                                Me.pnInail.Controls.Item("lbPProgr" & i.ToString).Text = AssegnaProgressivo.ToString
                                Me.pnInail.Controls.Item("edPsede" & i.ToString).Focus()
                            End If
                        End If
                End Select
                ' In "*" mode this moves to the next row. When a section's last row is done, it
                ' moves to row 0 of the next section. In single-row mode the loop ends after its
                ' first pass.
                If strSez = "*" Then
                    ' Each section has its own last row index: E 5, I 3, R 3, L 3, N 2 and P 1, so
                    ' a full pass visits 6+4+4+4+3+2 = 23 rows. Each limit must match the rows
                    ' that exist on the panel. Otherwise a name lookup finds no control, and the
                    ' exception ends the walk in the Catch.
                    Select Case strSezAttuale
                        ' P is the last section, so the loop ends after its row 1.
                        Case "P"
                            If i < 1 Then
                                i += 1
                            Else
                                bolEsci = True
                            End If
                        Case "N"
                            If i < 2 Then
                                i += 1
                            Else
                                strSezAttuale = "P"
                                i = 0
                            End If
                        Case "L"
                            If i < 3 Then
                                i += 1
                            Else
                                strSezAttuale = "N"
                                i = 0
                            End If
                        Case "R"
                            If i < 3 Then
                                i += 1
                            Else
                                strSezAttuale = "L"
                                i = 0
                            End If
                        Case "I"
                            If i < 3 Then
                                i += 1
                            Else
                                strSezAttuale = "R"
                                i = 0
                            End If
                        Case "E"
                            If i < 5 Then
                                i += 1
                            Else
                                strSezAttuale = "I"
                                i = 0
                            End If
                    End Select
                Else
                    ' Single-row mode never changes i or the section, so exactly one row is
                    ' processed.
                    bolEsci = True
                End If
            Loop
            ' Calcolo totale importi
            CalcolaTotali()
        Catch Err As Exception
            ' Any exception, such as a control name not found on its panel, is passed to GestError
            ' along with the form and oApp's error information and log file. Processing stops at
            ' the current row, and CalcolaTotali is skipped.
            strRis = GestError(Err, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
#End Region
End Class
