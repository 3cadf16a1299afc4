Partial Class FRMF4SEF4
    Inherits SytaVan.FRM__CHIL

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdAnnulla As SytaVan.NTSButton
    Public WithEvents cmdOK As SytaVan.NTSButton
    Public WithEvents lbAnno As SytaVan.NTSLabel
    Public WithEvents lbNum As SytaVan.NTSLabel
    Public WithEvents cbMese As SytaVan.NTSComboBox
    Public WithEvents lbMese As SytaVan.NTSLabel
    Public WithEvents pnPulsanti As SytaVan.NTSPanel
    Public WithEvents edAnno As SytaVan.NTSTextBoxNum
    Public WithEvents edNum As SytaVan.NTSTextBoxNum
    Public WithEvents lbNotice As SytaVan.NTSLabel
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdAnnulla = New SytaVan.NTSButton
        Me.cmdOK = New SytaVan.NTSButton
        Me.lbAnno = New SytaVan.NTSLabel
        Me.lbNum = New SytaVan.NTSLabel
        Me.cbMese = New SytaVan.NTSComboBox
        Me.lbMese = New SytaVan.NTSLabel
        Me.pnPulsanti = New SytaVan.NTSPanel
        Me.edAnno = New SytaVan.NTSTextBoxNum
        Me.edNum = New SytaVan.NTSTextBoxNum
        Me.lbNotice = New SytaVan.NTSLabel
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMese.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPulsanti.SuspendLayout()
        CType(Me.edAnno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'cmdAnnulla
        '
        Me.cmdAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAnnulla.ImagePath = ""
        Me.cmdAnnulla.ImageText = ""
        Me.cmdAnnulla.Location = New System.Drawing.Point(0, 27)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.NTSContextMenu = Nothing
        Me.cmdAnnulla.Size = New System.Drawing.Size(129, 26)
        Me.cmdAnnulla.TabIndex = 13
        Me.cmdAnnulla.Text = "Annulla"
        '
        'cmdOK
        '
        Me.cmdOK.ImagePath = ""
        Me.cmdOK.ImageText = ""
        Me.cmdOK.Location = New System.Drawing.Point(0, 0)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.NTSContextMenu = Nothing
        Me.cmdOK.Size = New System.Drawing.Size(129, 26)
        Me.cmdOK.TabIndex = 12
        Me.cmdOK.Text = "Conferma"
        '
        'lbAnno
        '
        Me.lbAnno.AutoSize = True
        Me.lbAnno.BackColor = System.Drawing.Color.Transparent
        Me.lbAnno.Location = New System.Drawing.Point(24, 30)
        Me.lbAnno.Name = "lbAnno"
        Me.lbAnno.NTSDbField = ""
        Me.lbAnno.Size = New System.Drawing.Size(67, 13)
        Me.lbAnno.TabIndex = 27
        Me.lbAnno.Text = "Anno delega"
        Me.lbAnno.Tooltip = ""
        Me.lbAnno.UseMnemonic = False
        '
        'lbNum
        '
        Me.lbNum.AutoSize = True
        Me.lbNum.BackColor = System.Drawing.Color.Transparent
        Me.lbNum.Location = New System.Drawing.Point(24, 82)
        Me.lbNum.Name = "lbNum"
        Me.lbNum.NTSDbField = ""
        Me.lbNum.Size = New System.Drawing.Size(79, 13)
        Me.lbNum.TabIndex = 29
        Me.lbNum.Text = "Numero delega"
        Me.lbNum.Tooltip = ""
        Me.lbNum.UseMnemonic = False
        '
        'cbMese
        '
        Me.cbMese.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbMese.DataSource = Nothing
        Me.cbMese.DisplayMember = ""
        Me.cbMese.Location = New System.Drawing.Point(121, 53)
        Me.cbMese.Name = "cbMese"
        Me.cbMese.NTSDbField = ""
        '
        'cbMese.Properties
        '
        Me.cbMese.Properties.AutoHeight = False
        Me.cbMese.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMese.Properties.DropDownRows = 30
        Me.cbMese.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbMese.SelectedValue = ""
        Me.cbMese.Size = New System.Drawing.Size(158, 20)
        Me.cbMese.TabIndex = 514
        Me.cbMese.ValueMember = ""
        '
        'lbMese
        '
        Me.lbMese.AutoSize = True
        Me.lbMese.BackColor = System.Drawing.Color.Transparent
        Me.lbMese.Location = New System.Drawing.Point(24, 56)
        Me.lbMese.Name = "lbMese"
        Me.lbMese.NTSDbField = ""
        Me.lbMese.Size = New System.Drawing.Size(67, 13)
        Me.lbMese.TabIndex = 515
        Me.lbMese.Text = "Mese delega"
        Me.lbMese.Tooltip = ""
        Me.lbMese.UseMnemonic = False
        '
        'pnPulsanti
        '
        Me.pnPulsanti.AllowDrop = True
        Me.pnPulsanti.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPulsanti.Appearance.Options.UseBackColor = True
        Me.pnPulsanti.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPulsanti.Controls.Add(Me.cmdOK)
        Me.pnPulsanti.Controls.Add(Me.cmdAnnulla)
        Me.pnPulsanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPulsanti.Location = New System.Drawing.Point(320, 17)
        Me.pnPulsanti.Name = "pnPulsanti"
        Me.pnPulsanti.NTSActiveTrasparency = True
        Me.pnPulsanti.Size = New System.Drawing.Size(130, 56)
        Me.pnPulsanti.TabIndex = 516
        Me.pnPulsanti.Text = "NtsPanel1"
        '
        'edAnno
        '
        Me.edAnno.Cursor = System.Windows.Forms.Cursors.Default
        Me.edAnno.EditValue = ""
        Me.edAnno.Location = New System.Drawing.Point(121, 27)
        Me.edAnno.Name = "edAnno"
        Me.edAnno.NTSDbField = ""
        Me.edAnno.NTSFormat = "0"
        Me.edAnno.NTSForzaVisZoom = False
        Me.edAnno.NTSOldValue = ""
        '
        'edAnno.Properties
        '
        Me.edAnno.Properties.Appearance.Options.UseTextOptions = True
        Me.edAnno.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edAnno.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edAnno.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edAnno.Properties.AutoHeight = False
        Me.edAnno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edAnno.Properties.MaxLength = 65536
        Me.edAnno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edAnno.Size = New System.Drawing.Size(63, 20)
        Me.edAnno.TabIndex = 517
        '
        'edNum
        '
        Me.edNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNum.EditValue = ""
        Me.edNum.Location = New System.Drawing.Point(121, 79)
        Me.edNum.Name = "edNum"
        Me.edNum.NTSDbField = ""
        Me.edNum.NTSFormat = "0"
        Me.edNum.NTSForzaVisZoom = False
        Me.edNum.NTSOldValue = ""
        '
        'edNum.Properties
        '
        Me.edNum.Properties.Appearance.Options.UseTextOptions = True
        Me.edNum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edNum.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNum.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNum.Properties.AutoHeight = False
        Me.edNum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNum.Properties.MaxLength = 65536
        Me.edNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNum.Size = New System.Drawing.Size(98, 20)
        Me.edNum.TabIndex = 518
        '
        'lbNotice
        '
        Me.lbNotice.AutoSize = True
        Me.lbNotice.BackColor = System.Drawing.Color.Transparent
        Me.lbNotice.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbNotice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNotice.Location = New System.Drawing.Point(0, 128)
        Me.lbNotice.Name = "lbNotice"
        Me.lbNotice.NTSDbField = ""
        Me.lbNotice.Size = New System.Drawing.Size(365, 13)
        Me.lbNotice.TabIndex = 519
        Me.lbNotice.Text = "N.B.: il mese delega è da intendersi come mese in cui va versata"
        Me.lbNotice.Tooltip = ""
        Me.lbNotice.UseMnemonic = False
        '
        'FRMF4SEF4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(479, 141)
        Me.Controls.Add(Me.lbNotice)
        Me.Controls.Add(Me.edNum)
        Me.Controls.Add(Me.edAnno)
        Me.Controls.Add(Me.pnPulsanti)
        Me.Controls.Add(Me.lbMese)
        Me.Controls.Add(Me.cbMese)
        Me.Controls.Add(Me.lbNum)
        Me.Controls.Add(Me.lbAnno)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMF4SEF4"
        Me.Text = ""
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMese.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPulsanti.ResumeLayout(False)
        CType(Me.edAnno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
