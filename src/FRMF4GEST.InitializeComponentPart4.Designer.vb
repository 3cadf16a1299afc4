Partial Public Class FRMF4GEST
  Inherits FRM__CHIL

#Region " Windows Form Designer generated code "

  Private Sub InitializeComponentPart4()


    Me.edNnum2.Enabled = False
    Me.edNnum2.Location = New System.Drawing.Point(306, 102)
    Me.edNnum2.Name = "edNnum2"
    Me.edNnum2.NTSDbField = ""
    Me.edNnum2.NTSForzaVisZoom = False
    Me.edNnum2.NTSOldValue = ""
    Me.edNnum2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNnum2.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNnum2.Properties.AutoHeight = False
    Me.edNnum2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNnum2.Properties.MaxLength = 65536
    Me.edNnum2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNnum2.Size = New System.Drawing.Size(85, 20)
    Me.edNnum2.TabIndex = 303
    '
    'lbPannoDA
    '
    Me.lbPannoDA.BackColor = System.Drawing.Color.Transparent
    Me.lbPannoDA.Location = New System.Drawing.Point(307, 176)
    Me.lbPannoDA.Name = "lbPannoDA"
    Me.lbPannoDA.NTSDbField = ""
    Me.lbPannoDA.Size = New System.Drawing.Size(76, 20)
    Me.lbPannoDA.TabIndex = 348
    Me.lbPannoDA.Text = "da mm/aaaa"
    Me.lbPannoDA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbPannoDA.Tooltip = ""
    Me.lbPannoDA.UseMnemonic = False
    '
    'edNcaus0
    '
    Me.edNcaus0.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNcaus0.Enabled = False
    Me.edNcaus0.Location = New System.Drawing.Point(398, 62)
    Me.edNcaus0.Name = "edNcaus0"
    Me.edNcaus0.NTSDbField = ""
    Me.edNcaus0.NTSForzaVisZoom = False
    Me.edNcaus0.NTSOldValue = ""
    Me.edNcaus0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNcaus0.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNcaus0.Properties.AutoHeight = False
    Me.edNcaus0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNcaus0.Properties.MaxLength = 65536
    Me.edNcaus0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNcaus0.Size = New System.Drawing.Size(56, 20)
    Me.edNcaus0.TabIndex = 304
    '
    'lbPanno
    '
    Me.lbPanno.BackColor = System.Drawing.Color.Transparent
    Me.lbPanno.Location = New System.Drawing.Point(309, 158)
    Me.lbPanno.Name = "lbPanno"
    Me.lbPanno.NTSDbField = ""
    Me.lbPanno.Size = New System.Drawing.Size(157, 20)
    Me.lbPanno.TabIndex = 347
    Me.lbPanno.Text = "Periodo di riferimento"
    Me.lbPanno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbPanno.Tooltip = ""
    Me.lbPanno.UseMnemonic = False
    '
    'lbNcaus
    '
    Me.lbNcaus.BackColor = System.Drawing.Color.Transparent
    Me.lbNcaus.Location = New System.Drawing.Point(399, 21)
    Me.lbNcaus.Name = "lbNcaus"
    Me.lbNcaus.NTSDbField = ""
    Me.lbNcaus.Size = New System.Drawing.Size(55, 38)
    Me.lbNcaus.TabIndex = 305
    Me.lbNcaus.Text = "Causale"
    Me.lbNcaus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbNcaus.Tooltip = ""
    Me.lbNcaus.UseMnemonic = False
    '
    'edPannoDA1
    '
    Me.edPannoDA1.Cursor = System.Windows.Forms.Cursors.Default
    Me.edPannoDA1.Enabled = False
    Me.edPannoDA1.Location = New System.Drawing.Point(307, 219)
    Me.edPannoDA1.Name = "edPannoDA1"
    Me.edPannoDA1.NTSDbField = ""
    Me.edPannoDA1.NTSFormat = "0"
    Me.edPannoDA1.NTSForzaVisZoom = False
    Me.edPannoDA1.NTSOldValue = ""
    Me.edPannoDA1.Properties.Appearance.Options.UseTextOptions = True
    Me.edPannoDA1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.edPannoDA1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edPannoDA1.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edPannoDA1.Properties.AutoHeight = False
    Me.edPannoDA1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edPannoDA1.Properties.MaxLength = 65536
    Me.edPannoDA1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edPannoDA1.Size = New System.Drawing.Size(76, 20)
    Me.edPannoDA1.TabIndex = 346
    '
    'edNcaus1
    '
    Me.edNcaus1.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNcaus1.Enabled = False
    Me.edNcaus1.Location = New System.Drawing.Point(398, 82)
    Me.edNcaus1.Name = "edNcaus1"
    Me.edNcaus1.NTSDbField = ""
    Me.edNcaus1.NTSForzaVisZoom = False
    Me.edNcaus1.NTSOldValue = ""
    Me.edNcaus1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNcaus1.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNcaus1.Properties.AutoHeight = False
    Me.edNcaus1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNcaus1.Properties.MaxLength = 65536
    Me.edNcaus1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNcaus1.Size = New System.Drawing.Size(56, 20)
    Me.edNcaus1.TabIndex = 306
    '
    'edPannoDA0
    '
    Me.edPannoDA0.Cursor = System.Windows.Forms.Cursors.Default
    Me.edPannoDA0.Enabled = False
    Me.edPannoDA0.Location = New System.Drawing.Point(307, 199)
    Me.edPannoDA0.Name = "edPannoDA0"
    Me.edPannoDA0.NTSDbField = ""
    Me.edPannoDA0.NTSFormat = "0"
    Me.edPannoDA0.NTSForzaVisZoom = False
    Me.edPannoDA0.NTSOldValue = ""
    Me.edPannoDA0.Properties.Appearance.Options.UseTextOptions = True
    Me.edPannoDA0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.edPannoDA0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edPannoDA0.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edPannoDA0.Properties.AutoHeight = False
    Me.edPannoDA0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edPannoDA0.Properties.MaxLength = 65536
    Me.edPannoDA0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edPannoDA0.Size = New System.Drawing.Size(76, 20)
    Me.edPannoDA0.TabIndex = 345
    '
    'edNcaus2
    '
    Me.edNcaus2.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNcaus2.Enabled = False
    Me.edNcaus2.Location = New System.Drawing.Point(398, 102)
    Me.edNcaus2.Name = "edNcaus2"
    Me.edNcaus2.NTSDbField = ""
    Me.edNcaus2.NTSForzaVisZoom = False
    Me.edNcaus2.NTSOldValue = ""
    Me.edNcaus2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNcaus2.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNcaus2.Properties.AutoHeight = False
    Me.edNcaus2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNcaus2.Properties.MaxLength = 65536
    Me.edNcaus2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNcaus2.Size = New System.Drawing.Size(56, 20)
    Me.edNcaus2.TabIndex = 307
    '
    'edPpos1
    '
    Me.edPpos1.Cursor = System.Windows.Forms.Cursors.Default
    Me.edPpos1.Enabled = False
    Me.edPpos1.Location = New System.Drawing.Point(204, 219)
    Me.edPpos1.Name = "edPpos1"
    Me.edPpos1.NTSDbField = ""
    Me.edPpos1.NTSForzaVisZoom = False
    Me.edPpos1.NTSOldValue = ""
    Me.edPpos1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edPpos1.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edPpos1.Properties.AutoHeight = False
    Me.edPpos1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edPpos1.Properties.MaxLength = 65536
    Me.edPpos1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edPpos1.Size = New System.Drawing.Size(99, 20)
    Me.edPpos1.TabIndex = 344
    '
    'edNdeb0
    '
    Me.edNdeb0.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNdeb0.Enabled = False
    Me.edNdeb0.Location = New System.Drawing.Point(476, 62)
    Me.edNdeb0.Name = "edNdeb0"
    Me.edNdeb0.NTSDbField = ""
    Me.edNdeb0.NTSFormat = "0"
    Me.edNdeb0.NTSForzaVisZoom = False
    Me.edNdeb0.NTSOldValue = ""
    Me.edNdeb0.Properties.Appearance.Options.UseTextOptions = True
    Me.edNdeb0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.edNdeb0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNdeb0.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNdeb0.Properties.AutoHeight = False
    Me.edNdeb0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNdeb0.Properties.MaxLength = 65536
    Me.edNdeb0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNdeb0.Size = New System.Drawing.Size(124, 20)
    Me.edNdeb0.TabIndex = 308
    '
    'lbPpos
    '
    Me.lbPpos.BackColor = System.Drawing.Color.Transparent
    Me.lbPpos.Location = New System.Drawing.Point(204, 158)
    Me.lbPpos.Name = "lbPpos"
    Me.lbPpos.NTSDbField = ""
    Me.lbPpos.Size = New System.Drawing.Size(98, 38)
    Me.lbPpos.TabIndex = 343
    Me.lbPpos.Text = "Codice posizione"
    Me.lbPpos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbPpos.Tooltip = ""
    Me.lbPpos.UseMnemonic = False
    '
    'edNdeb1
    '
    Me.edNdeb1.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNdeb1.Enabled = False
    Me.edNdeb1.Location = New System.Drawing.Point(476, 82)
    Me.edNdeb1.Name = "edNdeb1"
    Me.edNdeb1.NTSDbField = ""
    Me.edNdeb1.NTSFormat = "0"
    Me.edNdeb1.NTSForzaVisZoom = False
    Me.edNdeb1.NTSOldValue = ""
    Me.edNdeb1.Properties.Appearance.Options.UseTextOptions = True
    Me.edNdeb1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.edNdeb1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNdeb1.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNdeb1.Properties.AutoHeight = False
    Me.edNdeb1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNdeb1.Properties.MaxLength = 65536
    Me.edNdeb1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNdeb1.Size = New System.Drawing.Size(124, 20)
    Me.edNdeb1.TabIndex = 309
    '
    'edPpos0
    '
    Me.edPpos0.Cursor = System.Windows.Forms.Cursors.Default
    Me.edPpos0.Enabled = False
    Me.edPpos0.Location = New System.Drawing.Point(204, 199)
    Me.edPpos0.Name = "edPpos0"
    Me.edPpos0.NTSDbField = ""
    Me.edPpos0.NTSForzaVisZoom = False
    Me.edPpos0.NTSOldValue = ""
    Me.edPpos0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edPpos0.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edPpos0.Properties.AutoHeight = False
    Me.edPpos0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edPpos0.Properties.MaxLength = 65536
    Me.edPpos0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edPpos0.Size = New System.Drawing.Size(99, 20)
    Me.edPpos0.TabIndex = 342
    '
    'edNdeb2
    '
    Me.edNdeb2.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNdeb2.Enabled = False
    Me.edNdeb2.Location = New System.Drawing.Point(476, 102)
    Me.edNdeb2.Name = "edNdeb2"
    Me.edNdeb2.NTSDbField = ""
    Me.edNdeb2.NTSFormat = "0"
    Me.edNdeb2.NTSForzaVisZoom = False
    Me.edNdeb2.NTSOldValue = ""
    Me.edNdeb2.Properties.Appearance.Options.UseTextOptions = True
    Me.edNdeb2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.edNdeb2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNdeb2.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNdeb2.Properties.AutoHeight = False
    Me.edNdeb2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNdeb2.Properties.MaxLength = 65536
    Me.edNdeb2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNdeb2.Size = New System.Drawing.Size(124, 20)
    Me.edNdeb2.TabIndex = 310
    '
    'lbPtrib
    '
    Me.lbPtrib.BackColor = System.Drawing.Color.Transparent
    Me.lbPtrib.Location = New System.Drawing.Point(140, 158)
    Me.lbPtrib.Name = "lbPtrib"
    Me.lbPtrib.NTSDbField = ""
    Me.lbPtrib.Size = New System.Drawing.Size(60, 38)
    Me.lbPtrib.TabIndex = 341
    Me.lbPtrib.Text = "Causale tributo"
    Me.lbPtrib.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbPtrib.Tooltip = ""
    Me.lbPtrib.UseMnemonic = False
    '
    'lbNdeb
    '
    Me.lbNdeb.BackColor = System.Drawing.Color.Transparent
    Me.lbNdeb.Location = New System.Drawing.Point(473, 21)
    Me.lbNdeb.Name = "lbNdeb"
    Me.lbNdeb.NTSDbField = ""
    Me.lbNdeb.Size = New System.Drawing.Size(127, 38)
    Me.lbNdeb.TabIndex = 312
    Me.lbNdeb.Text = "Importi a debito versati"
    Me.lbNdeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbNdeb.Tooltip = ""
    Me.lbNdeb.UseMnemonic = False
    '
    'edPtrib1
    '
    Me.edPtrib1.Cursor = System.Windows.Forms.Cursors.Default
    Me.edPtrib1.Location = New System.Drawing.Point(143, 219)
    Me.edPtrib1.Name = "edPtrib1"
    Me.edPtrib1.NTSDbField = ""
    Me.edPtrib1.NTSForzaVisZoom = False
    Me.edPtrib1.NTSOldValue = ""
    Me.edPtrib1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edPtrib1.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edPtrib1.Properties.AutoHeight = False
    Me.edPtrib1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edPtrib1.Properties.MaxLength = 65536
    Me.edPtrib1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edPtrib1.Size = New System.Drawing.Size(57, 20)
    Me.edPtrib1.TabIndex = 340
    '
    'edNcred0
    '
    Me.edNcred0.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNcred0.Enabled = False
    Me.edNcred0.Location = New System.Drawing.Point(606, 62)
    Me.edNcred0.Name = "edNcred0"
    Me.edNcred0.NTSDbField = ""
    Me.edNcred0.NTSFormat = "0"
    Me.edNcred0.NTSForzaVisZoom = False
    Me.edNcred0.NTSOldValue = ""
    Me.edNcred0.Properties.Appearance.Options.UseTextOptions = True
    Me.edNcred0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.edNcred0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNcred0.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNcred0.Properties.AutoHeight = False
    Me.edNcred0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNcred0.Properties.MaxLength = 65536
    Me.edNcred0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNcred0.Size = New System.Drawing.Size(124, 20)
    Me.edNcred0.TabIndex = 313
    '
    'edPtrib0
    '
    Me.edPtrib0.Cursor = System.Windows.Forms.Cursors.Default
    Me.edPtrib0.Location = New System.Drawing.Point(143, 199)
    Me.edPtrib0.Name = "edPtrib0"
    Me.edPtrib0.NTSDbField = ""
    Me.edPtrib0.NTSForzaVisZoom = False
    Me.edPtrib0.NTSOldValue = ""
    Me.edPtrib0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edPtrib0.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edPtrib0.Properties.AutoHeight = False
    Me.edPtrib0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edPtrib0.Properties.MaxLength = 65536
    Me.edPtrib0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edPtrib0.Size = New System.Drawing.Size(57, 20)
    Me.edPtrib0.TabIndex = 339
    '
    'edNcred1
    '
    Me.edNcred1.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNcred1.Enabled = False
    Me.edNcred1.Location = New System.Drawing.Point(606, 82)
    Me.edNcred1.Name = "edNcred1"
    Me.edNcred1.NTSDbField = ""
    Me.edNcred1.NTSFormat = "0"
    Me.edNcred1.NTSForzaVisZoom = False
    Me.edNcred1.NTSOldValue = ""
    Me.edNcred1.Properties.Appearance.Options.UseTextOptions = True
    Me.edNcred1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.edNcred1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNcred1.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNcred1.Properties.AutoHeight = False
    Me.edNcred1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNcred1.Properties.MaxLength = 65536
    Me.edNcred1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNcred1.Size = New System.Drawing.Size(124, 20)
    Me.edNcred1.TabIndex = 314
    '
    'edPsede1
    '
    Me.edPsede1.Cursor = System.Windows.Forms.Cursors.Default
    Me.edPsede1.Enabled = False
    Me.edPsede1.Location = New System.Drawing.Point(83, 219)
    Me.edPsede1.Name = "edPsede1"
    Me.edPsede1.NTSDbField = ""
    Me.edPsede1.NTSForzaVisZoom = False
    Me.edPsede1.NTSOldValue = ""
    Me.edPsede1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edPsede1.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edPsede1.Properties.AutoHeight = False
    Me.edPsede1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edPsede1.Properties.MaxLength = 65536
    Me.edPsede1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edPsede1.Size = New System.Drawing.Size(55, 20)
    Me.edPsede1.TabIndex = 338
    '
    'edNcred2
    '
    Me.edNcred2.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNcred2.Enabled = False
    Me.edNcred2.Location = New System.Drawing.Point(606, 102)
    Me.edNcred2.Name = "edNcred2"
    Me.edNcred2.NTSDbField = ""
    Me.edNcred2.NTSFormat = "0"
    Me.edNcred2.NTSForzaVisZoom = False
    Me.edNcred2.NTSOldValue = ""
    Me.edNcred2.Properties.Appearance.Options.UseTextOptions = True
    Me.edNcred2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.edNcred2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNcred2.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNcred2.Properties.AutoHeight = False
    Me.edNcred2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNcred2.Properties.MaxLength = 65536
    Me.edNcred2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNcred2.Size = New System.Drawing.Size(124, 20)
    Me.edNcred2.TabIndex = 315
    '
    'lbPsede
    '
    Me.lbPsede.BackColor = System.Drawing.Color.Transparent
    Me.lbPsede.Location = New System.Drawing.Point(84, 158)
    Me.lbPsede.Name = "lbPsede"
    Me.lbPsede.NTSDbField = ""
    Me.lbPsede.Size = New System.Drawing.Size(54, 38)
    Me.lbPsede.TabIndex = 337
    Me.lbPsede.Text = "Codice sede"
    Me.lbPsede.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbPsede.Tooltip = ""
    Me.lbPsede.UseMnemonic = False
    '
    'lbNcred
    '
    Me.lbNcred.BackColor = System.Drawing.Color.Transparent
    Me.lbNcred.Location = New System.Drawing.Point(596, 21)
    Me.lbNcred.Name = "lbNcred"
    Me.lbNcred.NTSDbField = ""
    Me.lbNcred.Size = New System.Drawing.Size(143, 38)
    Me.lbNcred.TabIndex = 317
    Me.lbNcred.Text = "Importi a credito compensati"
    Me.lbNcred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbNcred.Tooltip = ""
    Me.lbNcred.UseMnemonic = False
    '
    'edPsede0
    '
    Me.edPsede0.Cursor = System.Windows.Forms.Cursors.Default
    Me.edPsede0.Enabled = False
    Me.edPsede0.Location = New System.Drawing.Point(83, 199)
    Me.edPsede0.Name = "edPsede0"
    Me.edPsede0.NTSDbField = ""
    Me.edPsede0.NTSForzaVisZoom = False
    Me.edPsede0.NTSOldValue = ""
    Me.edPsede0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edPsede0.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edPsede0.Properties.AutoHeight = False
    Me.edPsede0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edPsede0.Properties.MaxLength = 65536
    Me.edPsede0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edPsede0.Size = New System.Drawing.Size(55, 20)
    Me.edPsede0.TabIndex = 336
    '
    'lbNprogr0
    '
    Me.lbNprogr0.BackColor = System.Drawing.Color.Transparent
    Me.lbNprogr0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbNprogr0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbNprogr0.Location = New System.Drawing.Point(798, 62)
    Me.lbNprogr0.Name = "lbNprogr0"
    Me.lbNprogr0.NTSDbField = ""
    Me.lbNprogr0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lbNprogr0.Size = New System.Drawing.Size(62, 20)
    Me.lbNprogr0.TabIndex = 318
    Me.lbNprogr0.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.lbNprogr0.Tooltip = ""
    Me.lbNprogr0.UseMnemonic = False
    '
    'lbPente
    '
    Me.lbPente.BackColor = System.Drawing.Color.Transparent
    Me.lbPente.Location = New System.Drawing.Point(8, 158)
    Me.lbPente.Name = "lbPente"
    Me.lbPente.NTSDbField = ""
    Me.lbPente.Size = New System.Drawing.Size(69, 38)
    Me.lbPente.TabIndex = 335
    Me.lbPente.Text = "Codice ente"
    Me.lbPente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbPente.Tooltip = ""
    Me.lbPente.UseMnemonic = False
    '
    'lbNprogr1
    '
    Me.lbNprogr1.BackColor = System.Drawing.Color.Transparent
    Me.lbNprogr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbNprogr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbNprogr1.Location = New System.Drawing.Point(798, 82)
    Me.lbNprogr1.Name = "lbNprogr1"
    Me.lbNprogr1.NTSDbField = ""
    Me.lbNprogr1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lbNprogr1.Size = New System.Drawing.Size(62, 20)
    Me.lbNprogr1.TabIndex = 319
    Me.lbNprogr1.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.lbNprogr1.Tooltip = ""
    Me.lbNprogr1.UseMnemonic = False
    '
    'edPente0
    '
    Me.edPente0.Cursor = System.Windows.Forms.Cursors.Default
    Me.edPente0.Enabled = False
    Me.edPente0.Location = New System.Drawing.Point(7, 199)
    Me.edPente0.Name = "edPente0"
    Me.edPente0.NTSDbField = ""
    Me.edPente0.NTSForzaVisZoom = False
    Me.edPente0.NTSOldValue = ""
    Me.edPente0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edPente0.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edPente0.Properties.AutoHeight = False
    Me.edPente0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edPente0.Properties.MaxLength = 65536
    Me.edPente0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edPente0.Size = New System.Drawing.Size(70, 20)
    Me.edPente0.TabIndex = 334
    '
    'lbNprogr2
    '
    Me.lbNprogr2.BackColor = System.Drawing.Color.Transparent
    Me.lbNprogr2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbNprogr2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbNprogr2.Location = New System.Drawing.Point(798, 102)
    Me.lbNprogr2.Name = "lbNprogr2"
    Me.lbNprogr2.NTSDbField = ""
    Me.lbNprogr2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lbNprogr2.Size = New System.Drawing.Size(62, 20)
    Me.lbNprogr2.TabIndex = 320
    Me.lbNprogr2.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.lbNprogr2.Tooltip = ""
    Me.lbNprogr2.UseMnemonic = False
    '
    'lbBarra1
    '
    Me.lbBarra1.BackColor = System.Drawing.Color.Gray
    Me.lbBarra1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbBarra1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbBarra1.Location = New System.Drawing.Point(4, 153)
    Me.lbBarra1.Name = "lbBarra1"
    Me.lbBarra1.NTSDbField = ""
    Me.lbBarra1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lbBarra1.Size = New System.Drawing.Size(1119, 5)
    Me.lbBarra1.TabIndex = 333
    Me.lbBarra1.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.lbBarra1.Tooltip = ""
    Me.lbBarra1.UseMnemonic = False
    '
    'lbNProgr
    '
    Me.lbNProgr.BackColor = System.Drawing.Color.Transparent
    Me.lbNProgr.Location = New System.Drawing.Point(795, 24)
    Me.lbNProgr.Name = "lbNProgr"
    Me.lbNProgr.NTSDbField = ""
    Me.lbNProgr.Size = New System.Drawing.Size(65, 38)
    Me.lbNProgr.TabIndex = 322
    Me.lbNProgr.Text = "progr."
    Me.lbNProgr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbNProgr.Tooltip = ""
    Me.lbNProgr.UseMnemonic = False
    '
    'lbNnote
    '
    Me.lbNnote.BackColor = System.Drawing.Color.Transparent
    Me.lbNnote.Location = New System.Drawing.Point(866, 24)
    Me.lbNnote.Name = "lbNnote"
    Me.lbNnote.NTSDbField = ""
    Me.lbNnote.Size = New System.Drawing.Size(224, 38)
    Me.lbNnote.TabIndex = 332
    Me.lbNnote.Text = "Note"
    Me.lbNnote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbNnote.Tooltip = ""
    Me.lbNnote.UseMnemonic = False
    '
    'lbNtotdeb
    '
    Me.lbNtotdeb.BackColor = System.Drawing.Color.Transparent
    Me.lbNtotdeb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbNtotdeb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbNtotdeb.Location = New System.Drawing.Point(476, 124)
    Me.lbNtotdeb.Name = "lbNtotdeb"
    Me.lbNtotdeb.NTSDbField = ""
    Me.lbNtotdeb.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lbNtotdeb.Size = New System.Drawing.Size(124, 20)
    Me.lbNtotdeb.TabIndex = 323
    Me.lbNtotdeb.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.lbNtotdeb.Tooltip = ""
    Me.lbNtotdeb.UseMnemonic = False
    '
    'edNnote2
    '
    Me.edNnote2.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNnote2.Enabled = False
    Me.edNnote2.Location = New System.Drawing.Point(866, 102)
    Me.edNnote2.Name = "edNnote2"
    Me.edNnote2.NTSDbField = ""
    Me.edNnote2.NTSForzaVisZoom = False
    Me.edNnote2.NTSOldValue = ""
    Me.edNnote2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNnote2.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNnote2.Properties.AutoHeight = False
    Me.edNnote2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNnote2.Properties.MaxLength = 65536
    Me.edNnote2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNnote2.Size = New System.Drawing.Size(227, 20)
    Me.edNnote2.TabIndex = 330
    '
    'lbNtotcred
    '
    Me.lbNtotcred.BackColor = System.Drawing.Color.Transparent
    Me.lbNtotcred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbNtotcred.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbNtotcred.Location = New System.Drawing.Point(606, 124)
    Me.lbNtotcred.Name = "lbNtotcred"
    Me.lbNtotcred.NTSDbField = ""
    Me.lbNtotcred.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lbNtotcred.Size = New System.Drawing.Size(124, 20)
    Me.lbNtotcred.TabIndex = 324
    Me.lbNtotcred.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.lbNtotcred.Tooltip = ""
    Me.lbNtotcred.UseMnemonic = False
    '
    'edNnote1
    '
    Me.edNnote1.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNnote1.Enabled = False
    Me.edNnote1.Location = New System.Drawing.Point(866, 82)
    Me.edNnote1.Name = "edNnote1"
    Me.edNnote1.NTSDbField = ""
    Me.edNnote1.NTSForzaVisZoom = False
    Me.edNnote1.NTSOldValue = ""
    Me.edNnote1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNnote1.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNnote1.Properties.AutoHeight = False
    Me.edNnote1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNnote1.Properties.MaxLength = 65536
    Me.edNnote1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.edNnote1.Size = New System.Drawing.Size(227, 20)
    Me.edNnote1.TabIndex = 329
    '
    'lbNsaldo
    '
    Me.lbNsaldo.BackColor = System.Drawing.Color.Transparent
    Me.lbNsaldo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbNsaldo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbNsaldo.Location = New System.Drawing.Point(736, 124)
    Me.lbNsaldo.Name = "lbNsaldo"
    Me.lbNsaldo.NTSDbField = ""
    Me.lbNsaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lbNsaldo.Size = New System.Drawing.Size(124, 20)
    Me.lbNsaldo.TabIndex = 325
    Me.lbNsaldo.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.lbNsaldo.Tooltip = ""
    Me.lbNsaldo.UseMnemonic = False
    '
    'edNnote0
    '
    Me.edNnote0.Cursor = System.Windows.Forms.Cursors.Default
    Me.edNnote0.Enabled = False
    Me.edNnote0.Location = New System.Drawing.Point(866, 62)
    Me.edNnote0.Name = "edNnote0"
    Me.edNnote0.NTSDbField = ""
    Me.edNnote0.NTSForzaVisZoom = False
    Me.edNnote0.NTSOldValue = ""
    Me.edNnote0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.edNnote0.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.edNnote0.Properties.AutoHeight = False
    Me.edNnote0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.edNnote0.Properties.MaxLength = 65536
  End Sub

#End Region

End Class
