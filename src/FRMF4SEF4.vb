' Runs a dialog that collects the year, month and progressive number of an F24 delegation, either
' to create a new one or to open an existing one. Init stores the menu, application and company
' and builds the designer controls. InitEntity attaches the CLEF4GEST object whose bNew flag,
' TrovaProgr and RegistrazioneOk drive every later step, so it must be called before the form
' loads. In new mode the number is proposed from TrovaProgr on load and again when the month
' changes, and F5 lets the user pick a number from FRMF4HLF4. The caller reads bAnnullato, nAnno,
' nMese and lNum once the form has closed.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports SytaVan.CLN__STD

Partial Public Class FRMF4SEF4
    Inherits SytaVan.FRM__CHIL

    Public oCallParams As CLE__CLDP
    Public oCleGest As CLEF4GEST
    ''' <summary>
    ''' Starts True, so closing the window any way other than a validated OK leaves the dialog
    ''' marked as cancelled.
    ''' </summary>
    Public bAnnullato As Boolean = True
    ''' <summary>
    ''' These three values are filled only in cmdOK_Click, from the controls as they stand when OK
    ''' is pressed.
    ''' </summary>
    Public nAnno As Integer = 0
    Public nMese As Integer = 0
    Public lNum As Integer = 0


    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param
        ' An empty company argument falls back to the application's current company.
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        GctlTipoDoc = ""
        InitializeComponent()
        ' The designer size becomes the minimum, so the form can grow but never shrink below its
        ' layout.
        Me.MinimumSize = Me.Size
        Return True
    End Function

    Public Overridable Sub InitEntity(ByVal cleGest As CLEF4GEST)
        oCleGest = cleGest
        ' Removing the handler before adding it stops a repeated InitEntity call from subscribing
        ' GestisciEventiEntity twice.
        RemoveHandler oCleGest.RemoteEvent, AddressOf GestisciEventiEntity
        AddHandler oCleGest.RemoteEvent, AddressOf GestisciEventiEntity
    End Sub

    Public Overridable Sub InitControls()
        Dim ErrorMsg As String
        InitControlsBeginEndInit(Me, False)
        Dim dt As New DataTable
        Try
            ' The codes 1 to 12 follow calendar month numbers, which lets Load select the current
            ' month from Date.Now.Month.
            dt.Columns.Add("cod", GetType(Short))
            dt.Columns.Add("val", GetType(String))
            dt.Rows.Add(New Object() {1, "Gennaio"})
            dt.Rows.Add(New Object() {2, "Febbraio"})
            dt.Rows.Add(New Object() {3, "Marzo"})
            dt.Rows.Add(New Object() {4, "Aprile"})
            dt.Rows.Add(New Object() {5, "Maggio"})
            dt.Rows.Add(New Object() {6, "Giugno"})
            dt.Rows.Add(New Object() {7, "Luglio"})
            dt.Rows.Add(New Object() {8, "Agosto"})
            dt.Rows.Add(New Object() {9, "Settembre"})
            dt.Rows.Add(New Object() {10, "Ottobre"})
            dt.Rows.Add(New Object() {11, "Novembre"})
            dt.Rows.Add(New Object() {12, "Dicembre"})
            dt.AcceptChanges()
            cbMese.DataSource = dt
            cbMese.ValueMember = "cod"
            cbMese.DisplayMember = "val"

            edAnno.NTSSetParam(oMenu, oApp.Tr(Me, 128939591085824245, "Anno delega"), "0", 4, 1900, 2099)
            cbMese.NTSSetParam(oApp.Tr(Me, 128939593856761745, "Mese delega"))
            edNum.NTSSetParam(oMenu, oApp.Tr(Me, 128939591719417995, "Numero delega"), "0", 9, 1, 999999999)
            edNum.NTSForzaVisZoom = True

            NTSScriptExec("InitControls", Me, Nothing)
        Catch ex As Exception
            ErrorMsg = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        InitControlsBeginEndInit(Me, True)
    End Sub

    Public Overridable Sub FRMF4SEF4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ErrorMsg As String
        Try

            InitControls()
            GctlSetRoules()

            ' Defaults to today's year and month. In new mode these also seed the proposed number
            ' below.
            edAnno.Text = Date.Now.Year.ToString
            cbMese.SelectedValue = Date.Now.Month.ToString

            If oCleGest.bNew Then
                Me.Text = "Nuova delega F24"
                edNum.Text = oCleGest.TrovaProgr(NTSCInt(edAnno.Text), NTSCInt(cbMese.SelectedValue)).ToString
            Else
                Me.Text = "Apri delega F24"
            End If

        Catch ex As Exception
            ErrorMsg = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub FRMF4SEF4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim ErrorMsg As String
        Try

            ' Only a bare F5 opens the lookup. Ctrl, Alt or Shift combined with F5 are left
            ' unhandled.
            If e.KeyCode = Keys.F5 And Not e.Control And Not e.Alt And Not e.Shift Then
                Zoom()
                e.Handled = True
            End If
        Catch ex As Exception
            ErrorMsg = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cbMese_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMese.SelectedValueChanged
        Dim ErrorMsg As String
        Try
            ' Only a month change recomputes the proposal. Editing the year alone keeps the number
            ' proposed for the previous year.
            If oCleGest.bNew Then
                edNum.Text = oCleGest.TrovaProgr(NTSCInt(edAnno.Text), NTSCInt(cbMese.SelectedValue)).ToString
            End If

        Catch ex As Exception
            ErrorMsg = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        nAnno = NTSCInt(edAnno.Text)
        nMese = NTSCInt(cbMese.SelectedValue)
        lNum = NTSCInt(edNum.Text)

        ' The error message depends on the mode. A False result in new mode means the number is
        ' already taken, and in open mode it means no such delegation exists. In both cases the
        ' dialog stays open for correction.
        If oCleGest.RegistrazioneOk(nAnno, nMese, lNum) = False Then
            If oCleGest.bNew Then
                oApp.MsgBoxErr(oApp.Tr(Me, 128940390133242260, "Esiste già una delega con il progressivo assegnato nell'anno e con il mese impostati."))
            Else
                oApp.MsgBoxErr(oApp.Tr(Me, 128940390490299485, "Non esiste nessuna delega con il progressivo assegnato nell'anno e con il mese impostati."))
            End If
        Else
            bAnnullato = False
            Me.Close()
        End If
    End Sub

    Public Overridable Sub cmdAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        bAnnullato = True
        Me.Close()
    End Sub

    Public Overridable Sub Zoom()
        Dim ErrorMsg As String
        Dim frm As FRMF4HLF4 = Nothing
        Try
            ' The current year and month are handed to the lookup form before it is shown.
            frm = CType(NTSNewFormModal("FRMF4HLF4"), FRMF4HLF4)
            frm.Init(oMenu, Nothing, DittaCorrente, Nothing)
            frm.InitEntity(oCleGest)
            frm.nAnno = NTSCInt(edAnno.Text)
            frm.nMese = NTSCInt(cbMese.SelectedValue)

            frm.ShowDialog(Me)
            ' A cancelled lookup leaves edNum unchanged.
            If frm.bAnnullato = True Then Exit Sub
            edNum.Text = frm.lProgr.ToString
        Catch ex As Exception
            ErrorMsg = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' The modal form is disposed even when an exception was logged above.
            If Not frm Is Nothing Then
                frm.Dispose()
            End If
            frm = Nothing
        End Try
    End Sub

End Class
