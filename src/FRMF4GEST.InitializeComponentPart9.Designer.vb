Partial Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart9()
        '
        'lbLProgr3
        '
        Me.lbLProgr3.Location = New System.Drawing.Point(797, 292)
        Me.lbLProgr3.Name = "lbLProgr3"
        Me.lbLProgr3.NTSDbField = ""
        Me.lbLProgr3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbLProgr3.Size = New System.Drawing.Size(62, 20)
        Me.lbLProgr3.TabIndex = 268
        Me.lbLProgr3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbLProgr3.Tooltip = ""
        Me.lbLProgr3.UseMnemonic = False
        '
        'lbLProgr2
        '
        Me.lbLProgr2.BackColor = System.Drawing.Color.Transparent
        Me.lbLProgr2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbLProgr2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLProgr2.Location = New System.Drawing.Point(797, 270)
        Me.lbLProgr2.Name = "lbLProgr2"
        Me.lbLProgr2.NTSDbField = ""
        Me.lbLProgr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbLProgr2.Size = New System.Drawing.Size(62, 20)
        Me.lbLProgr2.TabIndex = 267
        Me.lbLProgr2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbLProgr2.Tooltip = ""
        Me.lbLProgr2.UseMnemonic = False
        '
        'lbLProgr1
        '
        Me.lbLProgr1.BackColor = System.Drawing.Color.Transparent
        Me.lbLProgr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbLProgr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLProgr1.Location = New System.Drawing.Point(797, 250)
        Me.lbLProgr1.Name = "lbLProgr1"
        Me.lbLProgr1.NTSDbField = ""
        Me.lbLProgr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbLProgr1.Size = New System.Drawing.Size(62, 20)
        Me.lbLProgr1.TabIndex = 266
        Me.lbLProgr1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbLProgr1.Tooltip = ""
        Me.lbLProgr1.UseMnemonic = False
        '
        'lbLProgr0
        '
        Me.lbLProgr0.BackColor = System.Drawing.Color.Transparent
        Me.lbLProgr0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbLProgr0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLProgr0.Location = New System.Drawing.Point(797, 230)
        Me.lbLProgr0.Name = "lbLProgr0"
        Me.lbLProgr0.NTSDbField = ""
        Me.lbLProgr0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbLProgr0.Size = New System.Drawing.Size(62, 20)
        Me.lbLProgr0.TabIndex = 265
        Me.lbLProgr0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbLProgr0.Tooltip = ""
        Me.lbLProgr0.UseMnemonic = False
        '
        'lbLcred
        '
        Me.lbLcred.BackColor = System.Drawing.Color.Transparent
        Me.lbLcred.Location = New System.Drawing.Point(595, 189)
        Me.lbLcred.Name = "lbLcred"
        Me.lbLcred.NTSDbField = ""
        Me.lbLcred.Size = New System.Drawing.Size(143, 38)
        Me.lbLcred.TabIndex = 264
        Me.lbLcred.Text = "Importi a credito compensati"
        Me.lbLcred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLcred.Tooltip = ""
        Me.lbLcred.UseMnemonic = False
        '
        'edLcred3
        '
        Me.edLcred3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLcred3.Enabled = False
        Me.edLcred3.Location = New System.Drawing.Point(605, 290)
        Me.edLcred3.Name = "edLcred3"
        Me.edLcred3.NTSDbField = ""
        Me.edLcred3.NTSFormat = "0"
        Me.edLcred3.NTSForzaVisZoom = False
        Me.edLcred3.NTSOldValue = ""
        Me.edLcred3.Properties.Appearance.Options.UseTextOptions = True
        Me.edLcred3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLcred3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLcred3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLcred3.Properties.AutoHeight = False
        Me.edLcred3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLcred3.Properties.MaxLength = 65536
        Me.edLcred3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLcred3.Size = New System.Drawing.Size(124, 20)
        Me.edLcred3.TabIndex = 263
        '
        'edLcred2
        '
        Me.edLcred2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLcred2.Enabled = False
        Me.edLcred2.Location = New System.Drawing.Point(605, 270)
        Me.edLcred2.Name = "edLcred2"
        Me.edLcred2.NTSDbField = ""
        Me.edLcred2.NTSFormat = "0"
        Me.edLcred2.NTSForzaVisZoom = False
        Me.edLcred2.NTSOldValue = ""
        Me.edLcred2.Properties.Appearance.Options.UseTextOptions = True
        Me.edLcred2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLcred2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLcred2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLcred2.Properties.AutoHeight = False
        Me.edLcred2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLcred2.Properties.MaxLength = 65536
        Me.edLcred2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLcred2.Size = New System.Drawing.Size(124, 20)
        Me.edLcred2.TabIndex = 262
        '
        'edLcred1
        '
        Me.edLcred1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLcred1.Enabled = False
        Me.edLcred1.Location = New System.Drawing.Point(605, 250)
        Me.edLcred1.Name = "edLcred1"
        Me.edLcred1.NTSDbField = ""
        Me.edLcred1.NTSFormat = "0"
        Me.edLcred1.NTSForzaVisZoom = False
        Me.edLcred1.NTSOldValue = ""
        Me.edLcred1.Properties.Appearance.Options.UseTextOptions = True
        Me.edLcred1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLcred1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLcred1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLcred1.Properties.AutoHeight = False
        Me.edLcred1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLcred1.Properties.MaxLength = 65536
        Me.edLcred1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLcred1.Size = New System.Drawing.Size(124, 20)
        Me.edLcred1.TabIndex = 261
        '
        'edLcred0
        '
        Me.edLcred0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLcred0.Enabled = False
        Me.edLcred0.Location = New System.Drawing.Point(605, 230)
        Me.edLcred0.Name = "edLcred0"
        Me.edLcred0.NTSDbField = ""
        Me.edLcred0.NTSFormat = "0"
        Me.edLcred0.NTSForzaVisZoom = False
        Me.edLcred0.NTSOldValue = ""
        Me.edLcred0.Properties.Appearance.Options.UseTextOptions = True
        Me.edLcred0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLcred0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLcred0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLcred0.Properties.AutoHeight = False
        Me.edLcred0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLcred0.Properties.MaxLength = 65536
        Me.edLcred0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLcred0.Size = New System.Drawing.Size(124, 20)
        Me.edLcred0.TabIndex = 260
        '
        'lbLdeb
        '
        Me.lbLdeb.BackColor = System.Drawing.Color.Transparent
        Me.lbLdeb.Location = New System.Drawing.Point(472, 189)
        Me.lbLdeb.Name = "lbLdeb"
        Me.lbLdeb.NTSDbField = ""
        Me.lbLdeb.Size = New System.Drawing.Size(127, 38)
        Me.lbLdeb.TabIndex = 259
        Me.lbLdeb.Text = "Importi a debito versati"
        Me.lbLdeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLdeb.Tooltip = ""
        Me.lbLdeb.UseMnemonic = False
        '
        'edLdeb3
        '
        Me.edLdeb3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLdeb3.Enabled = False
        Me.edLdeb3.Location = New System.Drawing.Point(475, 290)
        Me.edLdeb3.Name = "edLdeb3"
        Me.edLdeb3.NTSDbField = ""
        Me.edLdeb3.NTSFormat = "0"
        Me.edLdeb3.NTSForzaVisZoom = False
        Me.edLdeb3.NTSOldValue = ""
        Me.edLdeb3.Properties.Appearance.Options.UseTextOptions = True
        Me.edLdeb3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLdeb3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLdeb3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLdeb3.Properties.AutoHeight = False
        Me.edLdeb3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLdeb3.Properties.MaxLength = 65536
        Me.edLdeb3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLdeb3.Size = New System.Drawing.Size(124, 20)
        Me.edLdeb3.TabIndex = 258
        '
        'edLdeb2
        '
        Me.edLdeb2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLdeb2.Enabled = False
        Me.edLdeb2.Location = New System.Drawing.Point(475, 270)
        Me.edLdeb2.Name = "edLdeb2"
        Me.edLdeb2.NTSDbField = ""
        Me.edLdeb2.NTSFormat = "0"
        Me.edLdeb2.NTSForzaVisZoom = False
        Me.edLdeb2.NTSOldValue = ""
        Me.edLdeb2.Properties.Appearance.Options.UseTextOptions = True
        Me.edLdeb2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLdeb2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLdeb2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLdeb2.Properties.AutoHeight = False
        Me.edLdeb2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLdeb2.Properties.MaxLength = 65536
        Me.edLdeb2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLdeb2.Size = New System.Drawing.Size(124, 20)
        Me.edLdeb2.TabIndex = 257
        '
        'edLdeb1
        '
        Me.edLdeb1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLdeb1.Enabled = False
        Me.edLdeb1.Location = New System.Drawing.Point(475, 250)
        Me.edLdeb1.Name = "edLdeb1"
        Me.edLdeb1.NTSDbField = ""
        Me.edLdeb1.NTSFormat = "0"
        Me.edLdeb1.NTSForzaVisZoom = False
        Me.edLdeb1.NTSOldValue = ""
        Me.edLdeb1.Properties.Appearance.Options.UseTextOptions = True
        Me.edLdeb1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLdeb1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLdeb1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLdeb1.Properties.AutoHeight = False
        Me.edLdeb1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLdeb1.Properties.MaxLength = 65536
        Me.edLdeb1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLdeb1.Size = New System.Drawing.Size(124, 20)
        Me.edLdeb1.TabIndex = 256
        '
        'edLdeb0
        '
        Me.edLdeb0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLdeb0.Enabled = False
        Me.edLdeb0.Location = New System.Drawing.Point(475, 230)
        Me.edLdeb0.Name = "edLdeb0"
        Me.edLdeb0.NTSDbField = ""
        Me.edLdeb0.NTSFormat = "0"
        Me.edLdeb0.NTSForzaVisZoom = False
        Me.edLdeb0.NTSOldValue = ""
        Me.edLdeb0.Properties.Appearance.Options.UseTextOptions = True
        Me.edLdeb0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLdeb0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLdeb0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLdeb0.Properties.AutoHeight = False
        Me.edLdeb0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLdeb0.Properties.MaxLength = 65536
        Me.edLdeb0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLdeb0.Size = New System.Drawing.Size(124, 20)
        Me.edLdeb0.TabIndex = 255
        '
        'lbLanno
        '
        Me.lbLanno.BackColor = System.Drawing.Color.Transparent
        Me.lbLanno.Location = New System.Drawing.Point(398, 189)
        Me.lbLanno.Name = "lbLanno"
        Me.lbLanno.NTSDbField = ""
        Me.lbLanno.Size = New System.Drawing.Size(76, 38)
        Me.lbLanno.TabIndex = 254
        Me.lbLanno.Text = "Anno di riferimento"
        Me.lbLanno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLanno.Tooltip = ""
        Me.lbLanno.UseMnemonic = False
        '
        'edLanno3
        '
        Me.edLanno3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLanno3.Enabled = False
        Me.edLanno3.Location = New System.Drawing.Point(404, 290)
        Me.edLanno3.Name = "edLanno3"
        Me.edLanno3.NTSDbField = ""
        Me.edLanno3.NTSFormat = "0"
        Me.edLanno3.NTSForzaVisZoom = False
        Me.edLanno3.NTSOldValue = ""
        Me.edLanno3.Properties.Appearance.Options.UseTextOptions = True
        Me.edLanno3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLanno3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLanno3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLanno3.Properties.AutoHeight = False
        Me.edLanno3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLanno3.Properties.MaxLength = 65536
        Me.edLanno3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLanno3.Size = New System.Drawing.Size(65, 20)
        Me.edLanno3.TabIndex = 253
        '
        'edLanno2
        '
        Me.edLanno2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLanno2.Enabled = False
        Me.edLanno2.Location = New System.Drawing.Point(404, 270)
        Me.edLanno2.Name = "edLanno2"
        Me.edLanno2.NTSDbField = ""
        Me.edLanno2.NTSFormat = "0"
        Me.edLanno2.NTSForzaVisZoom = False
        Me.edLanno2.NTSOldValue = ""
        Me.edLanno2.Properties.Appearance.Options.UseTextOptions = True
        Me.edLanno2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLanno2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLanno2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLanno2.Properties.AutoHeight = False
        Me.edLanno2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLanno2.Properties.MaxLength = 65536
        Me.edLanno2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLanno2.Size = New System.Drawing.Size(65, 20)
        Me.edLanno2.TabIndex = 252
        '
        'edLanno1
        '
        Me.edLanno1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLanno1.Enabled = False
        Me.edLanno1.Location = New System.Drawing.Point(404, 250)
        Me.edLanno1.Name = "edLanno1"
        Me.edLanno1.NTSDbField = ""
        Me.edLanno1.NTSFormat = "0"
        Me.edLanno1.NTSForzaVisZoom = False
        Me.edLanno1.NTSOldValue = ""
        Me.edLanno1.Properties.Appearance.Options.UseTextOptions = True
        Me.edLanno1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLanno1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLanno1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLanno1.Properties.AutoHeight = False
        Me.edLanno1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLanno1.Properties.MaxLength = 65536
        Me.edLanno1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLanno1.Size = New System.Drawing.Size(65, 20)
        Me.edLanno1.TabIndex = 251
        '
        'edLanno0
        '
        Me.edLanno0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLanno0.Enabled = False
        Me.edLanno0.Location = New System.Drawing.Point(404, 230)
        Me.edLanno0.Name = "edLanno0"
        Me.edLanno0.NTSDbField = ""
        Me.edLanno0.NTSFormat = "0"
        Me.edLanno0.NTSForzaVisZoom = False
        Me.edLanno0.NTSOldValue = ""
        Me.edLanno0.Properties.Appearance.Options.UseTextOptions = True
        Me.edLanno0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLanno0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLanno0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLanno0.Properties.AutoHeight = False
        Me.edLanno0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLanno0.Properties.MaxLength = 65536
        Me.edLanno0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLanno0.Size = New System.Drawing.Size(65, 20)
        Me.edLanno0.TabIndex = 250
        '
        'edLrate3
        '
        Me.edLrate3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLrate3.EditValue = ""
        Me.edLrate3.Enabled = False
        Me.edLrate3.Location = New System.Drawing.Point(322, 290)
        Me.edLrate3.Name = "edLrate3"
        Me.edLrate3.NTSDbField = ""
        Me.edLrate3.NTSForzaVisZoom = False
        Me.edLrate3.NTSOldValue = ""
        Me.edLrate3.Properties.Appearance.Options.UseTextOptions = True
        Me.edLrate3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edLrate3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLrate3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLrate3.Properties.AutoHeight = False
        Me.edLrate3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLrate3.Properties.MaxLength = 65536
        Me.edLrate3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLrate3.Size = New System.Drawing.Size(77, 20)
        Me.edLrate3.TabIndex = 249
        '
        'lbLrate
        '
        Me.lbLrate.BackColor = System.Drawing.Color.Transparent
        Me.lbLrate.Location = New System.Drawing.Point(312, 189)
        Me.lbLrate.Name = "lbLrate"
        Me.lbLrate.NTSDbField = ""
        Me.lbLrate.Size = New System.Drawing.Size(95, 38)
        Me.lbLrate.TabIndex = 248
        Me.lbLrate.Text = "Rateazione"
        Me.lbLrate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLrate.Tooltip = ""
        Me.lbLrate.UseMnemonic = False
        '
        'edLrate2
        '
        Me.edLrate2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLrate2.EditValue = ""
        Me.edLrate2.Enabled = False
        Me.edLrate2.Location = New System.Drawing.Point(322, 270)
        Me.edLrate2.Name = "edLrate2"
        Me.edLrate2.NTSDbField = ""
        Me.edLrate2.NTSForzaVisZoom = False
        Me.edLrate2.NTSOldValue = ""
        Me.edLrate2.Properties.Appearance.Options.UseTextOptions = True
        Me.edLrate2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edLrate2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLrate2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLrate2.Properties.AutoHeight = False
        Me.edLrate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLrate2.Properties.MaxLength = 65536
        Me.edLrate2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLrate2.Size = New System.Drawing.Size(77, 20)
        Me.edLrate2.TabIndex = 247
        '
        'edLrate1
        '
        Me.edLrate1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLrate1.EditValue = ""
        Me.edLrate1.Enabled = False
        Me.edLrate1.Location = New System.Drawing.Point(322, 250)
        Me.edLrate1.Name = "edLrate1"
        Me.edLrate1.NTSDbField = ""
        Me.edLrate1.NTSForzaVisZoom = False
        Me.edLrate1.NTSOldValue = ""
        Me.edLrate1.Properties.Appearance.Options.UseTextOptions = True
        Me.edLrate1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edLrate1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLrate1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLrate1.Properties.AutoHeight = False
        Me.edLrate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLrate1.Properties.MaxLength = 65536
        Me.edLrate1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLrate1.Size = New System.Drawing.Size(77, 20)
        Me.edLrate1.TabIndex = 246
        '
        'edLrate0
        '
        Me.edLrate0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLrate0.EditValue = ""
        Me.edLrate0.Enabled = False
        Me.edLrate0.Location = New System.Drawing.Point(322, 230)
        Me.edLrate0.Name = "edLrate0"
        Me.edLrate0.NTSDbField = ""
        Me.edLrate0.NTSForzaVisZoom = False
        Me.edLrate0.NTSOldValue = ""
        Me.edLrate0.Properties.Appearance.Options.UseTextOptions = True
        Me.edLrate0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edLrate0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLrate0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLrate0.Properties.AutoHeight = False
        Me.edLrate0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLrate0.Properties.MaxLength = 65536
        Me.edLrate0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLrate0.Size = New System.Drawing.Size(77, 20)
        Me.edLrate0.TabIndex = 245
        '
        'lbLtrib
        '
        Me.lbLtrib.BackColor = System.Drawing.Color.Transparent
        Me.lbLtrib.Location = New System.Drawing.Point(235, 189)
        Me.lbLtrib.Name = "lbLtrib"
        Me.lbLtrib.NTSDbField = ""
        Me.lbLtrib.Size = New System.Drawing.Size(80, 38)
        Me.lbLtrib.TabIndex = 244
        Me.lbLtrib.Text = "Codice tributo"
        Me.lbLtrib.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLtrib.Tooltip = ""
        Me.lbLtrib.UseMnemonic = False
        '
        'edLtrib3
        '
        Me.edLtrib3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLtrib3.Location = New System.Drawing.Point(238, 290)
        Me.edLtrib3.Name = "edLtrib3"
        Me.edLtrib3.NTSDbField = ""
        Me.edLtrib3.NTSForzaVisZoom = False
        Me.edLtrib3.NTSOldValue = ""
        Me.edLtrib3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLtrib3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLtrib3.Properties.AutoHeight = False
        Me.edLtrib3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLtrib3.Properties.MaxLength = 65536
        Me.edLtrib3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLtrib3.Size = New System.Drawing.Size(77, 20)
        Me.edLtrib3.TabIndex = 243
        '
        'edLtrib2
        '
        Me.edLtrib2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLtrib2.Location = New System.Drawing.Point(238, 270)
        Me.edLtrib2.Name = "edLtrib2"
        Me.edLtrib2.NTSDbField = ""
        Me.edLtrib2.NTSForzaVisZoom = False
        Me.edLtrib2.NTSOldValue = ""
        Me.edLtrib2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLtrib2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLtrib2.Properties.AutoHeight = False
        Me.edLtrib2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLtrib2.Properties.MaxLength = 65536
        Me.edLtrib2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLtrib2.Size = New System.Drawing.Size(77, 20)
        Me.edLtrib2.TabIndex = 242
        '
        'edLtrib1
        '
        Me.edLtrib1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLtrib1.Location = New System.Drawing.Point(238, 250)
        Me.edLtrib1.Name = "edLtrib1"
        Me.edLtrib1.NTSDbField = ""
        Me.edLtrib1.NTSForzaVisZoom = False
        Me.edLtrib1.NTSOldValue = ""
        Me.edLtrib1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLtrib1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLtrib1.Properties.AutoHeight = False
        Me.edLtrib1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLtrib1.Properties.MaxLength = 65536
        Me.edLtrib1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLtrib1.Size = New System.Drawing.Size(77, 20)
        Me.edLtrib1.TabIndex = 241
        '
        'edLtrib0
        '
        Me.edLtrib0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLtrib0.Location = New System.Drawing.Point(238, 230)
        Me.edLtrib0.Name = "edLtrib0"
        Me.edLtrib0.NTSDbField = ""
        Me.edLtrib0.NTSForzaVisZoom = False
        Me.edLtrib0.NTSOldValue = ""
        Me.edLtrib0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLtrib0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLtrib0.Properties.AutoHeight = False
        Me.edLtrib0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLtrib0.Properties.MaxLength = 65536
        Me.edLtrib0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLtrib0.Size = New System.Drawing.Size(77, 20)
        Me.edLtrib0.TabIndex = 240
        '
        'edLimm3
        '
        Me.edLimm3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLimm3.Enabled = False
        Me.edLimm3.Location = New System.Drawing.Point(174, 289)
        Me.edLimm3.Name = "edLimm3"
        Me.edLimm3.NTSDbField = ""
        Me.edLimm3.NTSForzaVisZoom = False
        Me.edLimm3.NTSOldValue = ""
        Me.edLimm3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLimm3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLimm3.Properties.AutoHeight = False
        Me.edLimm3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLimm3.Properties.MaxLength = 65536
        Me.edLimm3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLimm3.Size = New System.Drawing.Size(55, 20)
        Me.edLimm3.TabIndex = 239
        '
        'edLimm2
        '
        Me.edLimm2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLimm2.Enabled = False
        Me.edLimm2.Location = New System.Drawing.Point(174, 269)
        Me.edLimm2.Name = "edLimm2"
        Me.edLimm2.NTSDbField = ""
        Me.edLimm2.NTSForzaVisZoom = False
        Me.edLimm2.NTSOldValue = ""
        Me.edLimm2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLimm2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLimm2.Properties.AutoHeight = False
        Me.edLimm2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLimm2.Properties.MaxLength = 65536
        Me.edLimm2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLimm2.Size = New System.Drawing.Size(55, 20)
        Me.edLimm2.TabIndex = 238
        '
        'edLimm1
        '
        Me.edLimm1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLimm1.Enabled = False
        Me.edLimm1.Location = New System.Drawing.Point(174, 249)
        Me.edLimm1.Name = "edLimm1"
        Me.edLimm1.NTSDbField = ""
        Me.edLimm1.NTSForzaVisZoom = False
        Me.edLimm1.NTSOldValue = ""
        Me.edLimm1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLimm1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLimm1.Properties.AutoHeight = False
        Me.edLimm1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLimm1.Properties.MaxLength = 65536
        Me.edLimm1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLimm1.Size = New System.Drawing.Size(55, 20)
        Me.edLimm1.TabIndex = 237
        '
        'lbLimm
        '
        Me.lbLimm.BackColor = System.Drawing.Color.Transparent
        Me.lbLimm.Location = New System.Drawing.Point(175, 189)
        Me.lbLimm.Name = "lbLimm"
        Me.lbLimm.NTSDbField = ""
        Me.lbLimm.Size = New System.Drawing.Size(54, 38)
        Me.lbLimm.TabIndex = 236
        Me.lbLimm.Text = "Num. immob."
        Me.lbLimm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLimm.Tooltip = ""
        Me.lbLimm.UseMnemonic = False
        '
        'edLimm0
        '
        Me.edLimm0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLimm0.Enabled = False
        Me.edLimm0.Location = New System.Drawing.Point(174, 230)
        Me.edLimm0.Name = "edLimm0"
        Me.edLimm0.NTSDbField = ""
        Me.edLimm0.NTSForzaVisZoom = False
        Me.edLimm0.NTSOldValue = ""
        Me.edLimm0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLimm0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLimm0.Properties.AutoHeight = False
        Me.edLimm0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLimm0.Properties.MaxLength = 65536
        Me.edLimm0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLimm0.Size = New System.Drawing.Size(55, 20)
        Me.edLimm0.TabIndex = 235
        '
        'lbLsald
        '
        Me.lbLsald.BackColor = System.Drawing.Color.Transparent
        Me.lbLsald.Location = New System.Drawing.Point(145, 189)
        Me.lbLsald.Name = "lbLsald"
        Me.lbLsald.NTSDbField = ""
        Me.lbLsald.Size = New System.Drawing.Size(32, 38)
        Me.lbLsald.TabIndex = 234
    End Sub

End Class
