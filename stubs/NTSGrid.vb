' Stand-in (outside code): the framework's read-only grid (NTSGrid, NTSGridView, NTSGridColumn)
' on a WinForms DataGridView, with the members the F24 look-up list calls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid

Public Class NTSGridColumn
    Inherits DevExpress.XtraGrid.Columns.GridColumn
    Public ReadOnly Property AppearanceCell As New AppearanceObject
    Public ReadOnly Property OptionsColumn As New OpzioniColonna
    Public ReadOnly Property OptionsFilter As New OpzioniFiltroColonna
    Public Property Caption As String = ""
    Public Property Enabled As Boolean = True
    Public Property FieldName As String = ""
    Public Property FilterMode As ColumnFilterMode
    Public Property Name As String = ""
    Public Property NTSRepositoryComboBox As Object
    Public Property NTSRepositoryItemCheck As Object
    Public Property NTSRepositoryItemMemo As Object
    Public Property NTSRepositoryItemText As Object
    Public Property Visible As Boolean = True
    Public Property VisibleIndex As Integer
    Friend strFormato As String = ""

    Public Sub NTSSetParamNUM(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal strFormat As String, ByVal nMaxLen As Integer)
        Caption = strCaption
        strFormato = strFormat
    End Sub

    Public Sub NTSSetParamSTR(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal nMaxLen As Integer)
        Caption = strCaption
    End Sub

    Public Class OpzioniColonna
        ''' <summary>
        ''' AllowSort is only kept in this stub: the text columns the grid builds keep the automatic
        ''' sort mode of DataGridView, so a header click can sort even when AllowSort is False,
        ''' which in DevExpress forbids sorting by that column.
        ''' </summary>
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class OpzioniFiltroColonna
        Public Property AllowFilter As Boolean = True
    End Class
End Class

Public Class NTSGridView
    Inherits DevExpress.XtraGrid.Views.Base.BaseView
    Implements ISupportInitialize
    Public ReadOnly Property Columns As New ColonneGriglia
    Public ReadOnly Property OptionsCustomization As New OpzioniGriglia
    Public ReadOnly Property OptionsFilter As New OpzioniGriglia
    Public ReadOnly Property OptionsNavigation As New OpzioniGriglia
    Public ReadOnly Property OptionsSelection As New OpzioniGriglia
    Public ReadOnly Property OptionsView As New OpzioniGriglia
    Public Property ActiveFilterEnabled As Boolean
    Public Property GridControl As NTSGrid
    Public Property GroupFooterShowMode As DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode
    Public Property MinRowHeight As Integer
    Public Property RowHeight As Integer
    Public Property Name As String = ""
    Public Property NTSAllowDelete As Boolean
    Public Property NTSAllowInsert As Boolean
    Public Property NTSAllowUpdate As Boolean
    Public Property NTSMenuContext As Object
    Private bEnabled As Boolean = True
    Friend strCaption As String = ""

    ''' <summary>False makes the view read-only; rows can still be chosen.</summary>
    Public Property Enabled As Boolean
        Get
            Return bEnabled
        End Get
        Set(value As Boolean)
            bEnabled = value
            If GridControl IsNot Nothing Then GridControl.dgv.ReadOnly = Not value
        End Set
    End Property

    Public Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String)
        Me.strCaption = strCaption
    End Sub

    Public ReadOnly Property RowCount As Integer
        Get
            If GridControl Is Nothing Then Return 0
            Return GridControl.dgv.Rows.Count
        End Get
    End Property

    Public ReadOnly Property Focused As Boolean
        Get
            Return GridControl IsNot Nothing AndAlso GridControl.ContainsFocus
        End Get
    End Property

    Public Function NTSGetCurrentDataRow() As DataRow
        If GridControl Is Nothing OrElse GridControl.dgv.CurrentRow Is Nothing Then Return Nothing
        Dim drv As DataRowView = TryCast(GridControl.dgv.CurrentRow.DataBoundItem, DataRowView)
        If drv Is Nothing Then Return Nothing
        Return drv.Row
    End Function

    Public Function GetFocusedRowCellDisplayText(ByVal strFieldName As String) As String
        Dim dr As DataRow = NTSGetCurrentDataRow()
        If dr Is Nothing OrElse Not dr.Table.Columns.Contains(strFieldName) Then Return ""
        Dim col As NTSGridColumn = Columns.FirstOrDefault(Function(c) String.Equals(c.FieldName, strFieldName, StringComparison.OrdinalIgnoreCase))
        Return Formatta(dr(strFieldName), If(col Is Nothing, "", col.strFormato))
    End Function

    Friend Shared Function Formatta(ByVal oValore As Object, ByVal strFormato As String) As String
        If oValore Is Nothing OrElse IsDBNull(oValore) Then Return ""
        If strFormato <> "" AndAlso TypeOf oValore Is IFormattable Then Return CType(oValore, IFormattable).ToString(strFormato, Nothing)
        Return oValore.ToString
    End Function

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Public Class ColonneGriglia
        Inherits System.Collections.ObjectModel.Collection(Of NTSGridColumn)
        Public Sub AddRange(ByVal cols() As DevExpress.XtraGrid.Columns.GridColumn)
            For Each c As NTSGridColumn In cols
                Add(c)
            Next
        End Sub
    End Class

    ''' <summary>The option groups of the view; the stand-in keeps what is set.</summary>
    Public Class OpzioniGriglia
        Public Property AllowRowSizing As Boolean
        Public Property AllowFilterEditor As Boolean
        Public Property EnterMoveNextColumn As Boolean
        Public Property UseTabKey As Boolean
        Public Property EnableAppearanceFocusedRow As Boolean
        Public Property ColumnAutoWidth As Boolean
        Public Property NewItemRowPosition As DevExpress.XtraGrid.Views.Grid.NewItemRowPosition
        Public Property ShowFilterPanelMode As DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode
        ''' <summary>
        ''' These options are only kept in this stub; for instance no group panel appears whatever
        ''' ShowGroupPanel holds, while in DevExpress True shows it above the rows.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean
    End Class
End Class

Public Class NTSGrid
    Inherits UserControl
    Implements ISupportInitialize
    Friend ReadOnly dgv As New DataGridView
    Private oMainView As DevExpress.XtraGrid.Views.Base.BaseView
    Private oDataSource As Object
    Public ReadOnly Property ViewCollection As New VisteGriglia
    Public ReadOnly Property EmbeddedNavigator As New Navigatore

    Public Sub New()
        dgv.Dock = DockStyle.Fill
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.ReadOnly = True
        dgv.AutoGenerateColumns = False
        dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgv.MultiSelect = False
        dgv.RowHeadersVisible = False
        Controls.Add(dgv)
        AddHandler dgv.MouseDoubleClick, Sub(s, e) OnMouseDoubleClick(e)
        AddHandler dgv.CellFormatting, AddressOf dgv_CellFormatting
    End Sub

    Public Property MainView As DevExpress.XtraGrid.Views.Base.BaseView
        Get
            Return oMainView
        End Get
        Set(value As DevExpress.XtraGrid.Views.Base.BaseView)
            oMainView = value
        End Set
    End Property

    Public Property DataSource As Object
        Get
            Return oDataSource
        End Get
        Set(value As Object)
            oDataSource = value
            ' The grid's columns are built from the view only when a data source is set, so
            ' columns added to the view or a MainView set afterwards do not show until the next
            ' assignment; a DevExpress grid follows its view's columns at any time.
            CreaColonne()
            dgv.DataSource = value
        End Set
    End Property

    Private Sub CreaColonne()
        Dim grv As NTSGridView = TryCast(oMainView, NTSGridView)
        dgv.Columns.Clear()
        If grv Is Nothing Then Exit Sub
        For Each c As NTSGridColumn In grv.Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex)
            Dim dc As New DataGridViewTextBoxColumn With {.DataPropertyName = c.FieldName, .HeaderText = c.Caption, .Name = c.FieldName, .Tag = c}
            ' Every column fills the grid's width whatever OptionsView.ColumnAutoWidth holds; in
            ' DevExpress, False keeps each column's own width and lets the view scroll sideways.
            dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            If c.strFormato <> "" Then dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgv.Columns.Add(dc)
        Next
        dgv.ReadOnly = Not grv.Enabled Or Not grv.NTSAllowUpdate
    End Sub

    Private Sub dgv_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Dim c As NTSGridColumn = TryCast(dgv.Columns(e.ColumnIndex).Tag, NTSGridColumn)
        If c IsNot Nothing AndAlso c.strFormato <> "" AndAlso e.Value IsNot Nothing Then
            e.Value = NTSGridView.Formatta(e.Value, c.strFormato)
            e.FormattingApplied = True
        End If
    End Sub

    Public Shadows Function Focus() As Boolean
        Return dgv.Focus()
    End Function

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Public Class VisteGriglia
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraGrid.Views.Base.BaseView)
        Public Sub AddRange(ByVal views() As DevExpress.XtraGrid.Views.Base.BaseView)
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class

    Public Class Navigatore
        Public Property Name As String = ""
    End Class
End Class
