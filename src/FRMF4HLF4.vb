' A picker form that lists the TESTF24 rows for a given year and month in a read-only grid and
' hands back the progressive number of the row the user confirms. The caller runs Init, then
' InitEntity, sets nAnno and nMese, and then shows the form, because the Load handler uses
' oCleGest and both period fields. Enter on the grid, a double-click and the OK button all end in
' cmdOk_Click. After the form closes, the caller reads bAnnullato and lProgr.
Option Explicit On
Imports System

Imports System.Windows.Forms
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__CLDR
Imports SytaVan.CLE__APP
Imports SytaVan.CLE__BASE
Imports SytaVan.CLE__BASN
Imports System.ComponentModel


Public Class FRMF4HLF4
#Region " Codice generato da Progettazione Windows Form "

    Inherits FRM__CHIL


    Public oCallParams As CLE__CLDP
    Public oCleGest As CLEF4GEST

    Public dsHlf4 As New DataSet
    Public dcHlf4 As New BindingSource
    ''' <summary>
    ''' Starts as True, so closing the form by any path other than cmdOk_Click reports a
    ''' cancellation.
    ''' </summary>
    Public bAnnullato As Boolean = True

    'parametri memorizzati
    Public nAnno As Integer = 0
    Public nMese As Integer = 0
    ''' <summary>
    ''' Stays 0 unless a focused row exists when the selection is confirmed.
    ''' </summary>
    Public lProgr As Integer = 0

#End Region

    Public Overloads Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        GctlTipoDoc = ""

        'Richiama l'Initialize Component
        Me.InitializeComponent()

        ' Runs after InitializeComponent, so the designer size becomes the smallest size the user
        ' can shrink the form to.
        Me.MinimumSize = Me.Size

        ' Return the object to the calling procedure.
        Return True
    End Function

    Public Overridable Overloads Sub InitControls()
        ' This call and the closing one at the end surround the control setup, and the closing
        ' call still runs when the Try block logs an error.
        Me.InitControlsBeginEndInit(Me, False)

        Try
            Me.grvHlf4.NTSSetParam(oMenu, oApp.Tr(Me, 128957533282974185, "Griglia Zoom Deleghe F24"))

            Me.grvHlf4.NTSAllowDelete = False
            Me.grvHlf4.NTSAllowUpdate = False
            Me.grvHlf4.NTSAllowInsert = False

            Me.tf_num.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128957533632974185, "Progr."), "0", 9)

            Me.an_descr1.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128957533935161685, "Cliente"), 50)
            Me.tf_totdoc.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128957534158286685, "Importo"), "#,##0.00", 14)

            Me.grvHlf4.Enabled = False

            Me.NTSScriptExec("InitControls", Me, Nothing)

        Catch ex As Exception
            Dim strError As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

        Me.InitControlsBeginEndInit(Me, True)
    End Sub

    Public Overridable Sub InitEntity(ByVal cleGest As CLEF4GEST)
        Me.oCleGest = cleGest
        AddHandler Me.oCleGest.RemoteEvent, AddressOf Me.GestisciEventiEntity
    End Sub

    Public Overridable Sub FRMF4HLF4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            InitControls()

            Me.GctlSetRoules()
            Me.GctlApplicaDefaultValue(False)

            ' Fills dsHlf4 using the stored year and month, which default to 0 if the caller never
            ' set them.
            Me.oCleGest.ApriZoom(Me.nAnno, Me.nMese, dsHlf4)

            dcHlf4.DataSource = dsHlf4.Tables("TESTF24")
            ' Marks the loaded rows as unchanged so that the grid shows them as the original data.
            dsHlf4.AcceptChanges()

            Me.grHlf4.DataSource = Me.dcHlf4

            ' Focus moves to the grid only when there are rows, which lets the Enter key select
            ' one right away.
            If grvHlf4.RowCount > 0 Then grHlf4.Focus()

        Catch ex As Exception
            Dim strError As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub FRMF4HLF4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try

            If e.KeyCode = Keys.Enter Then
                ' Enter does anything only while the grid has focus and holds rows; setting
                ' Handled stops the key from being processed further.
                If grvHlf4.Focused And grvHlf4.RowCount > 0 Then
                    e.Handled = True
                    Me.cmdOk_Click(Me, Nothing)
                End If
            End If

        Catch ex As Exception
            Dim strError As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub grHlf4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grHlf4.MouseDoubleClick
        Me.cmdOk_Click(Me, Nothing)
    End Sub

    Public Overridable Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Try

            If grvHlf4.NTSGetCurrentDataRow() IsNot Nothing Then
                ' Converts the displayed text of the tf_num cell to an integer; for example, a
                ' display text of "15" sets lProgr to 15.
                lProgr = NTSCInt(grvHlf4.GetFocusedRowCellDisplayText("tf_num"))
            End If

            ' This is set even when there is no current row, so the caller gets a confirmation
            ' with lProgr unchanged.
            bAnnullato = False
            Me.Close()
        Catch ex As Exception
            Dim strError As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        bAnnullato = True
        Me.Close()
    End Sub

End Class
