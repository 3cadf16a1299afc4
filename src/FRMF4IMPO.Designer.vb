Option Strict Off
Option Explicit On

Partial Class FRMF4IMPO
#Region "Windows Form Designer generated code "
    Inherits FRM__CHIL
    'Form esegue l'override del metodo dispose per pulire la lista dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Public WithEvents pnPulsanti As SytaVan.NTSPanel
    Public WithEvents cmdOK As SytaVan.NTSButton
    Public WithEvents cmdAnnulla As SytaVan.NTSButton
    Public WithEvents edAnno As SytaVan.NTSTextBoxNum
    Public WithEvents lbPeriodo As SytaVan.NTSLabel
    Public WithEvents cbPeriodo As SytaVan.NTSComboBox
    Public WithEvents lbAnno As SytaVan.NTSLabel
    Public WithEvents fmCheck As SytaVan.NTSGroupBox
    Public WithEvents ckRitenute As SytaVan.NTSCheckBox
    Public WithEvents ckIvaTrim As SytaVan.NTSCheckBox
    Public WithEvents ckIvaMen As SytaVan.NTSCheckBox
    Public WithEvents ckRaggruppa As SytaVan.NTSCheckBox
    Public WithEvents lbNotice As SytaVan.NTSLabel
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pnPulsanti = New SytaVan.NTSPanel
        Me.cmdOK = New SytaVan.NTSButton
        Me.cmdAnnulla = New SytaVan.NTSButton
        Me.edAnno = New SytaVan.NTSTextBoxNum
        Me.lbPeriodo = New SytaVan.NTSLabel
        Me.cbPeriodo = New SytaVan.NTSComboBox
        Me.lbAnno = New SytaVan.NTSLabel
        Me.fmCheck = New SytaVan.NTSGroupBox
        Me.ckRaggruppa = New SytaVan.NTSCheckBox
        Me.ckRitenute = New SytaVan.NTSCheckBox
        Me.ckIvaTrim = New SytaVan.NTSCheckBox
        Me.ckIvaMen = New SytaVan.NTSCheckBox
        Me.lbNotice = New SytaVan.NTSLabel
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPulsanti.SuspendLayout()
        CType(Me.edAnno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPeriodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmCheck.SuspendLayout()
        CType(Me.ckRaggruppa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckRitenute.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckIvaTrim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckIvaMen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnPulsanti.Controls.Add(Me.cmdOK)
        Me.pnPulsanti.Controls.Add(Me.cmdAnnulla)
        Me.pnPulsanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPulsanti.Location = New System.Drawing.Point(349, 73)
        Me.pnPulsanti.Name = "pnPulsanti"
        Me.pnPulsanti.NTSActiveTrasparency = True
        Me.pnPulsanti.Size = New System.Drawing.Size(130, 55)
        Me.pnPulsanti.TabIndex = 517
        Me.pnPulsanti.Text = "NtsPanel1"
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
        'edAnno
        '
        Me.edAnno.Cursor = System.Windows.Forms.Cursors.Default
        Me.edAnno.EditValue = ""
        Me.edAnno.Location = New System.Drawing.Point(167, 21)
        Me.edAnno.Name = "edAnno"
        Me.edAnno.NTSDbField = ""
        Me.edAnno.NTSFormat = "0"
        Me.edAnno.NTSForzaVisZoom = False
        Me.edAnno.NTSOldValue = ""
        Me.edAnno.Properties.Appearance.Options.UseTextOptions = True
        Me.edAnno.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edAnno.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edAnno.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edAnno.Properties.AutoHeight = False
        Me.edAnno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edAnno.Properties.MaxLength = 65536
        Me.edAnno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edAnno.Size = New System.Drawing.Size(63, 20)
        Me.edAnno.TabIndex = 521
        '
        'lbPeriodo
        '
        Me.lbPeriodo.AutoSize = True
        Me.lbPeriodo.BackColor = System.Drawing.Color.Transparent
        Me.lbPeriodo.Location = New System.Drawing.Point(22, 46)
        Me.lbPeriodo.Name = "lbPeriodo"
        Me.lbPeriodo.NTSDbField = ""
        Me.lbPeriodo.Size = New System.Drawing.Size(32, 13)
        Me.lbPeriodo.TabIndex = 520
        Me.lbPeriodo.Text = "Mese"
        Me.lbPeriodo.Tooltip = ""
        Me.lbPeriodo.UseMnemonic = False
        '
        'cbPeriodo
        '
        Me.cbPeriodo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPeriodo.DataSource = Nothing
        Me.cbPeriodo.DisplayMember = ""
        Me.cbPeriodo.Location = New System.Drawing.Point(167, 43)
        Me.cbPeriodo.Name = "cbPeriodo"
        Me.cbPeriodo.NTSDbField = ""
        Me.cbPeriodo.Properties.AutoHeight = False
        Me.cbPeriodo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPeriodo.Properties.DropDownRows = 30
        Me.cbPeriodo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPeriodo.SelectedValue = ""
        Me.cbPeriodo.Size = New System.Drawing.Size(158, 20)
        Me.cbPeriodo.TabIndex = 519
        Me.cbPeriodo.ValueMember = ""
        '
        'lbAnno
        '
        Me.lbAnno.AutoSize = True
        Me.lbAnno.BackColor = System.Drawing.Color.Transparent
        Me.lbAnno.Location = New System.Drawing.Point(22, 24)
        Me.lbAnno.Name = "lbAnno"
        Me.lbAnno.NTSDbField = ""
        Me.lbAnno.Size = New System.Drawing.Size(32, 13)
        Me.lbAnno.TabIndex = 518
        Me.lbAnno.Text = "Anno"
        Me.lbAnno.Tooltip = ""
        Me.lbAnno.UseMnemonic = False
        '
        'fmCheck
        '
        Me.fmCheck.AllowDrop = True
        Me.fmCheck.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmCheck.Appearance.Options.UseBackColor = True
        Me.fmCheck.Controls.Add(Me.ckRaggruppa)
        Me.fmCheck.Controls.Add(Me.ckRitenute)
        Me.fmCheck.Controls.Add(Me.ckIvaTrim)
        Me.fmCheck.Controls.Add(Me.ckIvaMen)
        Me.fmCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmCheck.Location = New System.Drawing.Point(25, 73)
        Me.fmCheck.Name = "fmCheck"
        Me.fmCheck.Size = New System.Drawing.Size(300, 132)
        Me.fmCheck.TabIndex = 522
        Me.fmCheck.Text = "Elabora"
        '
        'ckRaggruppa
        '
        Me.ckRaggruppa.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckRaggruppa.Enabled = False
        Me.ckRaggruppa.Location = New System.Drawing.Point(44, 99)
        Me.ckRaggruppa.Name = "ckRaggruppa"
        Me.ckRaggruppa.NTSCheckValue = "S"
        Me.ckRaggruppa.NTSUnCheckValue = "N"
        Me.ckRaggruppa.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckRaggruppa.Properties.Appearance.Options.UseBackColor = True
        Me.ckRaggruppa.Properties.AutoHeight = False
        Me.ckRaggruppa.Properties.Caption = "Raggruppa per codice tributo"
        Me.ckRaggruppa.Size = New System.Drawing.Size(168, 18)
        Me.ckRaggruppa.TabIndex = 115
        '
        'ckRitenute
        '
        Me.ckRitenute.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckRitenute.Location = New System.Drawing.Point(22, 75)
        Me.ckRitenute.Name = "ckRitenute"
        Me.ckRitenute.NTSCheckValue = "S"
        Me.ckRitenute.NTSUnCheckValue = "N"
        Me.ckRitenute.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckRitenute.Properties.Appearance.Options.UseBackColor = True
        Me.ckRitenute.Properties.AutoHeight = False
        Me.ckRitenute.Properties.Caption = "Genera F24 da pagamenti/compensi/ritenute"
        Me.ckRitenute.Size = New System.Drawing.Size(241, 18)
        Me.ckRitenute.TabIndex = 114
        '
        'ckIvaTrim
        '
        Me.ckIvaTrim.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckIvaTrim.Location = New System.Drawing.Point(22, 51)
        Me.ckIvaTrim.Name = "ckIvaTrim"
        Me.ckIvaTrim.NTSCheckValue = "S"
        Me.ckIvaTrim.NTSUnCheckValue = "N"
        Me.ckIvaTrim.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckIvaTrim.Properties.Appearance.Options.UseBackColor = True
        Me.ckIvaTrim.Properties.AutoHeight = False
        Me.ckIvaTrim.Properties.Caption = "Genera F24 da liquidazione IVA Trimestrale"
        Me.ckIvaTrim.Size = New System.Drawing.Size(230, 18)
        Me.ckIvaTrim.TabIndex = 113
        '
        'ckIvaMen
        '
        Me.ckIvaMen.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckIvaMen.Location = New System.Drawing.Point(22, 27)
        Me.ckIvaMen.Name = "ckIvaMen"
        Me.ckIvaMen.NTSCheckValue = "S"
        Me.ckIvaMen.NTSUnCheckValue = "N"
        Me.ckIvaMen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckIvaMen.Properties.Appearance.Options.UseBackColor = True
        Me.ckIvaMen.Properties.AutoHeight = False
        Me.ckIvaMen.Properties.Caption = "Genera F24 da liquidazione IVA Mensile"
        Me.ckIvaMen.Size = New System.Drawing.Size(210, 18)
        Me.ckIvaMen.TabIndex = 112
        '
        'lbNotice
        '
        Me.lbNotice.AutoSize = True
        Me.lbNotice.BackColor = System.Drawing.Color.Transparent
        Me.lbNotice.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbNotice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNotice.Location = New System.Drawing.Point(0, 222)
        Me.lbNotice.Name = "lbNotice"
        Me.lbNotice.NTSDbField = ""
        Me.lbNotice.Size = New System.Drawing.Size(444, 26)
        Me.lbNotice.TabIndex = 523
        Me.lbNotice.Text = "NB: IVA - se il tributo da importare è già esistente in delega verrà aggiornato. " & _
            ControlChars.CrLf & "Ritenute - è possibile solo aggiungere nuovi tributi"
        Me.lbNotice.Tooltip = ""
        Me.lbNotice.UseMnemonic = False
        '
        'FRMF4IMPO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(498, 248)
        Me.Controls.Add(Me.lbNotice)
        Me.Controls.Add(Me.fmCheck)
        Me.Controls.Add(Me.edAnno)
        Me.Controls.Add(Me.lbPeriodo)
        Me.Controls.Add(Me.cbPeriodo)
        Me.Controls.Add(Me.lbAnno)
        Me.Controls.Add(Me.pnPulsanti)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMF4IMPO"
        Me.Text = "IMPORTA TRIBUTI DA IVA/RITENUTE"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPulsanti.ResumeLayout(False)
        CType(Me.edAnno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbPeriodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmCheck.ResumeLayout(False)
        Me.fmCheck.PerformLayout()
        CType(Me.ckRaggruppa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckRitenute.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckIvaTrim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckIvaMen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region 

End Class
