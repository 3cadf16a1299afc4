' Stand-in (outside code): the framework's toolbar (NTSBarManager, NTSBar and its items) on a
' WinForms ToolStrip. The bar is shown docked at the top of the form; each item shows its
' caption, glyph and enabled state, and a click or its shortcut key raises ItemClick.
Imports System.ComponentModel
Imports DevExpress.XtraBars

Public Class NTSBarManager
    Inherits Component
    Implements ISupportInitialize
    Private frmHost As Control
    Private ReadOnly dicVoci As New Dictionary(Of BarItem, ToolStripItem)
    Public ReadOnly Property Bars As New List(Of Bar)
    Public ReadOnly Property DockControls As New List(Of BarDockControl)
    Public ReadOnly Property Items As New List(Of BarItem)
    ''' <summary>
    ''' AllowCustomization is only kept in this stub; in DevExpress, True lets the user customise
    ''' the bars at run time.
    ''' </summary>
    Public Property AllowCustomization As Boolean
    Public Property MaxItemId As Integer

    Public Property Form As Control
        Get
            Return frmHost
        End Get
        Set(value As Control)
            frmHost = value
            Dim frm As Form = TryCast(value, Form)
            If frm IsNot Nothing Then
                frm.KeyPreview = True
                AddHandler frm.KeyDown, AddressOf Form_KeyDown
            End If
        End Set
    End Property

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        For Each it As BarItem In Items
            If it.ItemShortcut IsNot Nothing AndAlso it.ItemShortcut.Key = e.KeyData AndAlso it.Enabled AndAlso it.Visible Then
                e.Handled = True
                it.PerformClick()
                Exit Sub
            End If
        Next
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        Dim dcTop As BarDockControl = DockControls.FirstOrDefault()
        For Each b As Bar In Bars
            Dim ts As New ToolStrip With {.Name = b.BarName, .Text = b.Text, .Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .ImageScalingSize = New Size(16, 16), .LayoutStyle = ToolStripLayoutStyle.Flow}
            For Each l As LinkPersistInfo In b.LinksPersistInfo
                If l.BeginGroup And ts.Items.Count > 0 Then ts.Items.Add(New ToolStripSeparator)
                ts.Items.Add(CreaVoce(l.Item))
            Next
            If dcTop IsNot Nothing Then
                Dim dc As BarDockControl = dcTop
                dc.Dock = DockStyle.Top
                dc.Height = ts.PreferredSize.Height
                dc.Controls.Add(ts)
                ' The items wrap on more rows when the form is narrow; the strip grows with them.
                AddHandler ts.SizeChanged, Sub(s, e) dc.Height = ts.Height
            ElseIf frmHost IsNot Nothing Then
                frmHost.Controls.Add(ts)
            End If
        Next
    End Sub

    Private Function CreaVoce(ByVal it As BarItem) As ToolStripItem
        Dim tsi As ToolStripItem
        Dim sub1 As NTSBarSubItem = TryCast(it, NTSBarSubItem)
        If sub1 IsNot Nothing Then
            Dim dd As New ToolStripDropDownButton
            For Each l As LinkPersistInfo In sub1.LinksPersistInfo
                dd.DropDownItems.Add(CreaVoce(l.Item))
            Next
            tsi = dd
        ElseIf TypeOf it Is NTSBarMenuItem Then
            tsi = New ToolStripMenuItem
            AddHandler tsi.Click, Sub(s, e) it.PerformClick()
        Else
            tsi = New ToolStripButton
            AddHandler tsi.Click, Sub(s, e) it.PerformClick()
        End If
        tsi.Name = it.Name
        tsi.TextImageRelation = TextImageRelation.ImageBeforeText
        dicVoci(it) = tsi
        AddHandler it.Changed, Sub(s, e) AggiornaVoce(it)
        AggiornaVoce(it)
        Return tsi
    End Function

    Private Sub AggiornaVoce(ByVal it As BarItem)
        Dim tsi As ToolStripItem = Nothing
        If Not dicVoci.TryGetValue(it, tsi) Then Exit Sub
        tsi.Text = it.Caption
        tsi.Image = it.Glyph
        tsi.Enabled = it.Enabled
        tsi.Visible = it.Visible
        tsi.ToolTipText = it.Caption & If(it.ItemShortcut IsNot Nothing, " (" & it.ItemShortcut.ToString & ")", "")
    End Sub
End Class

Public Class NTSBar
    Inherits Bar

    ''' <summary>The tooltips are built from caption and shortcut of each item.</summary>
    Public Sub NTSSetToolTip()
    End Sub
End Class

Public Class NTSBarButtonItem
    Inherits BarItem
End Class

Public Class NTSBarSubItem
    Inherits BarItem
    Public ReadOnly Property LinksPersistInfo As New LinksInfo
    ''' <summary>
    ''' PaintStyle is only kept in this stub, where every item shows its glyph and caption side by
    ''' side; in DevExpress the paint style chooses whether a link shows its caption, its glyph or
    ''' both.
    ''' </summary>
    Public Property PaintStyle As BarItemPaintStyle
End Class

Public Class NTSBarMenuItem
    Inherits BarItem
    Public Property NTSIsCheckBox As Boolean
End Class
