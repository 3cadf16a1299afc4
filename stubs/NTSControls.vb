' Stand-in (outside code): the framework's NTS* editors, labels, check boxes, panels, tabs and
' scroll bars, on plain System.Windows.Forms, with the members the F24 module calls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

''' <summary>Properties of a text editor (appearance, buttons, length).</summary>
Public Class NTSTextEditProperties
    Implements ISupportInitialize
    Private ReadOnly oOwner As NTSTextBox
    Public ReadOnly Property Appearance As New AppearanceObject
    ''' <summary>
    ''' This stub never applies AppearanceDisabled: a disabled editor just takes
    ''' SystemColors.Control, while DevExpress draws a disabled editor with these settings.
    ''' </summary>
    Public ReadOnly Property AppearanceDisabled As New AppearanceObject
    ''' <summary>
    ''' The buttons are only kept in this stub and none is drawn; a DevExpress button editor shows
    ''' each button of this collection beside the text.
    ''' </summary>
    Public ReadOnly Property Buttons As New EditorButtonCollection
    Public Property AutoHeight As Boolean = True

    Friend Sub New(ByVal owner As NTSTextBox)
        oOwner = owner
        AddHandler Appearance.Changed, Sub(s, e) oOwner.ApplicaAspetto()
    End Sub

    Public Property MaxLength As Integer
        Get
            Return oOwner.MaxLength
        End Get
        Set(value As Integer)
            oOwner.MaxLength = value
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
        oOwner.ApplicaAspetto()
    End Sub
End Class

''' <summary>Properties of a check box or radio button; Caption is the visible text.</summary>
Public Class NTSCheckEditProperties
    Implements ISupportInitialize
    Private ReadOnly oOwner As Control
    Public ReadOnly Property Appearance As New AppearanceObject
    Public Property AutoHeight As Boolean = True
    Public Property CheckStyle As CheckStyles = CheckStyles.Standard

    Friend Sub New(ByVal owner As Control)
        oOwner = owner
        AddHandler Appearance.Changed, Sub(s, e) If Appearance.BackColor <> Color.Empty Then oOwner.BackColor = Appearance.BackColor
    End Sub

    Public Property Caption As String
        Get
            Return oOwner.Text
        End Get
        Set(value As String)
            oOwner.Text = value
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>Properties of a list-only combo box.</summary>
Public Class NTSComboProperties
    Implements ISupportInitialize
    Private ReadOnly oOwner As ComboBox
    Public ReadOnly Property Buttons As New EditorButtonCollection
    Public Property AutoHeight As Boolean = True
    ''' <summary>
    ''' TextEditStyle is only kept in this stub, where the box is always list-only; in DevExpress,
    ''' Standard lets the user type a text.
    ''' </summary>
    Public Property TextEditStyle As TextEditStyles = TextEditStyles.DisableTextEditor

    Friend Sub New(ByVal owner As ComboBox)
        oOwner = owner
    End Sub

    Public Property DropDownRows As Integer
        Get
            Return oOwner.MaxDropDownItems
        End Get
        Set(value As Integer)
            oOwner.MaxDropDownItems = Math.Max(1, Math.Min(100, value))
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>
''' Common base of the text editors. NTSOldValue holds the text the editor had before the current
''' edit: it is taken when the editor gets the focus and again after the Validated handlers ran.
''' A disabled editor has another BackColor than an enabled one.
''' </summary>
Public Class NTSTextBox
    Inherits TextBox
    Protected oMenuPar As CLE__MENU
    Protected strCaptionPar As String = ""
    Friend nTabella As Integer
    Private bInScrittura As Boolean
    Public ReadOnly Property Properties As NTSTextEditProperties
    Public Property NTSDbField As String = ""
    Public Property NTSForzaVisZoom As Boolean
    Public Property NTSOldValue As Object = ""

    Public Sub New()
        Properties = New NTSTextEditProperties(Me)
        BackColor = SystemColors.Window
    End Sub

    Public Property EditValue As Object
        Get
            Return Text
        End Get
        Set(value As Object)
            Text = NTSCStr(value)
        End Set
    End Property

    ''' <summary>Writes a value chosen in a look-up; it is validated as a typed one.</summary>
    Public Property NTSTextDB As String
        Get
            Return Text
        End Get
        Set(value As String)
            bInScrittura = True
            Try
                Text = If(value, "")
            Finally
                bInScrittura = False
            End Try
            Valida()
        End Set
    End Property

    Public ReadOnly Property OldEditValue As Object
        Get
            Return NTSOldValue
        End Get
    End Property

    Friend Sub ApplicaAspetto()
        ' Only the horizontal alignment of Appearance reaches the editor in this stub; DevExpress
        ' also applies the appearance's colours and font.
        Select Case Properties.Appearance.TextOptions.HAlignment
            Case HorzAlignment.Far
                TextAlign = HorizontalAlignment.Right
            Case HorzAlignment.Center
                TextAlign = HorizontalAlignment.Center
            Case Else
                TextAlign = HorizontalAlignment.Left
        End Select
    End Sub

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        BackColor = If(Enabled, SystemColors.Window, SystemColors.Control)
        MyBase.OnEnabledChanged(e)
    End Sub

    ''' <summary>A text the program sets outside an edit is also the value before the next edit.</summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        If Not Focused And Not bInScrittura Then NTSOldValue = Text
        MyBase.OnTextChanged(e)
    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        NTSOldValue = Text
        MyBase.OnEnter(e)
    End Sub

    ''' <summary>True when the text is acceptable; otherwise the editor goes back to NTSOldValue.</summary>
    Protected Overridable Function TestoValido() As Boolean
        Return True
    End Function

    Protected Sub Errore(ByVal strMsg As String)
        If oMenuPar IsNot Nothing Then
            oMenuPar.App.MsgBoxErr(strMsg)
        Else
            MessageBox.Show(strMsg, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Protected Overrides Sub OnValidating(e As CancelEventArgs)
        If Not TestoValido() Then Text = NTSCStr(NTSOldValue)
        MyBase.OnValidating(e)
    End Sub

    Protected Overrides Sub OnValidated(e As EventArgs)
        MyBase.OnValidated(e)
        NTSOldValue = Text
    End Sub

    ''' <summary>Runs the validation the editor runs when it loses the focus.</summary>
    Friend Sub Valida()
        OnValidating(New CancelEventArgs)
        OnValidated(EventArgs.Empty)
    End Sub
End Class

Public Class NTSTextBoxStr
    Inherits NTSTextBox

    Public Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal nMaxLen As Integer, Optional ByVal bFlag As Boolean = False)
        oMenuPar = oMenu
        strCaptionPar = strCaption
        MaxLength = If(nMaxLen <= 0, 32767, nMaxLen)
    End Sub

    Public Sub NTSSetParamTabe(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal nTable As Integer, ByVal bFlag As Boolean)
        oMenuPar = oMenu
        strCaptionPar = strCaption
        nTabella = nTable
    End Sub
End Class

''' <summary>Numeric editor: format, length and range are checked when it loses the focus.</summary>
Public Class NTSTextBoxNum
    Inherits NTSTextBox
    Private dMinPar As Double = Double.MinValue
    Private dMaxPar As Double = Double.MaxValue
    Public Property NTSFormat As String = "0"

    Public Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal strFormat As String, ByVal nMaxLen As Integer, ByVal dMin As Double, ByVal dMax As Double)
        oMenuPar = oMenu
        strCaptionPar = strCaption
        NTSFormat = strFormat
        dMinPar = dMin
        dMaxPar = dMax
        ' The length counts the digits; a sign, the thousands separators and the decimals get
        ' their own room.
        MaxLength = If(nMaxLen <= 0, 32767, nMaxLen + If(dMin < 0, 1, 0) + If(strFormat = "0", 0, nMaxLen \ 3 + 3))
    End Sub

    Public Sub NTSSetParamTabe(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal nTable As Integer)
        oMenuPar = oMenu
        strCaptionPar = strCaption
        nTabella = nTable
    End Sub

    Protected Overrides Function TestoValido() As Boolean
        Dim dValore As Decimal
        If Text.Trim = "" Then
            Text = "0"
            Return True
        End If
        If Not Decimal.TryParse(Text.Trim, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, dValore) Then
            Errore("Il valore del campo '" & strCaptionPar & "' non è numerico.")
            Return False
        End If
        If CDbl(dValore) < dMinPar Or CDbl(dValore) > dMaxPar Then
            Errore("Il valore del campo '" & strCaptionPar & "' deve essere compreso tra " & dMinPar.ToString & " e " & dMaxPar.ToString & ".")
            Return False
        End If
        Text = dValore.ToString(NTSFormat)
        Return True
    End Function
End Class

''' <summary>Date editor (dd/mm/yyyy); bFlag of NTSSetParam allows an empty date.</summary>
Public Class NTSTextBoxData
    Inherits NTSTextBox
    Private bVuotoAmmesso As Boolean = True

    Public Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal bFlag As Boolean)
        oMenuPar = oMenu
        strCaptionPar = strCaption
        bVuotoAmmesso = bFlag
        MaxLength = 10
    End Sub

    Protected Overrides Function TestoValido() As Boolean
        Dim dtValore As Date
        If Text.Trim = "" Then
            If bVuotoAmmesso Then Return True
            Errore("Il campo '" & strCaptionPar & "' è obbligatorio.")
            Return False
        End If
        If Not Date.TryParse(Text.Trim, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, dtValore) Then
            Errore("Il campo '" & strCaptionPar & "' non contiene una data valida.")
            Return False
        End If
        Text = dtValore.ToString("dd/MM/yyyy")
        Return True
    End Function
End Class

Public Class NTSLabel
    Inherits Label
    Public Property NTSDbField As String = ""
    Public Property Tooltip As String = ""
End Class

Public Class NTSCheckBox
    Inherits CheckBox
    Public ReadOnly Property Properties As NTSCheckEditProperties
    Public Property NTSCheckValue As String = "S"
    Public Property NTSUnCheckValue As String = "N"

    Public Sub New()
        Properties = New NTSCheckEditProperties(Me)
    End Sub

    Public Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal strCheckValue As String, ByVal strUnCheckValue As String)
        NTSCheckValue = strCheckValue
        NTSUnCheckValue = strUnCheckValue
    End Sub
End Class

Public Class NTSRadioButton
    Inherits RadioButton
    Public ReadOnly Property Properties As NTSCheckEditProperties
    Public Property NTSCheckValue As String = "S"

    Public Sub New()
        Properties = New NTSCheckEditProperties(Me)
    End Sub

    Public Property EditValue As Object
        Get
            Return Checked
        End Get
        Set(value As Object)
            Checked = CBool(value)
        End Set
    End Property

    Public Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal strCheckValue As String)
        NTSCheckValue = strCheckValue
    End Sub
End Class

''' <summary>List-only combo box; SelectedValue matches the value whatever its type.</summary>
Public Class NTSComboBox
    Inherits ComboBox
    Public ReadOnly Property Properties As NTSComboProperties
    Public Property NTSDbField As String = ""

    Public Sub New()
        Properties = New NTSComboProperties(Me)
        DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Public Sub NTSSetParam(ByVal strCaption As String)
    End Sub

    ''' <summary>While the list is bound but its ValueMember not yet set there is no value to announce.</summary>
    Protected Overrides Sub OnSelectedValueChanged(e As EventArgs)
        If DataSource IsNot Nothing And ValueMember = "" Then Exit Sub
        MyBase.OnSelectedValueChanged(e)
    End Sub

    Public Shadows Property SelectedValue As Object
        Get
            Return MyBase.SelectedValue
        End Get
        Set(value As Object)
            For i As Integer = 0 To Items.Count - 1
                If NTSCStr(FilterItemOnProperty(Items(i), ValueMember)) = NTSCStr(value) Then
                    SelectedIndex = i
                    Exit Property
                End If
            Next
            SelectedIndex = -1
        End Set
    End Property
End Class

''' <summary>Group box: a panel that draws its caption (Text) and frame.</summary>
Public Class NTSGroupBox
    Inherits Panel
    Implements ISupportInitialize
    Private nBordo As BorderStyles = BorderStyles.Default
    Private bCaption As Boolean = True
    Public ReadOnly Property Appearance As New AppearanceObject

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        AddHandler Appearance.Changed, Sub(s, e) If Appearance.BackColor <> Color.Empty Then BackColor = Appearance.BackColor
    End Sub

    Public Shadows Property BorderStyle As BorderStyles
        Get
            Return nBordo
        End Get
        Set(value As BorderStyles)
            nBordo = value
            Invalidate()
        End Set
    End Property

    Public Property ShowCaption As Boolean
        Get
            Return bCaption
        End Get
        Set(value As Boolean)
            bCaption = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim nTop As Integer = 0
        If bCaption And Text <> "" Then
            e.Graphics.DrawString(Text, Font, SystemBrushes.ControlText, 4, 2)
            nTop = Font.Height + 4
        End If
        If nBordo <> BorderStyles.NoBorder Then
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, nTop, Width - 1, Height - nTop - 1)
        End If
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class NTSPanel
    Inherits Panel
    Implements ISupportInitialize
    Public ReadOnly Property Appearance As New AppearanceObject
    ''' <summary>
    ''' LookAndFeel is only kept in this stub and the panel ignores its skin; in DevExpress the
    ''' panel is painted with it.
    ''' </summary>
    Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
    Public Property NTSActiveTrasparency As Boolean

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        AddHandler Appearance.Changed, Sub(s, e) If Appearance.BackColor <> Color.Empty Then BackColor = Appearance.BackColor
    End Sub

    Public Shadows Property BorderStyle As BorderStyles
        Get
            ' Any style other than NoBorder reads back as Default in this stub, because the panel
            ' has only a single-line frame or none; DevExpress gives back the style that was set.
            Return If(MyBase.BorderStyle = Windows.Forms.BorderStyle.None, BorderStyles.NoBorder, BorderStyles.Default)
        End Get
        Set(value As BorderStyles)
            MyBase.BorderStyle = If(value = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class NTSButton
    Inherits Button
    Public Property ImagePath As String = ""
    Public Property ImageText As String = ""
    Public Property NTSContextMenu As ContextMenuStrip
End Class

Public Class NTSTabControl
    Inherits TabControl
    Implements ISupportInitialize

    Public Property SelectedTabPage As DevExpress.XtraTab.XtraTabPage
        Get
            Return TryCast(SelectedTab, DevExpress.XtraTab.XtraTabPage)
        End Get
        Set(value As DevExpress.XtraTab.XtraTabPage)
            SelectedTab = value
        End Set
    End Property

    Public Property SelectedTabPageIndex As Integer
        Get
            Return SelectedIndex
        End Get
        Set(value As Integer)
            SelectedIndex = value
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class NTSTabPage
    Inherits DevExpress.XtraTab.XtraTabPage
    Public Property Enable As Boolean = True
End Class

Public Class NTSHScrollBar
    Inherits HScrollBar
End Class

Public Class NTSVScrollBar
    Inherits VScrollBar
End Class

''' <summary>Folder chooser; SelectedPath is never Nothing.</summary>
Public Class NTSFolderBrowserDialog
    Inherits Component
    Private ReadOnly dlg As New FolderBrowserDialog
    Public Property oMenu As CLE__MENU

    Public Property RootFolder As Environment.SpecialFolder
        Get
            Return dlg.RootFolder
        End Get
        Set(value As Environment.SpecialFolder)
            dlg.RootFolder = value
        End Set
    End Property

    Public Property SelectedPath As String
        Get
            Return If(dlg.SelectedPath, "")
        End Get
        Set(value As String)
            dlg.SelectedPath = value
        End Set
    End Property

    Public Function ShowDialog() As DialogResult
        Return dlg.ShowDialog()
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then dlg.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
