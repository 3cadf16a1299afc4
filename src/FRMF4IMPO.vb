Option Strict Off
Option Explicit On

Imports SytaVan.CLN__STD

Partial Public Class FRMF4IMPO
    Inherits FRM__CHIL
    Public oCallParams As CLE__CLDP
    Public oCleGest As CLEF4GEST
    ''' <summary>
    ''' Stays True unless OK is pressed, so closing the window any other way also counts as
    ''' cancelled for the caller.
    ''' </summary>
    Public bAnnullato As Boolean = True

    ''' <summary>
    ''' The caller sets nMese and nAnno (the slip's month of payment) before the form loads, and
    ''' Load proposes the month before: December of the year before for January.
    ''' </summary>
    Public nMese As Integer = 0
    Public nAnno As Integer = 0

    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param
        '
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        '
        GctlTipoDoc = ""
        '
        Call InitializeComponent()
        '
        Me.MinimumSize = Me.Size
        '
        Init = True
    End Function

    Public Overridable Sub InitControls()
        '
        Call InitControlsBeginEndInit(Me, False)
        Dim dtbPeriodi As New DataTable
        '
        Try
            ' Codes are Short, while the change handler compares them with strings; Option Strict
            ' Off lets that comparison convert the values.
            dtbPeriodi.Columns.Add("cod", GetType(Short))
            dtbPeriodi.Columns.Add("val", GetType(String))

            dtbPeriodi.Rows.Add(New Object() {1, "Gennaio"})
            dtbPeriodi.Rows.Add(New Object() {2, "Febbraio"})
            dtbPeriodi.Rows.Add(New Object() {3, "Marzo"})
            dtbPeriodi.Rows.Add(New Object() {4, "Aprile"})
            dtbPeriodi.Rows.Add(New Object() {5, "Maggio"})
            dtbPeriodi.Rows.Add(New Object() {6, "Giugno"})
            dtbPeriodi.Rows.Add(New Object() {7, "Luglio"})
            dtbPeriodi.Rows.Add(New Object() {8, "Agosto"})
            dtbPeriodi.Rows.Add(New Object() {9, "Settembre"})
            dtbPeriodi.Rows.Add(New Object() {10, "Ottobre"})
            dtbPeriodi.Rows.Add(New Object() {11, "Novembre"})
            dtbPeriodi.Rows.Add(New Object() {12, "Dicembre"})
            ' Code 13 is not a month but the December advance, which the change handler treats
            ' apart.
            dtbPeriodi.Rows.Add(New Object() {13, "Acconto di dicembre"})

            dtbPeriodi.AcceptChanges()

            cbPeriodo.DataSource = dtbPeriodi
            cbPeriodo.ValueMember = "cod"
            cbPeriodo.DisplayMember = "val"
            'CONTROLLI
            ' *****************************
            ' Controlli standard formstart:
            ' *****************************

            edAnno.NTSSetParam(oMenu, oApp.Tr(Me, 128956798451715710, "Anno"), "0", 4, 1900, 2099)
            cbPeriodo.NTSSetParam(oApp.Tr(Me, 128956798571871960, "Mese"))

            ' Azione da eseguire al term. init controls
            Call NTSScriptExec("InitControls", Me, Nothing)

        Catch ex As Exception
            Call GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        '
        Call InitControlsBeginEndInit(Me, True)

    End Sub

    Public Overridable Sub InitEntity(ByVal cleGest As CLEF4GEST)
        oCleGest = cleGest
        AddHandler oCleGest.RemoteEvent, AddressOf GestisciEventiEntity
    End Sub

    Public Overridable Sub FRMF4IMPO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        Try
            ' Must run first, because the period combo has no data source until InitControls binds
            ' it, so its SelectedValue cannot be set before.
            Call InitControls()

            ' Frase per la gestione dello stato dei controlli (abilitazione/visibilità) attraverso le tabelle Ditte e Utenti
            Call GctlSetRoules()
            edAnno.Text = IIf(nMese = 1, nAnno - 1, nAnno).ToString
            cbPeriodo.SelectedValue = IIf(nMese = 1, 12, nMese - 1).ToString

            ' LEGGO IL VALORE SETTING SE DEVE ESSERE RAGGRUPPATO PER TRIBUTO O PER DETTAGLIO
            ckRaggruppa.Checked = oMenu.GetSettingBus("BSF4GEST", "OPZIONI", ".", "AccorpaRitenute", "-1", " ", "-1")
            '
        Catch ex As Exception
            Call GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        '
    End Sub

    Public Overridable Sub cbPeriodo_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPeriodo.SelectedValueChanged

        '
        Try
            Select Case cbPeriodo.SelectedValue
                ' Quarterly VAT is kept only for months that close a quarter (3, 6, 9, 12) and for
                ' the advance (13). Any other month clears and locks it, and offers withholdings again.
                Case "3", "6", "9", "12", "13"
                    GctlSetVisEnab(ckIvaTrim, False)
                    ' Withholdings are cleared and locked only for the advance.
                    If cbPeriodo.SelectedValue = "13" Then
                        'Disattivo e disabilito solo per il periodo 13 - acconto di dicembre
                        ckRitenute.Checked = False
                        ckRitenute.Enabled = False
                    Else
                        GctlSetVisEnab(ckRitenute, False)
                    End If

                Case Else
                    ckIvaTrim.Checked = False
                    ckIvaTrim.Enabled = False
                    GctlSetVisEnab(ckRitenute, False)
            End Select

        Catch ex As Exception
            Call GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        '
    End Sub
    Public Overridable Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' Set before Close so the caller sees the confirmation once the form is gone.
        Me.bAnnullato = False
        Me.Close()
    End Sub

    Public Overridable Sub cmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click

        Me.bAnnullato = True
        Me.Close()
    End Sub

End Class
