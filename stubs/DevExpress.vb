' Stand-in (outside code): the small subset of the DevExpress WinForms types that the designers of
' the F24 module use, written on plain System.Windows.Forms. Only the called members exist.

Namespace Global.DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Private nHAlignment As HorzAlignment = HorzAlignment.Default
        Friend Event Changed As EventHandler
        Public Property HAlignment As HorzAlignment
            Get
                Return nHAlignment
            End Get
            Set(value As HorzAlignment)
                nHAlignment = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Colours and text options of a control; the owner listens to Changed.</summary>
    Public Class AppearanceObject
        Private clBack As Color = Color.Empty
        Private clFore As Color = Color.Empty
        Public Event Changed As EventHandler
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property GradientMode As System.Drawing.Drawing2D.LinearGradientMode

        Public Sub New()
            AddHandler TextOptions.Changed, Sub(s, e) RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property BackColor As Color
            Get
                Return clBack
            End Get
            Set(value As Color)
                ' Assigning the colour here leaves Options.UseBackColor as it was; in DevExpress
                ' an assigned BackColor also sets UseBackColor to True.
                clBack = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return clFore
            End Get
            Set(value As Color)
                ' Assigning the colour here leaves Options.UseForeColor as it was; in DevExpress
                ' an assigned ForeColor also sets UseForeColor to True.
                clFore = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

End Namespace

Namespace Global.DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace

Namespace Global.DevExpress.XtraEditors

    ''' <summary>Placeholder so that "Imports DevExpress.XtraEditors" names a namespace.</summary>
    Public Class XtraEditorsInfo
    End Class

End Namespace

Namespace Global.DevExpress.XtraEditors.Repository

    ''' <summary>Placeholder so that "Imports DevExpress.XtraEditors.Repository" names a namespace.</summary>
    Public Class RepositoryInfo
    End Class

End Namespace

Namespace Global.DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis
        Combo
        Glyph
    End Enum

    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
    End Enum

    Public Enum CheckStyles
        Standard
        Radio
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButton
        ''' <summary>
        ''' The kind is ignored and no button property keeps it; DevExpress's EditorButton stores it
        ''' in its Kind property.
        ''' </summary>
        Public Sub New(Optional ByVal kind As ButtonPredefines = ButtonPredefines.Ellipsis)
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Public Sub AddRange(ByVal buttons() As EditorButton)
            For Each b As EditorButton In buttons
                Add(b)
            Next
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraTab

    ''' <summary>
    ''' In this stub the page is a plain WinForms TabPage; DevExpress's XtraTabPage does not derive
    ''' from TabPage.
    ''' </summary>
    Public Class XtraTabPage
        Inherits System.Windows.Forms.TabPage
    End Class

End Namespace

Namespace Global.DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    ''' <summary>The strip of the form's edge that holds the bars docked there.</summary>
    Public Class BarDockControl
        Inherits System.Windows.Forms.Control
        Public Sub New()
            ' The strip stays zero-sized and holds nothing here; in DevExpress the bar manager
            ' sizes it to fit the bars docked at that edge.
            Size = New Size(0, 0)
        End Sub
    End Class

    Public Class BarShortcut
        Public ReadOnly Property Key As System.Windows.Forms.Keys
        Public Sub New(ByVal key As System.Windows.Forms.Keys)
            Me.Key = key
        End Sub
        Public Overrides Function ToString() As String
            Dim strMod As String = ""
            If (Key And Keys.Control) = Keys.Control Then strMod &= "Ctrl+"
            If (Key And Keys.Shift) = Keys.Shift Then strMod &= "Shift+"
            If (Key And Keys.Alt) = Keys.Alt Then strMod &= "Alt+"
            Return strMod & (Key And Keys.KeyCode).ToString
        End Function
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    ''' <summary>A toolbar item; the bar manager shows it as a ToolStripItem.</summary>
    Public Class BarItem
        Inherits System.ComponentModel.Component
        Private strCaption As String = ""
        Private bEnabled As Boolean = True
        Private bVisible As Boolean = True
        Private imgGlyph As Image
        Private strGlyphPath As String = ""
        Public Event ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)
        Friend Event Changed As EventHandler

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property ItemShortcut As BarShortcut

        Public Property Caption As String
            Get
                Return strCaption
            End Get
            Set(value As String)
                strCaption = value
                OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return bEnabled
            End Get
            Set(value As Boolean)
                bEnabled = value
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return bVisible
            End Get
            Set(value As Boolean)
                bVisible = value
                OnChanged()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return imgGlyph
            End Get
            Set(value As Image)
                imgGlyph = value
                OnChanged()
            End Set
        End Property

        ''' <summary>The image file of the item; it replaces Glyph when the file exists.</summary>
        Public Property GlyphPath As String
            Get
                Return strGlyphPath
            End Get
            Set(value As String)
                strGlyphPath = If(value, "")
                Dim strFile As String = strGlyphPath.Replace("\", IO.Path.DirectorySeparatorChar)
                If strFile <> "" AndAlso IO.File.Exists(strFile) Then
                    Try
                        imgGlyph = Image.FromFile(strFile)
                    Catch
                    End Try
                End If
                OnChanged()
            End Set
        End Property

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Raises ItemClick, as a click or the shortcut does.</summary>
        Public Sub PerformClick()
            If bEnabled And bVisible Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
        Public Sub New(ByVal item As BarItem)
            Me.New(item, False)
        End Sub
        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)
        Public Sub AddRange(ByVal links() As LinkPersistInfo)
            For Each l As LinkPersistInfo In links
                Add(l)
            Next
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean
        Public Property DisableClose As Boolean
        Public Property DrawDragBorder As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Public ReadOnly Property OptionsBar As New BarOptions
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid

    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

End Namespace

Namespace Global.DevExpress.XtraGrid.Columns

    ''' <summary>
    ''' No member of a grid column exists in this stub; DevExpress's GridColumn has its caption,
    ''' field name, visibility and much more.
    ''' </summary>
    Public Class GridColumn
        Inherits System.ComponentModel.Component
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class BaseView
        Inherits System.ComponentModel.Component
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Grid

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

End Namespace
