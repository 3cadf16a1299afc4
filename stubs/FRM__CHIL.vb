' Stand-in (outside code): the framework's base of every child form: application and menu
' objects, entity events, control rules, zoom helpers, modal forms and help (F1).
Imports System.ComponentModel

''' <summary>Holder of the appearance of the form's pop-ups.</summary>
Public Class NTSAspettoForm
    Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
End Class

''' <summary>Graphic helper of the forms; it only takes part in the designer's initialisation.</summary>
Public Class NTSSmartArt
    Inherits Component
    Implements ISupportInitialize
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class FRM__CHIL
    Inherits Form
    Private bAttivato As Boolean
    Public oApp As CLE__APP
    Public oMenu As CLE__MENU
    Public DittaCorrente As String = ""
    Public GctlTipoDoc As String = ""
    Public bRemoting As Boolean
    Public strRemoteServer As String = ""
    Public strRemotePort As String = ""
    Public oScript As Object
    Public frmPopup As New NTSAspettoForm
    Public frmAuto As New NTSAspettoForm
    Public dttSmartArt As New NTSSmartArt

    Public Event ActivatedFirst(ByVal sender As Object, ByVal e As EventArgs)

    Public Sub New()
        KeyPreview = True
    End Sub

    Private Sub AlzaActivatedFirst()
        If bAttivato Then Exit Sub
        bAttivato = True
        RaiseEvent ActivatedFirst(Me, EventArgs.Empty)
    End Sub

    ''' <summary>A window the host opens (not a dialog of the module) shows its company in the caption.</summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        If Owner Is Nothing AndAlso DittaCorrente <> "" Then Text &= " - Ditta " & DittaCorrente
    End Sub

    Protected Overrides Sub OnActivated(e As EventArgs)
        MyBase.OnActivated(e)
        AlzaActivatedFirst()
    End Sub

    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        AlzaActivatedFirst()
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyCode = Keys.F1 And Not e.Handled Then
            e.Handled = True
            MostraGuida()
        End If
    End Sub

    ''' <summary>A key sent by the program (SendKeys) takes the path of a pressed key.</summary>
    Friend Sub TastoInviato(ByVal tasto As Keys)
        OnKeyDown(New KeyEventArgs(tasto))
    End Sub

    ''' <summary>The help of the form: its topic is the form's name.</summary>
    Private Sub MostraGuida()
        Dim strMsg As String = "Guida in linea" & vbCrLf & "Argomento: " & Name & " - " & Text
        If oApp IsNot Nothing Then
            oApp.MsgBoxInfo(strMsg)
        Else
            MessageBox.Show(strMsg)
        End If
    End Sub

    ''' <summary>True when this form handles the entity event being raised now.</summary>
    Public Function IsMyThrowRemoteEvent() As Boolean
        If IsDisposed Then Return False
        If Not CLE__BASN.bInEvento Then Return True
        If CLE__BASN.oGestoreEvento Is Nothing Then CLE__BASN.oGestoreEvento = Me
        Return CLE__BASN.oGestoreEvento Is Me
    End Function

    ''' <summary>Shows the messages the entity raises.</summary>
    Public Overridable Sub GestisciEventiEntity(ByVal sender As Object, ByRef e As NTSEventArgs)
        If Not IsMyThrowRemoteEvent() OrElse oApp Is Nothing Then Exit Sub
        For Each strEvento As String In NTSCStr(e.TipoEvento).Split("|"c)
            If strEvento.StartsWith(CLE__BASN.EVENTO_ERRORE) Then oApp.MsgBoxErr(e.Message)
        Next
    End Sub

    ''' <summary>The host's rules for the controls: there are none for this module.</summary>
    Public Sub GctlSetRoules()
    End Sub

    ''' <summary>Enables and shows the control (a Control or a toolbar item).</summary>
    Public Sub GctlSetVisEnab(ByVal oCtrl As Object, ByVal bFlag As Boolean)
        If TypeOf oCtrl Is Control Then
            CType(oCtrl, Control).Enabled = True
            CType(oCtrl, Control).Visible = True
        ElseIf TypeOf oCtrl Is DevExpress.XtraBars.BarItem Then
            CType(oCtrl, DevExpress.XtraBars.BarItem).Enabled = True
            CType(oCtrl, DevExpress.XtraBars.BarItem).Visible = True
        End If
    End Sub

    ''' <summary>The host's default values for the controls: there are none for this module.</summary>
    Public Sub GctlApplicaDefaultValue(ByVal bFlag As Boolean)
    End Sub

    Public Sub InitControlsBeginEndInit(ByVal ctrl As Control, ByVal bEnd As Boolean)
        If bEnd Then
            ctrl.ResumeLayout(True)
        Else
            ctrl.SuspendLayout()
        End If
    End Sub

    ''' <summary>Customisation scripts: the module has none.</summary>
    Public Function NTSScriptExec(ByVal strEvent As String, ByVal oForm As Object, ByVal oArgs As Object) As Object
        Return Nothing
    End Function

    ''' <summary>A new instance of the form class of that name.</summary>
    Public Function NTSNewFormModal(ByVal strFormName As String) As Form
        Dim t As Type = TrovaTipo("SytaVan." & strFormName)
        If t Is Nothing Then Throw New ArgumentException("Form " & strFormName & " non trovata.")
        Return CType(Activator.CreateInstance(t), Form)
    End Function

    ''' <summary>The focused control inside ctrl, or Nothing.</summary>
    Public Function NTSFindControlFocused(ByVal ctrl As Control) As Control
        Dim c As Control = ctrl
        Do While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
            c = CType(c, ContainerControl).ActiveControl
        Loop
        If c Is ctrl Then
            c = Nothing
            For Each child As Control In ctrl.Controls
                If child.ContainsFocus Then Return If(child.Focused, child, NTSFindControlFocused(child))
            Next
        End If
        Return c
    End Function

    ''' <summary>The editor the zoom (F4) applies to: the focused control.</summary>
    Public Function NTSFindControlForZoom() As Control
        Return NTSFindControlFocused(Me)
    End Function

    ''' <summary>The look-up of the focused editor's table (NTSSetParamTabe); the choice is validated.</summary>
    Public Sub NTSCallStandardZoom()
        Dim ed As NTSTextBox = TryCast(NTSFindControlForZoom(), NTSTextBox)
        If ed Is Nothing OrElse ed.nTabella = 0 Then Exit Sub
        Dim strScelto As String = NTSZOOM.ZoomTabella(ed.nTabella, DittaCorrente, ed.Text, Me)
        If strScelto IsNot Nothing AndAlso strScelto <> ed.Text Then
            ed.NTSTextDB = strScelto
        End If
    End Sub

    ''' <summary>Proposes the field's text to the look-up that follows; a cancel hands it back.</summary>
    Public Sub SetFastZoom(ByVal strValue As String, ByVal oPar As CLE__PATB)
        NTSZOOM.strIn = If(strValue, "")
        oPar.strProposto = If(strValue, "")
    End Sub

    ''' <summary>Runs the validation of the focused editor, as leaving it does.</summary>
    Public Sub ValidaLastControl()
        Dim ed As NTSTextBox = TryCast(NTSFindControlFocused(Me), NTSTextBox)
        If ed IsNot Nothing Then ed.Valida()
    End Sub
End Class
