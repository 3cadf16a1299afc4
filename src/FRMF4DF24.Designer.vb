Partial Class FRMF4DF24
    Inherits SytaVan.FRM__CHIL

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.pnPulsanti = New SytaVan.NTSPanel
        Me.cmdOK = New SytaVan.NTSButton
        Me.cmdAnnulla = New SytaVan.NTSButton
        Me.fmDatiVersante = New SytaVan.NTSGroupBox
        Me.fmDatiResidenza = New SytaVan.NTSGroupBox
        Me.edIndirizzoResidenza = New SytaVan.NTSTextBoxStr
        Me.lbIndirizzoResidenza = New SytaVan.NTSLabel
        Me.edCapResidenza = New SytaVan.NTSTextBoxStr
        Me.lbCapResidenza = New SytaVan.NTSLabel
        Me.edProvinciaResidenza = New SytaVan.NTSTextBoxStr
        Me.lbProvinciaResidenza = New SytaVan.NTSLabel
        Me.edComuneResidenza = New SytaVan.NTSTextBoxStr
        Me.lbComuneResidenza = New SytaVan.NTSLabel
        Me.fmSesso = New SytaVan.NTSGroupBox
        Me.optSesso1 = New SytaVan.NTSRadioButton
        Me.optSesso0 = New SytaVan.NTSRadioButton
        Me.ckCCNonIntestato = New SytaVan.NTSCheckBox
        Me.fmDatiNascita = New SytaVan.NTSGroupBox
        Me.edProvinciaNascita = New SytaVan.NTSTextBoxStr
        Me.lbProvinciaNascita = New SytaVan.NTSLabel
        Me.edComuneNascita = New SytaVan.NTSTextBoxStr
        Me.lbComuneNascita = New SytaVan.NTSLabel
        Me.edDataNascita = New SytaVan.NTSTextBoxData
        Me.lbDataNascita = New SytaVan.NTSLabel
        Me.edNome = New SytaVan.NTSTextBoxStr
        Me.lbNome = New SytaVan.NTSLabel
        Me.edCognome = New SytaVan.NTSTextBoxStr
        Me.lbCognome = New SytaVan.NTSLabel
        Me.edCF = New SytaVan.NTSTextBoxStr
        Me.lbCF = New SytaVan.NTSLabel
        Me.pnLeft = New SytaVan.NTSPanel
        Me.fmPercorsoFile = New SytaVan.NTSGroupBox
        Me.cmdPathfile = New SytaVan.NTSButton
        Me.edPathfile = New SytaVan.NTSTextBoxStr
        Me.fmDatiBanca = New SytaVan.NTSGroupBox
        Me.edSIA = New SytaVan.NTSTextBoxStr
        Me.lbSIA = New SytaVan.NTSLabel
        Me.edCIN = New SytaVan.NTSTextBoxStr
        Me.lbCIN = New SytaVan.NTSLabel
        Me.fmModalitaSpedizione = New SytaVan.NTSGroupBox
        Me.optModalitaSpedizione2 = New SytaVan.NTSRadioButton
        Me.optModalitaSpedizione1 = New SytaVan.NTSRadioButton
        Me.FolderBrowserDialog1 = New SytaVan.NTSFolderBrowserDialog
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPulsanti.SuspendLayout()
        CType(Me.fmDatiVersante, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmDatiVersante.SuspendLayout()
        CType(Me.fmDatiResidenza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmDatiResidenza.SuspendLayout()
        CType(Me.edIndirizzoResidenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edCapResidenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edProvinciaResidenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edComuneResidenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmSesso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmSesso.SuspendLayout()
        CType(Me.optSesso1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optSesso0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckCCNonIntestato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmDatiNascita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmDatiNascita.SuspendLayout()
        CType(Me.edProvinciaNascita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edComuneNascita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edDataNascita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edCognome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edCF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnLeft.SuspendLayout()
        CType(Me.fmPercorsoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmPercorsoFile.SuspendLayout()
        CType(Me.edPathfile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmDatiBanca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmDatiBanca.SuspendLayout()
        CType(Me.edSIA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edCIN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmModalitaSpedizione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmModalitaSpedizione.SuspendLayout()
        CType(Me.optModalitaSpedizione2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optModalitaSpedizione1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnPulsanti.Location = New System.Drawing.Point(685, 12)
        Me.pnPulsanti.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPulsanti.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPulsanti.Name = "pnPulsanti"
        Me.pnPulsanti.NTSActiveTrasparency = True
        Me.pnPulsanti.Size = New System.Drawing.Size(179, 56)
        Me.pnPulsanti.TabIndex = 517
        Me.pnPulsanti.Text = "NtsPanel1"
        '
        'cmdOK
        '
        Me.cmdOK.ImageText = ""
        Me.cmdOK.Location = New System.Drawing.Point(0, 0)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(176, 26)
        Me.cmdOK.TabIndex = 12
        Me.cmdOK.Text = "Conferma"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.ImageText = ""
        Me.cmdAnnulla.Location = New System.Drawing.Point(0, 28)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(176, 26)
        Me.cmdAnnulla.TabIndex = 13
        Me.cmdAnnulla.Text = "Annulla"
        '
        'fmDatiVersante
        '
        Me.fmDatiVersante.AllowDrop = True
        Me.fmDatiVersante.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmDatiVersante.Appearance.Options.UseBackColor = True
        Me.fmDatiVersante.Controls.Add(Me.fmDatiResidenza)
        Me.fmDatiVersante.Controls.Add(Me.fmSesso)
        Me.fmDatiVersante.Controls.Add(Me.ckCCNonIntestato)
        Me.fmDatiVersante.Controls.Add(Me.fmDatiNascita)
        Me.fmDatiVersante.Controls.Add(Me.edNome)
        Me.fmDatiVersante.Controls.Add(Me.lbNome)
        Me.fmDatiVersante.Controls.Add(Me.edCognome)
        Me.fmDatiVersante.Controls.Add(Me.lbCognome)
        Me.fmDatiVersante.Controls.Add(Me.edCF)
        Me.fmDatiVersante.Controls.Add(Me.lbCF)
        Me.fmDatiVersante.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmDatiVersante.Location = New System.Drawing.Point(7, 11)
        Me.fmDatiVersante.Name = "fmDatiVersante"
        Me.fmDatiVersante.Size = New System.Drawing.Size(664, 330)
        Me.fmDatiVersante.TabIndex = 523
        Me.fmDatiVersante.Text = "DATI VERSANTE/FIRMATARIO:"
        '
        'fmDatiResidenza
        '
        Me.fmDatiResidenza.AllowDrop = True
        Me.fmDatiResidenza.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmDatiResidenza.Appearance.Options.UseBackColor = True
        Me.fmDatiResidenza.Controls.Add(Me.edIndirizzoResidenza)
        Me.fmDatiResidenza.Controls.Add(Me.lbIndirizzoResidenza)
        Me.fmDatiResidenza.Controls.Add(Me.edCapResidenza)
        Me.fmDatiResidenza.Controls.Add(Me.lbCapResidenza)
        Me.fmDatiResidenza.Controls.Add(Me.edProvinciaResidenza)
        Me.fmDatiResidenza.Controls.Add(Me.lbProvinciaResidenza)
        Me.fmDatiResidenza.Controls.Add(Me.edComuneResidenza)
        Me.fmDatiResidenza.Controls.Add(Me.lbComuneResidenza)
        Me.fmDatiResidenza.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmDatiResidenza.Location = New System.Drawing.Point(10, 214)
        Me.fmDatiResidenza.Name = "fmDatiResidenza"
        Me.fmDatiResidenza.Size = New System.Drawing.Size(640, 103)
        Me.fmDatiResidenza.TabIndex = 525
        Me.fmDatiResidenza.Text = "Dati di residenza anagrafica:"
        '
        'edIndirizzoResidenza
        '
        Me.edIndirizzoResidenza.Cursor = System.Windows.Forms.Cursors.Default
        Me.edIndirizzoResidenza.Location = New System.Drawing.Point(140, 72)
        Me.edIndirizzoResidenza.Name = "edIndirizzoResidenza"
        Me.edIndirizzoResidenza.NTSDbField = ""
        Me.edIndirizzoResidenza.NTSForzaVisZoom = False
        Me.edIndirizzoResidenza.NTSOldValue = ""
        Me.edIndirizzoResidenza.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edIndirizzoResidenza.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edIndirizzoResidenza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edIndirizzoResidenza.Properties.MaxLength = 65536
        Me.edIndirizzoResidenza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edIndirizzoResidenza.Size = New System.Drawing.Size(374, 20)
        Me.edIndirizzoResidenza.TabIndex = 117
        '
        'lbIndirizzoResidenza
        '
        Me.lbIndirizzoResidenza.AutoSize = True
        Me.lbIndirizzoResidenza.BackColor = System.Drawing.Color.Transparent
        Me.lbIndirizzoResidenza.Location = New System.Drawing.Point(8, 75)
        Me.lbIndirizzoResidenza.Name = "lbIndirizzoResidenza"
        Me.lbIndirizzoResidenza.NTSDbField = ""
        Me.lbIndirizzoResidenza.Size = New System.Drawing.Size(47, 13)
        Me.lbIndirizzoResidenza.TabIndex = 116
        Me.lbIndirizzoResidenza.Text = "Indirizzo"
        Me.lbIndirizzoResidenza.Tooltip = ""
        Me.lbIndirizzoResidenza.UseMnemonic = False
        '
        'edCapResidenza
        '
        Me.edCapResidenza.Cursor = System.Windows.Forms.Cursors.Default
        Me.edCapResidenza.Location = New System.Drawing.Point(140, 50)
        Me.edCapResidenza.Name = "edCapResidenza"
        Me.edCapResidenza.NTSDbField = ""
        Me.edCapResidenza.NTSForzaVisZoom = False
        Me.edCapResidenza.NTSOldValue = ""
        Me.edCapResidenza.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edCapResidenza.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edCapResidenza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edCapResidenza.Properties.MaxLength = 65536
        Me.edCapResidenza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edCapResidenza.Size = New System.Drawing.Size(69, 20)
        Me.edCapResidenza.TabIndex = 115
        '
        'lbCapResidenza
        '
        Me.lbCapResidenza.AutoSize = True
        Me.lbCapResidenza.BackColor = System.Drawing.Color.Transparent
        Me.lbCapResidenza.Location = New System.Drawing.Point(8, 53)
        Me.lbCapResidenza.Name = "lbCapResidenza"
        Me.lbCapResidenza.NTSDbField = ""
        Me.lbCapResidenza.Size = New System.Drawing.Size(39, 13)
        Me.lbCapResidenza.TabIndex = 114
        Me.lbCapResidenza.Text = "C.A.P."
        Me.lbCapResidenza.Tooltip = ""
        Me.lbCapResidenza.UseMnemonic = False
        '
        'edProvinciaResidenza
        '
        Me.edProvinciaResidenza.Cursor = System.Windows.Forms.Cursors.Default
        Me.edProvinciaResidenza.Location = New System.Drawing.Point(576, 28)
        Me.edProvinciaResidenza.Name = "edProvinciaResidenza"
        Me.edProvinciaResidenza.NTSDbField = ""
        Me.edProvinciaResidenza.NTSForzaVisZoom = False
        Me.edProvinciaResidenza.NTSOldValue = ""
        Me.edProvinciaResidenza.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edProvinciaResidenza.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edProvinciaResidenza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edProvinciaResidenza.Properties.MaxLength = 65536
        Me.edProvinciaResidenza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edProvinciaResidenza.Size = New System.Drawing.Size(45, 20)
        Me.edProvinciaResidenza.TabIndex = 113
        '
        'lbProvinciaResidenza
        '
        Me.lbProvinciaResidenza.AutoSize = True
        Me.lbProvinciaResidenza.BackColor = System.Drawing.Color.Transparent
        Me.lbProvinciaResidenza.Location = New System.Drawing.Point(520, 31)
        Me.lbProvinciaResidenza.Name = "lbProvinciaResidenza"
        Me.lbProvinciaResidenza.NTSDbField = ""
        Me.lbProvinciaResidenza.Size = New System.Drawing.Size(50, 13)
        Me.lbProvinciaResidenza.TabIndex = 112
        Me.lbProvinciaResidenza.Text = "Provincia"
        Me.lbProvinciaResidenza.Tooltip = ""
        Me.lbProvinciaResidenza.UseMnemonic = False
        '
        'edComuneResidenza
        '
        Me.edComuneResidenza.Cursor = System.Windows.Forms.Cursors.Default
        Me.edComuneResidenza.Location = New System.Drawing.Point(140, 28)
        Me.edComuneResidenza.Name = "edComuneResidenza"
        Me.edComuneResidenza.NTSDbField = ""
        Me.edComuneResidenza.NTSForzaVisZoom = False
        Me.edComuneResidenza.NTSOldValue = ""
        Me.edComuneResidenza.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edComuneResidenza.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edComuneResidenza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edComuneResidenza.Properties.MaxLength = 65536
        Me.edComuneResidenza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edComuneResidenza.Size = New System.Drawing.Size(374, 20)
        Me.edComuneResidenza.TabIndex = 111
        '
        'lbComuneResidenza
        '
        Me.lbComuneResidenza.AutoSize = True
        Me.lbComuneResidenza.BackColor = System.Drawing.Color.Transparent
        Me.lbComuneResidenza.Location = New System.Drawing.Point(8, 31)
        Me.lbComuneResidenza.Name = "lbComuneResidenza"
        Me.lbComuneResidenza.NTSDbField = ""
        Me.lbComuneResidenza.Size = New System.Drawing.Size(46, 13)
        Me.lbComuneResidenza.TabIndex = 110
        Me.lbComuneResidenza.Text = "Comune"
        Me.lbComuneResidenza.Tooltip = ""
        Me.lbComuneResidenza.UseMnemonic = False
        '
        'fmSesso
        '
        Me.fmSesso.AllowDrop = True
        Me.fmSesso.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmSesso.Appearance.Options.UseBackColor = True
        Me.fmSesso.Controls.Add(Me.optSesso1)
        Me.fmSesso.Controls.Add(Me.optSesso0)
        Me.fmSesso.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmSesso.Location = New System.Drawing.Point(497, 28)
        Me.fmSesso.Name = "fmSesso"
        Me.fmSesso.Size = New System.Drawing.Size(153, 83)
        Me.fmSesso.TabIndex = 524
        Me.fmSesso.Text = "Sesso"
        '
        'optSesso1
        '
        Me.optSesso1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSesso1.Location = New System.Drawing.Point(19, 52)
        Me.optSesso1.Name = "optSesso1"
        Me.optSesso1.NTSCheckValue = "S"
        Me.optSesso1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optSesso1.Properties.Appearance.Options.UseBackColor = True
        Me.optSesso1.Properties.Caption = "Femmina"
        Me.optSesso1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.optSesso1.Size = New System.Drawing.Size(67, 19)
        Me.optSesso1.TabIndex = 1
        '
        'optSesso0
        '
        Me.optSesso0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSesso0.EditValue = True
        Me.optSesso0.Location = New System.Drawing.Point(19, 28)
        Me.optSesso0.Name = "optSesso0"
        Me.optSesso0.NTSCheckValue = "S"
        Me.optSesso0.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optSesso0.Properties.Appearance.Options.UseBackColor = True
        Me.optSesso0.Properties.Caption = "Maschio"
        Me.optSesso0.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.optSesso0.Size = New System.Drawing.Size(67, 19)
        Me.optSesso0.TabIndex = 0
        '
        'ckCCNonIntestato
        '
        Me.ckCCNonIntestato.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckCCNonIntestato.Location = New System.Drawing.Point(21, 98)
        Me.ckCCNonIntestato.Name = "ckCCNonIntestato"
        Me.ckCCNonIntestato.NTSCheckValue = "S"
        Me.ckCCNonIntestato.NTSUnCheckValue = "N"
        Me.ckCCNonIntestato.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckCCNonIntestato.Properties.Appearance.Options.UseBackColor = True
        Me.ckCCNonIntestato.Properties.Caption = "Conto corrente di pagamento NON intestato al contrib&uente"
        Me.ckCCNonIntestato.Size = New System.Drawing.Size(312, 19)
        Me.ckCCNonIntestato.TabIndex = 112
        '
        'fmDatiNascita
        '
        Me.fmDatiNascita.AllowDrop = True
        Me.fmDatiNascita.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmDatiNascita.Appearance.Options.UseBackColor = True
        Me.fmDatiNascita.Controls.Add(Me.edProvinciaNascita)
        Me.fmDatiNascita.Controls.Add(Me.lbProvinciaNascita)
        Me.fmDatiNascita.Controls.Add(Me.edComuneNascita)
        Me.fmDatiNascita.Controls.Add(Me.lbComuneNascita)
        Me.fmDatiNascita.Controls.Add(Me.edDataNascita)
        Me.fmDatiNascita.Controls.Add(Me.lbDataNascita)
        Me.fmDatiNascita.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmDatiNascita.Location = New System.Drawing.Point(10, 125)
        Me.fmDatiNascita.Name = "fmDatiNascita"
        Me.fmDatiNascita.Size = New System.Drawing.Size(640, 83)
        Me.fmDatiNascita.TabIndex = 523
        Me.fmDatiNascita.Text = "Dati di nascita:"
        '
        'edProvinciaNascita
        '
        Me.edProvinciaNascita.Cursor = System.Windows.Forms.Cursors.Default
        Me.edProvinciaNascita.Location = New System.Drawing.Point(576, 50)
        Me.edProvinciaNascita.Name = "edProvinciaNascita"
        Me.edProvinciaNascita.NTSDbField = ""
        Me.edProvinciaNascita.NTSForzaVisZoom = False
        Me.edProvinciaNascita.NTSOldValue = ""
        Me.edProvinciaNascita.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edProvinciaNascita.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edProvinciaNascita.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edProvinciaNascita.Properties.MaxLength = 65536
        Me.edProvinciaNascita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edProvinciaNascita.Size = New System.Drawing.Size(45, 20)
        Me.edProvinciaNascita.TabIndex = 113
        '
        'lbProvinciaNascita
        '
        Me.lbProvinciaNascita.AutoSize = True
        Me.lbProvinciaNascita.BackColor = System.Drawing.Color.Transparent
        Me.lbProvinciaNascita.Location = New System.Drawing.Point(520, 53)
        Me.lbProvinciaNascita.Name = "lbProvinciaNascita"
        Me.lbProvinciaNascita.NTSDbField = ""
        Me.lbProvinciaNascita.Size = New System.Drawing.Size(50, 13)
        Me.lbProvinciaNascita.TabIndex = 112
        Me.lbProvinciaNascita.Text = "Provincia"
        Me.lbProvinciaNascita.Tooltip = ""
        Me.lbProvinciaNascita.UseMnemonic = False
        '
        'edComuneNascita
        '
        Me.edComuneNascita.Cursor = System.Windows.Forms.Cursors.Default
        Me.edComuneNascita.Location = New System.Drawing.Point(140, 50)
        Me.edComuneNascita.Name = "edComuneNascita"
        Me.edComuneNascita.NTSDbField = ""
        Me.edComuneNascita.NTSForzaVisZoom = False
        Me.edComuneNascita.NTSOldValue = ""
        Me.edComuneNascita.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edComuneNascita.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edComuneNascita.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edComuneNascita.Properties.MaxLength = 65536
        Me.edComuneNascita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edComuneNascita.Size = New System.Drawing.Size(374, 20)
        Me.edComuneNascita.TabIndex = 111
        '
        'lbComuneNascita
        '
        Me.lbComuneNascita.AutoSize = True
        Me.lbComuneNascita.BackColor = System.Drawing.Color.Transparent
        Me.lbComuneNascita.Location = New System.Drawing.Point(8, 53)
        Me.lbComuneNascita.Name = "lbComuneNascita"
        Me.lbComuneNascita.NTSDbField = ""
        Me.lbComuneNascita.Size = New System.Drawing.Size(117, 13)
        Me.lbComuneNascita.TabIndex = 110
        Me.lbComuneNascita.Text = "Comune o stato estero"
        Me.lbComuneNascita.Tooltip = ""
        Me.lbComuneNascita.UseMnemonic = False
        '
        'edDataNascita
        '
        Me.edDataNascita.Cursor = System.Windows.Forms.Cursors.Default
        Me.edDataNascita.Location = New System.Drawing.Point(140, 28)
        Me.edDataNascita.Name = "edDataNascita"
        Me.edDataNascita.NTSDbField = ""
        Me.edDataNascita.NTSForzaVisZoom = False
        Me.edDataNascita.NTSOldValue = ""
        Me.edDataNascita.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edDataNascita.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edDataNascita.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edDataNascita.Properties.MaxLength = 65536
        Me.edDataNascita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edDataNascita.Size = New System.Drawing.Size(95, 20)
        Me.edDataNascita.TabIndex = 100
        '
        'lbDataNascita
        '
        Me.lbDataNascita.AutoSize = True
        Me.lbDataNascita.BackColor = System.Drawing.Color.Transparent
        Me.lbDataNascita.Location = New System.Drawing.Point(8, 31)
        Me.lbDataNascita.Name = "lbDataNascita"
        Me.lbDataNascita.NTSDbField = ""
        Me.lbDataNascita.Size = New System.Drawing.Size(30, 13)
        Me.lbDataNascita.TabIndex = 99
        Me.lbDataNascita.Text = "Data"
        Me.lbDataNascita.Tooltip = ""
        Me.lbDataNascita.UseMnemonic = False
        '
        'edNome
        '
        Me.edNome.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNome.Location = New System.Drawing.Point(148, 72)
        Me.edNome.Name = "edNome"
        Me.edNome.NTSDbField = ""
        Me.edNome.NTSForzaVisZoom = False
        Me.edNome.NTSOldValue = ""
        Me.edNome.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNome.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edNome.Properties.MaxLength = 65536
        Me.edNome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNome.Size = New System.Drawing.Size(278, 20)
        Me.edNome.TabIndex = 109
        '
        'lbNome
        '
        Me.lbNome.AutoSize = True
        Me.lbNome.BackColor = System.Drawing.Color.Transparent
        Me.lbNome.Location = New System.Drawing.Point(18, 75)
        Me.lbNome.Name = "lbNome"
        Me.lbNome.NTSDbField = ""
        Me.lbNome.Size = New System.Drawing.Size(34, 13)
        Me.lbNome.TabIndex = 108
        Me.lbNome.Text = "Nome"
        Me.lbNome.Tooltip = ""
        Me.lbNome.UseMnemonic = False
        '
        'edCognome
        '
        Me.edCognome.Cursor = System.Windows.Forms.Cursors.Default
        Me.edCognome.Location = New System.Drawing.Point(148, 50)
        Me.edCognome.Name = "edCognome"
        Me.edCognome.NTSDbField = ""
        Me.edCognome.NTSForzaVisZoom = False
        Me.edCognome.NTSOldValue = ""
        Me.edCognome.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edCognome.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edCognome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edCognome.Properties.MaxLength = 65536
        Me.edCognome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edCognome.Size = New System.Drawing.Size(278, 20)
        Me.edCognome.TabIndex = 107
        '
        'lbCognome
        '
        Me.lbCognome.AutoSize = True
        Me.lbCognome.BackColor = System.Drawing.Color.Transparent
        Me.lbCognome.Location = New System.Drawing.Point(18, 53)
        Me.lbCognome.Name = "lbCognome"
        Me.lbCognome.NTSDbField = ""
        Me.lbCognome.Size = New System.Drawing.Size(52, 13)
        Me.lbCognome.TabIndex = 106
        Me.lbCognome.Text = "Cognome"
        Me.lbCognome.Tooltip = ""
        Me.lbCognome.UseMnemonic = False
        '
        'edCF
        '
        Me.edCF.Cursor = System.Windows.Forms.Cursors.Default
        Me.edCF.Location = New System.Drawing.Point(148, 28)
        Me.edCF.Name = "edCF"
        Me.edCF.NTSDbField = ""
        Me.edCF.NTSForzaVisZoom = False
        Me.edCF.NTSOldValue = ""
        Me.edCF.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edCF.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edCF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edCF.Properties.MaxLength = 65536
        Me.edCF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edCF.Size = New System.Drawing.Size(176, 20)
        Me.edCF.TabIndex = 105
        '
        'lbCF
        '
        Me.lbCF.AutoSize = True
        Me.lbCF.BackColor = System.Drawing.Color.Transparent
        Me.lbCF.Location = New System.Drawing.Point(18, 31)
        Me.lbCF.Name = "lbCF"
        Me.lbCF.NTSDbField = ""
        Me.lbCF.Size = New System.Drawing.Size(74, 13)
        Me.lbCF.TabIndex = 104
        Me.lbCF.Text = "Codice Fiscale"
        Me.lbCF.Tooltip = ""
        Me.lbCF.UseMnemonic = False
        '
        'pnLeft
        '
        Me.pnLeft.AllowDrop = True
        Me.pnLeft.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnLeft.Appearance.Options.UseBackColor = True
        Me.pnLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnLeft.Controls.Add(Me.fmPercorsoFile)
        Me.pnLeft.Controls.Add(Me.fmDatiVersante)
        Me.pnLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnLeft.Location = New System.Drawing.Point(5, 1)
        Me.pnLeft.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnLeft.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnLeft.Name = "pnLeft"
        Me.pnLeft.NTSActiveTrasparency = True
        Me.pnLeft.Size = New System.Drawing.Size(674, 424)
        Me.pnLeft.TabIndex = 524
        Me.pnLeft.Text = "NtsPanel1"
        '
        'fmPercorsoFile
        '
        Me.fmPercorsoFile.AllowDrop = True
        Me.fmPercorsoFile.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmPercorsoFile.Appearance.Options.UseBackColor = True
        Me.fmPercorsoFile.Controls.Add(Me.cmdPathfile)
        Me.fmPercorsoFile.Controls.Add(Me.edPathfile)
        Me.fmPercorsoFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmPercorsoFile.Location = New System.Drawing.Point(7, 347)
        Me.fmPercorsoFile.Name = "fmPercorsoFile"
        Me.fmPercorsoFile.Size = New System.Drawing.Size(664, 73)
        Me.fmPercorsoFile.TabIndex = 524
        Me.fmPercorsoFile.Text = " NOME CARTELLA CONTENENTE IL FILE F24 GENERATO:"
        '
        'cmdPathfile
        '
        Me.cmdPathfile.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdPathfile.ImageText = ""
        Me.cmdPathfile.Location = New System.Drawing.Point(625, 33)
        Me.cmdPathfile.Name = "cmdPathfile"
        Me.cmdPathfile.Size = New System.Drawing.Size(25, 20)
        Me.cmdPathfile.TabIndex = 525
        Me.cmdPathfile.Text = "..."
        '
        'edPathfile
        '
        Me.edPathfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPathfile.Location = New System.Drawing.Point(10, 33)
        Me.edPathfile.Name = "edPathfile"
        Me.edPathfile.NTSDbField = ""
        Me.edPathfile.NTSForzaVisZoom = False
        Me.edPathfile.NTSOldValue = ""
        Me.edPathfile.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPathfile.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPathfile.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPathfile.Properties.MaxLength = 65536
        Me.edPathfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPathfile.Size = New System.Drawing.Size(609, 20)
        Me.edPathfile.TabIndex = 118
        '
        'fmDatiBanca
        '
        Me.fmDatiBanca.AllowDrop = True
        Me.fmDatiBanca.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmDatiBanca.Appearance.Options.UseBackColor = True
        Me.fmDatiBanca.Controls.Add(Me.edSIA)
        Me.fmDatiBanca.Controls.Add(Me.lbSIA)
        Me.fmDatiBanca.Controls.Add(Me.edCIN)
        Me.fmDatiBanca.Controls.Add(Me.lbCIN)
        Me.fmDatiBanca.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmDatiBanca.Location = New System.Drawing.Point(689, 253)
        Me.fmDatiBanca.Name = "fmDatiBanca"
        Me.fmDatiBanca.Size = New System.Drawing.Size(175, 83)
        Me.fmDatiBanca.TabIndex = 525
        Me.fmDatiBanca.Text = "Dati Banca:"
        '
        'edSIA
        '
        Me.edSIA.Cursor = System.Windows.Forms.Cursors.Default
        Me.edSIA.Location = New System.Drawing.Point(82, 50)
        Me.edSIA.Name = "edSIA"
        Me.edSIA.NTSDbField = ""
        Me.edSIA.NTSForzaVisZoom = False
        Me.edSIA.NTSOldValue = ""
        Me.edSIA.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edSIA.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edSIA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edSIA.Properties.MaxLength = 65536
        Me.edSIA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edSIA.Size = New System.Drawing.Size(73, 20)
        Me.edSIA.TabIndex = 117
        '
        'lbSIA
        '
        Me.lbSIA.AutoSize = True
        Me.lbSIA.BackColor = System.Drawing.Color.Transparent
        Me.lbSIA.Location = New System.Drawing.Point(15, 53)
        Me.lbSIA.Name = "lbSIA"
        Me.lbSIA.NTSDbField = ""
        Me.lbSIA.Size = New System.Drawing.Size(59, 13)
        Me.lbSIA.TabIndex = 116
        Me.lbSIA.Text = "Codice SIA"
        Me.lbSIA.Tooltip = ""
        Me.lbSIA.UseMnemonic = False
        '
        'edCIN
        '
        Me.edCIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.edCIN.Location = New System.Drawing.Point(82, 28)
        Me.edCIN.Name = "edCIN"
        Me.edCIN.NTSDbField = ""
        Me.edCIN.NTSForzaVisZoom = False
        Me.edCIN.NTSOldValue = ""
        Me.edCIN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edCIN.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edCIN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edCIN.Properties.MaxLength = 65536
        Me.edCIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edCIN.Size = New System.Drawing.Size(45, 20)
        Me.edCIN.TabIndex = 115
        '
        'lbCIN
        '
        Me.lbCIN.AutoSize = True
        Me.lbCIN.BackColor = System.Drawing.Color.Transparent
        Me.lbCIN.Location = New System.Drawing.Point(15, 31)
        Me.lbCIN.Name = "lbCIN"
        Me.lbCIN.NTSDbField = ""
        Me.lbCIN.Size = New System.Drawing.Size(60, 13)
        Me.lbCIN.TabIndex = 114
        Me.lbCIN.Text = "Codice CIN"
        Me.lbCIN.Tooltip = ""
        Me.lbCIN.UseMnemonic = False
        '
        'fmModalitaSpedizione
        '
        Me.fmModalitaSpedizione.AllowDrop = True
        Me.fmModalitaSpedizione.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmModalitaSpedizione.Appearance.Options.UseBackColor = True
        Me.fmModalitaSpedizione.Controls.Add(Me.optModalitaSpedizione2)
        Me.fmModalitaSpedizione.Controls.Add(Me.optModalitaSpedizione1)
        Me.fmModalitaSpedizione.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmModalitaSpedizione.Location = New System.Drawing.Point(689, 342)
        Me.fmModalitaSpedizione.Name = "fmModalitaSpedizione"
        Me.fmModalitaSpedizione.Size = New System.Drawing.Size(175, 79)
        Me.fmModalitaSpedizione.TabIndex = 526
        Me.fmModalitaSpedizione.Text = " Modalità di spedizione:"
        '
        'optModalitaSpedizione2
        '
        Me.optModalitaSpedizione2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optModalitaSpedizione2.Location = New System.Drawing.Point(16, 48)
        Me.optModalitaSpedizione2.Name = "optModalitaSpedizione2"
        Me.optModalitaSpedizione2.NTSCheckValue = "S"
        Me.optModalitaSpedizione2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optModalitaSpedizione2.Properties.Appearance.Options.UseBackColor = True
        Me.optModalitaSpedizione2.Properties.Caption = "Remote banking (CBI)"
        Me.optModalitaSpedizione2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.optModalitaSpedizione2.Size = New System.Drawing.Size(137, 19)
        Me.optModalitaSpedizione2.TabIndex = 4
        '
        'optModalitaSpedizione1
        '
        Me.optModalitaSpedizione1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optModalitaSpedizione1.EditValue = True
        Me.optModalitaSpedizione1.Location = New System.Drawing.Point(16, 23)
        Me.optModalitaSpedizione1.Name = "optModalitaSpedizione1"
        Me.optModalitaSpedizione1.NTSCheckValue = "S"
        Me.optModalitaSpedizione1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optModalitaSpedizione1.Properties.Appearance.Options.UseBackColor = True
        Me.optModalitaSpedizione1.Properties.Caption = "F24 on line"
        Me.optModalitaSpedizione1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.optModalitaSpedizione1.Size = New System.Drawing.Size(73, 19)
        Me.optModalitaSpedizione1.TabIndex = 3
        '
        'FRMF4DF24
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(881, 437)
        Me.Controls.Add(Me.fmModalitaSpedizione)
        Me.Controls.Add(Me.fmDatiBanca)
        Me.Controls.Add(Me.pnLeft)
        Me.Controls.Add(Me.pnPulsanti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMF4DF24"
        Me.Text = "RICHIESTA DATI PER GENERAZIONE FILE F24"
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPulsanti.ResumeLayout(False)
        CType(Me.fmDatiVersante, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmDatiVersante.ResumeLayout(False)
        Me.fmDatiVersante.PerformLayout()
        CType(Me.fmDatiResidenza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmDatiResidenza.ResumeLayout(False)
        Me.fmDatiResidenza.PerformLayout()
        CType(Me.edIndirizzoResidenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edCapResidenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edProvinciaResidenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edComuneResidenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmSesso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmSesso.ResumeLayout(False)
        Me.fmSesso.PerformLayout()
        CType(Me.optSesso1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSesso0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckCCNonIntestato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmDatiNascita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmDatiNascita.ResumeLayout(False)
        Me.fmDatiNascita.PerformLayout()
        CType(Me.edProvinciaNascita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edComuneNascita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edDataNascita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edCognome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnLeft.ResumeLayout(False)
        CType(Me.fmPercorsoFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPercorsoFile.ResumeLayout(False)
        CType(Me.edPathfile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmDatiBanca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmDatiBanca.ResumeLayout(False)
        Me.fmDatiBanca.PerformLayout()
        CType(Me.edSIA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edCIN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmModalitaSpedizione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmModalitaSpedizione.ResumeLayout(False)
        Me.fmModalitaSpedizione.PerformLayout()
        CType(Me.optModalitaSpedizione2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optModalitaSpedizione1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnPulsanti As SytaVan.NTSPanel
    Friend WithEvents cmdOK As SytaVan.NTSButton
    Friend WithEvents cmdAnnulla As SytaVan.NTSButton
    Friend WithEvents fmDatiVersante As SytaVan.NTSGroupBox
    Friend WithEvents pnLeft As SytaVan.NTSPanel
    Friend WithEvents edCF As SytaVan.NTSTextBoxStr
    Friend WithEvents lbCF As SytaVan.NTSLabel
    Friend WithEvents edNome As SytaVan.NTSTextBoxStr
    Friend WithEvents lbNome As SytaVan.NTSLabel
    Friend WithEvents edCognome As SytaVan.NTSTextBoxStr
    Friend WithEvents lbCognome As SytaVan.NTSLabel
    Friend WithEvents ckCCNonIntestato As SytaVan.NTSCheckBox
    Friend WithEvents fmDatiNascita As SytaVan.NTSGroupBox
    Friend WithEvents edDataNascita As SytaVan.NTSTextBoxData
    Friend WithEvents lbDataNascita As SytaVan.NTSLabel
    Friend WithEvents edComuneNascita As SytaVan.NTSTextBoxStr
    Friend WithEvents lbComuneNascita As SytaVan.NTSLabel
    Friend WithEvents edProvinciaNascita As SytaVan.NTSTextBoxStr
    Friend WithEvents lbProvinciaNascita As SytaVan.NTSLabel
    Friend WithEvents fmSesso As SytaVan.NTSGroupBox
    Friend WithEvents optSesso1 As SytaVan.NTSRadioButton
    Friend WithEvents optSesso0 As SytaVan.NTSRadioButton
    Friend WithEvents fmDatiResidenza As SytaVan.NTSGroupBox
    Friend WithEvents edProvinciaResidenza As SytaVan.NTSTextBoxStr
    Friend WithEvents lbProvinciaResidenza As SytaVan.NTSLabel
    Friend WithEvents edComuneResidenza As SytaVan.NTSTextBoxStr
    Friend WithEvents lbComuneResidenza As SytaVan.NTSLabel
    Friend WithEvents edCapResidenza As SytaVan.NTSTextBoxStr
    Friend WithEvents lbCapResidenza As SytaVan.NTSLabel
    Friend WithEvents edIndirizzoResidenza As SytaVan.NTSTextBoxStr
    Friend WithEvents lbIndirizzoResidenza As SytaVan.NTSLabel
    Friend WithEvents fmPercorsoFile As SytaVan.NTSGroupBox
    Friend WithEvents edPathfile As SytaVan.NTSTextBoxStr
    Friend WithEvents cmdPathfile As SytaVan.NTSButton
    Friend WithEvents fmDatiBanca As SytaVan.NTSGroupBox
    Friend WithEvents edSIA As SytaVan.NTSTextBoxStr
    Friend WithEvents lbSIA As SytaVan.NTSLabel
    Friend WithEvents edCIN As SytaVan.NTSTextBoxStr
    Friend WithEvents lbCIN As SytaVan.NTSLabel
    Friend WithEvents fmModalitaSpedizione As SytaVan.NTSGroupBox
    Friend WithEvents optModalitaSpedizione2 As SytaVan.NTSRadioButton
    Friend WithEvents optModalitaSpedizione1 As SytaVan.NTSRadioButton
    Friend WithEvents FolderBrowserDialog1 As SytaVan.NTSFolderBrowserDialog
End Class
