Partial Class FRMF4HLF4
    Inherits FRM__CHIL

    'Form esegue l'overload del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Private Sub InitializeComponent()
        Me.pnPulsanti = New SytaVan.NTSPanel
        Me.cmdAnnulla = New SytaVan.NTSButton
        Me.cmdOk = New SytaVan.NTSButton
        Me.grHlf4 = New SytaVan.NTSGrid
        Me.grvHlf4 = New SytaVan.NTSGridView
        Me.tf_num = New SytaVan.NTSGridColumn
        Me.an_descr1 = New SytaVan.NTSGridColumn
        Me.tf_totdoc = New SytaVan.NTSGridColumn
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPulsanti.SuspendLayout()
        CType(Me.grHlf4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvHlf4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'frmAuto
        '
        Me.frmAuto.Appearance.BackColor = System.Drawing.Color.Black
        Me.frmAuto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmAuto.Appearance.Options.UseBackColor = True
        Me.frmAuto.Appearance.Options.UseImage = True
        '
        'pnPulsanti
        '
        Me.pnPulsanti.AllowDrop = True
        Me.pnPulsanti.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPulsanti.Appearance.Options.UseBackColor = True
        Me.pnPulsanti.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPulsanti.Controls.Add(Me.cmdAnnulla)
        Me.pnPulsanti.Controls.Add(Me.cmdOk)
        Me.pnPulsanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPulsanti.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnPulsanti.Location = New System.Drawing.Point(650, 0)
        Me.pnPulsanti.Name = "pnPulsanti"
        Me.pnPulsanti.NTSActiveTrasparency = True
        Me.pnPulsanti.Size = New System.Drawing.Size(152, 334)
        Me.pnPulsanti.TabIndex = 3
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAnnulla.ImagePath = ""
        Me.cmdAnnulla.ImageText = ""
        Me.cmdAnnulla.Location = New System.Drawing.Point(9, 48)
        Me.cmdAnnulla.Margin = New System.Windows.Forms.Padding(3, 1, 3, 3)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.NTSContextMenu = Nothing
        Me.cmdAnnulla.Size = New System.Drawing.Size(131, 26)
        Me.cmdAnnulla.TabIndex = 3
        Me.cmdAnnulla.Text = "&Annulla"
        '
        'cmdOk
        '
        Me.cmdOk.ImagePath = ""
        Me.cmdOk.ImageText = ""
        Me.cmdOk.Location = New System.Drawing.Point(9, 19)
        Me.cmdOk.Margin = New System.Windows.Forms.Padding(3, 1, 3, 2)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.NTSContextMenu = Nothing
        Me.cmdOk.Size = New System.Drawing.Size(131, 26)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "&Seleziona"
        '
        'grHlf4
        '
        Me.grHlf4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grHlf4.EmbeddedNavigator.Name = ""
        Me.grHlf4.Location = New System.Drawing.Point(0, 0)
        Me.grHlf4.MainView = Me.grvHlf4
        Me.grHlf4.Name = "grHlf4"
        Me.grHlf4.Size = New System.Drawing.Size(650, 334)
        Me.grHlf4.TabIndex = 4
        Me.grHlf4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvHlf4})
        '
        'grvHlf4
        '
        Me.grvHlf4.ActiveFilterEnabled = False
        Me.grvHlf4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.tf_num, Me.an_descr1, Me.tf_totdoc})
        Me.grvHlf4.Enabled = True
        Me.grvHlf4.GridControl = Me.grHlf4
        Me.grvHlf4.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.grvHlf4.MinRowHeight = 14
        Me.grvHlf4.Name = "grvHlf4"
        Me.grvHlf4.NTSAllowDelete = True
        Me.grvHlf4.NTSAllowInsert = True
        Me.grvHlf4.NTSAllowUpdate = True
        Me.grvHlf4.NTSMenuContext = Nothing
        Me.grvHlf4.OptionsCustomization.AllowRowSizing = True
        Me.grvHlf4.OptionsFilter.AllowFilterEditor = False
        Me.grvHlf4.OptionsNavigation.EnterMoveNextColumn = True
        Me.grvHlf4.OptionsNavigation.UseTabKey = False
        Me.grvHlf4.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grvHlf4.OptionsView.ColumnAutoWidth = False
        Me.grvHlf4.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grvHlf4.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grvHlf4.OptionsView.ShowGroupPanel = False
        Me.grvHlf4.RowHeight = 14
        '
        'tf_num
        '
        Me.tf_num.AppearanceCell.Options.UseBackColor = True
        Me.tf_num.AppearanceCell.Options.UseTextOptions = True
        Me.tf_num.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tf_num.Caption = "Progr."
        Me.tf_num.Enabled = True
        Me.tf_num.FieldName = "tf_num"
        Me.tf_num.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tf_num.Name = "tf_num"
        Me.tf_num.NTSRepositoryComboBox = Nothing
        Me.tf_num.NTSRepositoryItemCheck = Nothing
        Me.tf_num.NTSRepositoryItemMemo = Nothing
        Me.tf_num.NTSRepositoryItemText = Nothing
        Me.tf_num.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tf_num.OptionsFilter.AllowFilter = False
        Me.tf_num.Visible = True
        Me.tf_num.VisibleIndex = 0
        '
        'an_descr1
        '
        Me.an_descr1.AppearanceCell.Options.UseBackColor = True
        Me.an_descr1.AppearanceCell.Options.UseTextOptions = True
        Me.an_descr1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.an_descr1.Caption = "Cliente"
        Me.an_descr1.Enabled = True
        Me.an_descr1.FieldName = "an_descr1"
        Me.an_descr1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.an_descr1.Name = "an_descr1"
        Me.an_descr1.NTSRepositoryComboBox = Nothing
        Me.an_descr1.NTSRepositoryItemCheck = Nothing
        Me.an_descr1.NTSRepositoryItemMemo = Nothing
        Me.an_descr1.NTSRepositoryItemText = Nothing
        Me.an_descr1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.an_descr1.OptionsFilter.AllowFilter = False
        Me.an_descr1.Visible = True
        Me.an_descr1.VisibleIndex = 1
        '
        'tf_totdoc
        '
        Me.tf_totdoc.AppearanceCell.Options.UseBackColor = True
        Me.tf_totdoc.AppearanceCell.Options.UseTextOptions = True
        Me.tf_totdoc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tf_totdoc.Caption = "Importo"
        Me.tf_totdoc.Enabled = True
        Me.tf_totdoc.FieldName = "tf_totdoc"
        Me.tf_totdoc.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tf_totdoc.Name = "tf_totdoc"
        Me.tf_totdoc.NTSRepositoryComboBox = Nothing
        Me.tf_totdoc.NTSRepositoryItemCheck = Nothing
        Me.tf_totdoc.NTSRepositoryItemMemo = Nothing
        Me.tf_totdoc.NTSRepositoryItemText = Nothing
        Me.tf_totdoc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tf_totdoc.OptionsFilter.AllowFilter = False
        Me.tf_totdoc.Visible = True
        Me.tf_totdoc.VisibleIndex = 2
        '
        'FRMF4HLF4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(802, 334)
        Me.Controls.Add(Me.grHlf4)
        Me.Controls.Add(Me.pnPulsanti)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.MinimizeBox = False
        Me.Name = "FRMF4HLF4"
        Me.Text = "ZOOM DELEGHE F24"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPulsanti.ResumeLayout(False)
        CType(Me.grHlf4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvHlf4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents pnPulsanti As NTSPanel
    Public WithEvents cmdAnnulla As NTSButton
    Public WithEvents cmdOk As NTSButton
    Public WithEvents grHlf4 As NTSGrid
    Public WithEvents grvHlf4 As NTSGridView
    Public WithEvents GridColumn10 As NTSGridColumn
    Public WithEvents GridColumn11 As NTSGridColumn
    Public WithEvents GridColumn12 As NTSGridColumn
    Public WithEvents tf_num As NTSGridColumn
    Public WithEvents an_descr1 As NTSGridColumn
    Public WithEvents tf_totdoc As NTSGridColumn
End Class
