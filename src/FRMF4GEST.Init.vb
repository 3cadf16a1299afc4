' Builds and initialises a child form for entering tax and contribution data, and links it to a
' separately created business entity. Init records the menu, application and call parameters,
' picks the company code, builds the designer controls, then creates the entity object by name. It
' hooks the entity's remote events and runs the entity's own Init. Init returns False if creating
' or initialising the entity fails, and True only when both succeed.
Option Strict On
Option Explicit On

Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices

Partial Public Class FRMF4GEST

    Inherits SytaVan.FRM__CHIL

    ''' <summary>
    ''' These designer controls are declared WithEvents so handlers elsewhere in the partial class
    ''' can bind to them with Handles clauses; they are created inside InitializeComponent, so they
    ''' are Nothing before Init runs.
    ''' </summary>
    Public WithEvents edItrib2 As SytaVan.NTSTextBoxStr
    Public WithEvents edItrib1 As SytaVan.NTSTextBoxStr
    Public WithEvents lbItrib As SytaVan.NTSLabel
    Public WithEvents edItrib0 As SytaVan.NTSTextBoxStr
    Public WithEvents edIsede3 As SytaVan.NTSTextBoxStr
    Public WithEvents edIsede2 As SytaVan.NTSTextBoxStr
    Public WithEvents edIsede1 As SytaVan.NTSTextBoxStr
    Public WithEvents lbIsede As SytaVan.NTSLabel
    Public WithEvents edIsede0 As SytaVan.NTSTextBoxStr
    Public WithEvents lbSezioneINPS As SytaVan.NTSLabel
    Public WithEvents lbEatto As SytaVan.NTSLabel
    Public WithEvents edEatto As SytaVan.NTSTextBoxStr
    Public WithEvents edEuff As SytaVan.NTSTextBoxStr
    Public WithEvents lbEuff As SytaVan.NTSLabel
    Public WithEvents lbEnote As SytaVan.NTSLabel
    ''' <summary>
    ''' The note, progress, credit, debit, year, rate and tribute controls come in sets of six with
    ''' suffixes 0 to 5. Code that walks one set must keep the same suffix range.
    ''' </summary>
    Public WithEvents edEnote5 As SytaVan.NTSTextBoxStr
    Public WithEvents edEnote4 As SytaVan.NTSTextBoxStr
    Public WithEvents edEnote3 As SytaVan.NTSTextBoxStr
    Public WithEvents edEnote2 As SytaVan.NTSTextBoxStr
    Public WithEvents edEnote1 As SytaVan.NTSTextBoxStr
    Public WithEvents edEnote0 As SytaVan.NTSTextBoxStr
    Public WithEvents lbEsaldo1 As SytaVan.NTSLabel
    Public WithEvents lbEsaldo As SytaVan.NTSLabel
    Public WithEvents lbEprogr As SytaVan.NTSLabel
    Public WithEvents lbEprogr5 As SytaVan.NTSLabel
    Public WithEvents lbEprogr4 As SytaVan.NTSLabel
    Public WithEvents lbEprogr3 As SytaVan.NTSLabel
    Public WithEvents lbEprogr2 As SytaVan.NTSLabel
    Public WithEvents lbEprogr1 As SytaVan.NTSLabel
    Public WithEvents lbEprogr0 As SytaVan.NTSLabel
    Public WithEvents lbEtotale As SytaVan.NTSLabel
    Public WithEvents lbEtotcred As SytaVan.NTSLabel
    Public WithEvents lbEtotdeb As SytaVan.NTSLabel
    ''' <summary>
    ''' edEcred is declared as a label, not a numeric box, even though its name matches the edEcred0
    ''' to edEcred5 inputs.
    ''' </summary>
    Public WithEvents edEcred As SytaVan.NTSLabel
    Public WithEvents edEcred5 As SytaVan.NTSTextBoxNum
    Public WithEvents edEcred4 As SytaVan.NTSTextBoxNum
    Public WithEvents edEcred3 As SytaVan.NTSTextBoxNum
    Public WithEvents edEcred2 As SytaVan.NTSTextBoxNum
    Public WithEvents edEcred1 As SytaVan.NTSTextBoxNum
    Public WithEvents edEcred0 As SytaVan.NTSTextBoxNum
    Public WithEvents lbEdeb As SytaVan.NTSLabel
    Public WithEvents edEdeb5 As SytaVan.NTSTextBoxNum
    Public WithEvents edEdeb4 As SytaVan.NTSTextBoxNum
    Public WithEvents edEdeb3 As SytaVan.NTSTextBoxNum
    Public WithEvents edEdeb2 As SytaVan.NTSTextBoxNum
    Public WithEvents edEdeb1 As SytaVan.NTSTextBoxNum
    Public WithEvents edEdeb0 As SytaVan.NTSTextBoxNum
    Public WithEvents lbEanno As SytaVan.NTSLabel
    Public WithEvents lbErate As SytaVan.NTSLabel
    Public WithEvents lbDescrErario As SytaVan.NTSLabel
    Public WithEvents lbEtrib As SytaVan.NTSLabel
    Public WithEvents edEanno5 As SytaVan.NTSTextBoxNum
    Public WithEvents edEanno4 As SytaVan.NTSTextBoxNum
    Public WithEvents edEanno3 As SytaVan.NTSTextBoxNum
    Public WithEvents edEanno2 As SytaVan.NTSTextBoxNum
    Public WithEvents edEanno1 As SytaVan.NTSTextBoxNum
    Public WithEvents edEanno0 As SytaVan.NTSTextBoxNum
    Public WithEvents edErate5 As SytaVan.NTSTextBoxStr
    Public WithEvents edErate4 As SytaVan.NTSTextBoxStr
    Public WithEvents edErate3 As SytaVan.NTSTextBoxStr
    Public WithEvents edErate2 As SytaVan.NTSTextBoxStr
    Public WithEvents edErate1 As SytaVan.NTSTextBoxStr
    Public WithEvents edErate0 As SytaVan.NTSTextBoxStr
    Public WithEvents edEtrib5 As SytaVan.NTSTextBoxStr
    Public WithEvents edEtrib4 As SytaVan.NTSTextBoxStr
    Public WithEvents edEtrib3 As SytaVan.NTSTextBoxStr
    Public WithEvents edEtrib2 As SytaVan.NTSTextBoxStr
    Public WithEvents edEtrib1 As SytaVan.NTSTextBoxStr
    Public WithEvents edEtrib0 As SytaVan.NTSTextBoxStr
    Public WithEvents lbSezioneErario As SytaVan.NTSLabel
    Public WithEvents lbTf_codbanc As SytaVan.NTSLabel
    Public WithEvents edTf_codbanc As SytaVan.NTSTextBoxNum
    Public WithEvents lbIciIdOperatore As SytaVan.NTSLabel
    Public WithEvents edIciIdOperatore As SytaVan.NTSTextBoxStr

    Public WithEvents NtsTabPage4 As SytaVan.NTSTabPage
    Public WithEvents pnInail As SytaVan.NTSPanel
    Public WithEvents lbDestrib As SytaVan.NTSLabel

    ''' <summary>
    ''' Ditta is optional. An empty string means the application's current company is used.
    ''' SharedControls is accepted but not read here.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

        Dim oDyn As Object
        Dim sErrDyn As String

        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param

        ' For example, Init(menu, param) with no Ditta leaves it as "", so DittaCorrente takes
        ' oApp.Ditta. Init(menu, param, "X") uses "X".
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If

        GctlTipoDoc = ""

        ' Controls must exist before the size is read. Setting MinimumSize after
        ' InitializeComponent fixes the designed size as the smallest the user can resize to.
        Call InitializeComponent()
        Me.MinimumSize = Me.Size

        sErrDyn = ""
        oDyn = Nothing

        ' The error text is passed through oApp.Tr with a numeric key, so it is translated before
        ' it is shown. sErrDyn carries the reason reported by the loader.
        If NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNF4GEST", "BEF4GEST", oDyn, sErrDyn, , "", "") = False Then
            oApp.MsgBoxErr(oApp.Tr(Me, 129191681809985150, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & sErrDyn & "|"))
            Return False
        Else
            ' DirectCast throws InvalidCastException if the created object is not a CLEF4GEST,
            ' rather than returning Nothing.
            oCleGest = DirectCast(oDyn, CLEF4GEST)

            ' The remoting flag and the server and port variables are forwarded unchanged to the
            ' entity's Init below.
            bRemoting = Menu.Remoting("BNF4GEST", strRemoteServer, strRemotePort)

            ' The handler is attached before oCleGest.Init runs, so any RemoteEvent raised during
            ' the entity's initialisation already reaches GestisciEventiEntity.
            AddHandler oCleGest.RemoteEvent, AddressOf GestisciEventiEntity
            ' If the entity's Init fails, False goes back to the caller. The handler added above
            ' stays attached.
            If oCleGest.Init(oApp, oScript, oMenu.oCleComm, , bRemoting, strRemoteServer, strRemotePort) = False Then Return False
            Return True
        End If

    End Function

End Class
