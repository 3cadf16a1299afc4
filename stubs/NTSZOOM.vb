' Stand-in (outside code): the framework's look-ups. Each zoom is a pick list over its database
' table; the chosen code is left in strIn, and a cancel leaves there the value proposed through
' SetFastZoom, empty when none was proposed.

Public Class NTSZOOM
    Public Shared strIn As String = ""

    ''' <summary>The query of each named zoom: code first, then the columns shown.</summary>
    Friend Shared Function DatiZoom(ByVal strZoom As String, ByVal strDitta As String, ByVal oPar As CLE__PATB) As DataTable
        Using oDb As New CLD__BASE
            Select Case strZoom.ToUpper
                Case "ZOOMANAGRA"
                    Return oDb.LeggiTabella("SELECT an_conto AS codice, an_descr1 AS descrizione FROM anagra WHERE codditt = @p0 AND an_tipo = @p1 ORDER BY an_conto", strDitta, If(oPar.strTipo = "", "C", oPar.strTipo))
                Case "ZOOMABICAB"
                    Return oDb.LeggiTabella("SELECT cb_cab AS codice, cb_descr AS descrizione FROM tabcab WHERE cb_abi = @p0 ORDER BY cb_cab", NTSCInt(oPar.strDescr))
                Case "ZOOMTRIBUTI"
                    Return oDb.LeggiTabella("SELECT tr_codtrib AS codice, tr_descr AS descrizione FROM tabtrib WHERE tr_sezione = @p0 AND tr_sottosez = @p1 ORDER BY tr_codtrib", oPar.nAnno, oPar.nEscomp)
                Case "ZOOMCOMUNI"
                    Return oDb.LeggiTabella("SELECT co_codice AS codice, co_descr AS descrizione, co_prov AS provincia, co_cap AS cap FROM tabcomu ORDER BY co_descr")
                Case Else
                    Throw New ArgumentException("Zoom " & strZoom & " sconosciuto.")
            End Select
        End Using
    End Function

    ''' <summary>The query of the standard zoom of a table id (NTSSetParamTabe).</summary>
    Friend Shared Function DatiTabella(ByVal nTabella As Integer, ByVal strDitta As String) As DataTable
        Using oDb As New CLD__BASE
            Select Case nTabella
                Case 48
                    Return oDb.LeggiTabella("SELECT ba_abi AS codice, ba_descr AS descrizione FROM tababi ORDER BY ba_abi")
                Case 49
                    Return oDb.LeggiTabella("SELECT cb_cab AS codice, cb_abi AS abi, cb_descr AS descrizione FROM tabcab ORDER BY cb_abi, cb_cab")
                Case 3
                    Return oDb.LeggiTabella("SELECT an_conto AS codice, an_descr1 AS descrizione FROM anagra WHERE codditt = @p0 ORDER BY an_conto", strDitta)
                Case 62
                    Return oDb.LeggiTabella("SELECT tb_codbanc AS codice, tb_descr AS descrizione FROM tabbanc WHERE codditt = @p0 ORDER BY tb_codbanc", strDitta)
                Case 292
                    Return oDb.LeggiTabella("SELECT tr_codtrib AS codice, tr_descr AS descrizione FROM tabtrib ORDER BY tr_codtrib")
                Case Else
                    Return Nothing
            End Select
        End Using
    End Function

    Public Shared Sub ZoomStrIn(ByVal strZoom As String, ByVal strDitta As String, ByVal oPar As CLE__PATB)
        strIn = If(Scegli(DatiZoom(strZoom, strDitta, oPar), strZoom, NTSCStr(strIn), Nothing), oPar.strProposto)
    End Sub

    Friend Shared Function ZoomTabella(ByVal nTabella As Integer, ByVal strDitta As String, ByVal strAttuale As String, ByVal owner As IWin32Window) As String
        Dim dt As DataTable = DatiTabella(nTabella, strDitta)
        If dt Is Nothing Then Return Nothing
        Return Scegli(dt, "Tabella " & nTabella.ToString, strAttuale, owner)
    End Function

    ''' <summary>Shows the pick list; the code of the chosen row, or Nothing on cancel.</summary>
    Private Shared Function Scegli(ByVal dt As DataTable, ByVal strTitolo As String, ByVal strAttuale As String, ByVal owner As IWin32Window) As String
        Using frm As New FRMZOOM(dt, strTitolo, strAttuale)
            If frm.ShowDialog(owner) <> DialogResult.OK OrElse frm.grZoom.CurrentRow Is Nothing Then Return Nothing
            Return NTSCStr(frm.grZoom.CurrentRow.Cells(0).Value).Trim
        End Using
    End Function
End Class

''' <summary>The pick list of a zoom: double click, Enter or "Seleziona" choose the row.</summary>
Public Class FRMZOOM
    Inherits Form
    Public ReadOnly grZoom As New DataGridView
    Public ReadOnly cmdSeleziona As New Button With {.Text = "&Seleziona", .DialogResult = DialogResult.OK}
    Public ReadOnly cmdAnnulla As New Button With {.Text = "&Annulla", .DialogResult = DialogResult.Cancel}

    Public Sub New(ByVal dt As DataTable, ByVal strTitolo As String, ByVal strAttuale As String)
        Text = "Zoom - " & strTitolo
        Name = "FRMZOOM"
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(560, 380)
        grZoom.Dock = DockStyle.Fill
        grZoom.ReadOnly = True
        grZoom.AllowUserToAddRows = False
        grZoom.AllowUserToDeleteRows = False
        grZoom.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        grZoom.MultiSelect = False
        grZoom.RowHeadersVisible = False
        grZoom.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        grZoom.DataSource = dt
        Dim pn As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34, .FlowDirection = FlowDirection.RightToLeft}
        pn.Controls.Add(cmdAnnulla)
        pn.Controls.Add(cmdSeleziona)
        Controls.Add(grZoom)
        Controls.Add(pn)
        AcceptButton = cmdSeleziona
        CancelButton = cmdAnnulla
        AddHandler grZoom.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then DialogResult = DialogResult.OK
        AddHandler grZoom.DataBindingComplete, Sub(s, e) SelezionaAttuale(strAttuale)
    End Sub

    Private Sub SelezionaAttuale(ByVal strAttuale As String)
        For Each r As DataGridViewRow In grZoom.Rows
            If NTSCStr(r.Cells(0).Value).Trim = NTSCStr(strAttuale).Trim Then
                grZoom.CurrentCell = r.Cells(0)
                Exit For
            End If
        Next
    End Sub
End Class
