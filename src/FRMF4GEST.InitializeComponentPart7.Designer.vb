Imports SytaVan.CLN__STD
Partial Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart7()
        Me.lbEsaldo.Location = New System.Drawing.Point(659, 182)
        Me.lbEsaldo.Name = "lbEsaldo"
        Me.lbEsaldo.NTSDbField = ""
        Me.lbEsaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEsaldo.Size = New System.Drawing.Size(124, 20)
        Me.lbEsaldo.TabIndex = 149
        Me.lbEsaldo.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbEsaldo.Tooltip = ""
        Me.lbEsaldo.UseMnemonic = False
        '
        'lbEprogr
        '
        Me.lbEprogr.BackColor = System.Drawing.Color.Transparent
        Me.lbEprogr.Location = New System.Drawing.Point(718, 21)
        Me.lbEprogr.Name = "lbEprogr"
        Me.lbEprogr.NTSDbField = ""
        Me.lbEprogr.Size = New System.Drawing.Size(65, 38)
        Me.lbEprogr.TabIndex = 148
        Me.lbEprogr.Text = "progr."
        Me.lbEprogr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbEprogr.Tooltip = ""
        Me.lbEprogr.UseMnemonic = False
        '
        'lbEprogr5
        '
        Me.lbEprogr5.BackColor = System.Drawing.Color.Transparent
        Me.lbEprogr5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbEprogr5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEprogr5.Location = New System.Drawing.Point(721, 159)
        Me.lbEprogr5.Name = "lbEprogr5"
        Me.lbEprogr5.NTSDbField = ""
        Me.lbEprogr5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEprogr5.Size = New System.Drawing.Size(62, 20)
        Me.lbEprogr5.TabIndex = 147
        Me.lbEprogr5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbEprogr5.Tooltip = ""
        Me.lbEprogr5.UseMnemonic = False
        '
        'lbEprogr4
        '
        Me.lbEprogr4.BackColor = System.Drawing.Color.Transparent
        Me.lbEprogr4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbEprogr4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEprogr4.Location = New System.Drawing.Point(721, 139)
        Me.lbEprogr4.Name = "lbEprogr4"
        Me.lbEprogr4.NTSDbField = ""
        Me.lbEprogr4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEprogr4.Size = New System.Drawing.Size(62, 20)
        Me.lbEprogr4.TabIndex = 146
        Me.lbEprogr4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbEprogr4.Tooltip = ""
        Me.lbEprogr4.UseMnemonic = False
        '
        'lbEprogr3
        '
        Me.lbEprogr3.BackColor = System.Drawing.Color.Transparent
        Me.lbEprogr3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbEprogr3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEprogr3.Location = New System.Drawing.Point(721, 119)
        Me.lbEprogr3.Name = "lbEprogr3"
        Me.lbEprogr3.NTSDbField = ""
        Me.lbEprogr3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEprogr3.Size = New System.Drawing.Size(62, 20)
        Me.lbEprogr3.TabIndex = 145
        Me.lbEprogr3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbEprogr3.Tooltip = ""
        Me.lbEprogr3.UseMnemonic = False
        '
        'lbEprogr2
        '
        Me.lbEprogr2.BackColor = System.Drawing.Color.Transparent
        Me.lbEprogr2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbEprogr2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEprogr2.Location = New System.Drawing.Point(721, 99)
        Me.lbEprogr2.Name = "lbEprogr2"
        Me.lbEprogr2.NTSDbField = ""
        Me.lbEprogr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEprogr2.Size = New System.Drawing.Size(62, 20)
        Me.lbEprogr2.TabIndex = 144
        Me.lbEprogr2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbEprogr2.Tooltip = ""
        Me.lbEprogr2.UseMnemonic = False
        '
        'lbEprogr1
        '
        Me.lbEprogr1.BackColor = System.Drawing.Color.Transparent
        Me.lbEprogr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbEprogr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEprogr1.Location = New System.Drawing.Point(721, 79)
        Me.lbEprogr1.Name = "lbEprogr1"
        Me.lbEprogr1.NTSDbField = ""
        Me.lbEprogr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEprogr1.Size = New System.Drawing.Size(62, 20)
        Me.lbEprogr1.TabIndex = 143
        Me.lbEprogr1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbEprogr1.Tooltip = ""
        Me.lbEprogr1.UseMnemonic = False
        '
        'lbEprogr0
        '
        Me.lbEprogr0.BackColor = System.Drawing.Color.Transparent
        Me.lbEprogr0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbEprogr0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEprogr0.Location = New System.Drawing.Point(721, 59)
        Me.lbEprogr0.Name = "lbEprogr0"
        Me.lbEprogr0.NTSDbField = ""
        Me.lbEprogr0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEprogr0.Size = New System.Drawing.Size(62, 20)
        Me.lbEprogr0.TabIndex = 142
        Me.lbEprogr0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbEprogr0.Tooltip = ""
        Me.lbEprogr0.UseMnemonic = False
        '
        'lbEtotale
        '
        Me.lbEtotale.BackColor = System.Drawing.Color.Transparent
        Me.lbEtotale.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEtotale.Location = New System.Drawing.Point(325, 183)
        Me.lbEtotale.Name = "lbEtotale"
        Me.lbEtotale.NTSDbField = ""
        Me.lbEtotale.Size = New System.Drawing.Size(68, 13)
        Me.lbEtotale.TabIndex = 141
        Me.lbEtotale.Text = "TOTALE"
        Me.lbEtotale.Tooltip = ""
        Me.lbEtotale.UseMnemonic = False
        '
        'lbEtotcred
        '
        Me.lbEtotcred.BackColor = System.Drawing.Color.Transparent
        Me.lbEtotcred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbEtotcred.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEtotcred.Location = New System.Drawing.Point(529, 182)
        Me.lbEtotcred.Name = "lbEtotcred"
        Me.lbEtotcred.NTSDbField = ""
        Me.lbEtotcred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEtotcred.Size = New System.Drawing.Size(124, 20)
        Me.lbEtotcred.TabIndex = 140
        Me.lbEtotcred.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbEtotcred.Tooltip = ""
        Me.lbEtotcred.UseMnemonic = False
        '
        'lbEtotdeb
        '
        Me.lbEtotdeb.BackColor = System.Drawing.Color.Transparent
        Me.lbEtotdeb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbEtotdeb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEtotdeb.Location = New System.Drawing.Point(399, 182)
        Me.lbEtotdeb.Name = "lbEtotdeb"
        Me.lbEtotdeb.NTSDbField = ""
        Me.lbEtotdeb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEtotdeb.Size = New System.Drawing.Size(124, 20)
        Me.lbEtotdeb.TabIndex = 139
        Me.lbEtotdeb.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbEtotdeb.Tooltip = ""
        Me.lbEtotdeb.UseMnemonic = False
        '
        'edEcred
        '
        Me.edEcred.BackColor = System.Drawing.Color.Transparent
        Me.edEcred.Location = New System.Drawing.Point(519, 18)
        Me.edEcred.Name = "edEcred"
        Me.edEcred.NTSDbField = ""
        Me.edEcred.Size = New System.Drawing.Size(143, 38)
        Me.edEcred.TabIndex = 138
        Me.edEcred.Text = "Importi a credito compensati"
        Me.edEcred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.edEcred.Tooltip = ""
        Me.edEcred.UseMnemonic = False
        '
        'edEcred5
        '
        Me.edEcred5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEcred5.Enabled = False
        Me.edEcred5.Location = New System.Drawing.Point(529, 159)
        Me.edEcred5.Name = "edEcred5"
        Me.edEcred5.NTSDbField = ""
        Me.edEcred5.NTSFormat = "0"
        Me.edEcred5.NTSForzaVisZoom = False
        Me.edEcred5.NTSOldValue = ""
        Me.edEcred5.Properties.Appearance.Options.UseTextOptions = True
        Me.edEcred5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEcred5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEcred5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEcred5.Properties.AutoHeight = False
        Me.edEcred5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEcred5.Properties.MaxLength = 65536
        Me.edEcred5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEcred5.Size = New System.Drawing.Size(124, 20)
        Me.edEcred5.TabIndex = 137
        '
        'edEcred4
        '
        Me.edEcred4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEcred4.Enabled = False
        Me.edEcred4.Location = New System.Drawing.Point(529, 139)
        Me.edEcred4.Name = "edEcred4"
        Me.edEcred4.NTSDbField = ""
        Me.edEcred4.NTSFormat = "0"
        Me.edEcred4.NTSForzaVisZoom = False
        Me.edEcred4.NTSOldValue = ""
        Me.edEcred4.Properties.Appearance.Options.UseTextOptions = True
        Me.edEcred4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEcred4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEcred4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEcred4.Properties.AutoHeight = False
        Me.edEcred4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEcred4.Properties.MaxLength = 65536
        Me.edEcred4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEcred4.Size = New System.Drawing.Size(124, 20)
        Me.edEcred4.TabIndex = 136
        '
        'edEcred3
        '
        Me.edEcred3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEcred3.Enabled = False
        Me.edEcred3.Location = New System.Drawing.Point(529, 119)
        Me.edEcred3.Name = "edEcred3"
        Me.edEcred3.NTSDbField = ""
        Me.edEcred3.NTSFormat = "0"
        Me.edEcred3.NTSForzaVisZoom = False
        Me.edEcred3.NTSOldValue = ""
        Me.edEcred3.Properties.Appearance.Options.UseTextOptions = True
        Me.edEcred3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEcred3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEcred3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEcred3.Properties.AutoHeight = False
        Me.edEcred3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEcred3.Properties.MaxLength = 65536
        Me.edEcred3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEcred3.Size = New System.Drawing.Size(124, 20)
        Me.edEcred3.TabIndex = 135
        '
        'edEcred2
        '
        Me.edEcred2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEcred2.Enabled = False
        Me.edEcred2.Location = New System.Drawing.Point(529, 99)
        Me.edEcred2.Name = "edEcred2"
        Me.edEcred2.NTSDbField = ""
        Me.edEcred2.NTSFormat = "0"
        Me.edEcred2.NTSForzaVisZoom = False
        Me.edEcred2.NTSOldValue = ""
        Me.edEcred2.Properties.Appearance.Options.UseTextOptions = True
        Me.edEcred2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEcred2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEcred2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEcred2.Properties.AutoHeight = False
        Me.edEcred2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEcred2.Properties.MaxLength = 65536
        Me.edEcred2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEcred2.Size = New System.Drawing.Size(124, 20)
        Me.edEcred2.TabIndex = 134
        '
        'edEcred1
        '
        Me.edEcred1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEcred1.Enabled = False
        Me.edEcred1.Location = New System.Drawing.Point(529, 79)
        Me.edEcred1.Name = "edEcred1"
        Me.edEcred1.NTSDbField = ""
        Me.edEcred1.NTSFormat = "0"
        Me.edEcred1.NTSForzaVisZoom = False
        Me.edEcred1.NTSOldValue = ""
        Me.edEcred1.Properties.Appearance.Options.UseTextOptions = True
        Me.edEcred1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEcred1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEcred1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEcred1.Properties.AutoHeight = False
        Me.edEcred1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEcred1.Properties.MaxLength = 65536
        Me.edEcred1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEcred1.Size = New System.Drawing.Size(124, 20)
        Me.edEcred1.TabIndex = 133
        '
        'edEcred0
        '
        Me.edEcred0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEcred0.Enabled = False
        Me.edEcred0.Location = New System.Drawing.Point(529, 59)
        Me.edEcred0.Name = "edEcred0"
        Me.edEcred0.NTSDbField = ""
        Me.edEcred0.NTSFormat = "0"
        Me.edEcred0.NTSForzaVisZoom = False
        Me.edEcred0.NTSOldValue = ""
        Me.edEcred0.Properties.Appearance.Options.UseTextOptions = True
        Me.edEcred0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEcred0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEcred0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEcred0.Properties.AutoHeight = False
        Me.edEcred0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEcred0.Properties.MaxLength = 65536
        Me.edEcred0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEcred0.Size = New System.Drawing.Size(124, 20)
        Me.edEcred0.TabIndex = 132
        '
        'lbEdeb
        '
        Me.lbEdeb.BackColor = System.Drawing.Color.Transparent
        Me.lbEdeb.Location = New System.Drawing.Point(396, 18)
        Me.lbEdeb.Name = "lbEdeb"
        Me.lbEdeb.NTSDbField = ""
        Me.lbEdeb.Size = New System.Drawing.Size(127, 38)
        Me.lbEdeb.TabIndex = 131
        Me.lbEdeb.Text = "Importi a debito versati"
        Me.lbEdeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbEdeb.Tooltip = ""
        Me.lbEdeb.UseMnemonic = False
        '
        'edEdeb5
        '
        Me.edEdeb5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEdeb5.Enabled = False
        Me.edEdeb5.Location = New System.Drawing.Point(399, 159)
        Me.edEdeb5.Name = "edEdeb5"
        Me.edEdeb5.NTSDbField = ""
        Me.edEdeb5.NTSFormat = "0"
        Me.edEdeb5.NTSForzaVisZoom = False
        Me.edEdeb5.NTSOldValue = ""
        Me.edEdeb5.Properties.Appearance.Options.UseTextOptions = True
        Me.edEdeb5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEdeb5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEdeb5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEdeb5.Properties.AutoHeight = False
        Me.edEdeb5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEdeb5.Properties.MaxLength = 65536
        Me.edEdeb5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEdeb5.Size = New System.Drawing.Size(124, 20)
        Me.edEdeb5.TabIndex = 130
        '
        'edEdeb4
        '
        Me.edEdeb4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEdeb4.Enabled = False
        Me.edEdeb4.Location = New System.Drawing.Point(399, 139)
        Me.edEdeb4.Name = "edEdeb4"
        Me.edEdeb4.NTSDbField = ""
        Me.edEdeb4.NTSFormat = "0"
        Me.edEdeb4.NTSForzaVisZoom = False
        Me.edEdeb4.NTSOldValue = ""
        Me.edEdeb4.Properties.Appearance.Options.UseTextOptions = True
        Me.edEdeb4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEdeb4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEdeb4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEdeb4.Properties.AutoHeight = False
        Me.edEdeb4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEdeb4.Properties.MaxLength = 65536
        Me.edEdeb4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEdeb4.Size = New System.Drawing.Size(124, 20)
        Me.edEdeb4.TabIndex = 129
        '
        'edEdeb3
        '
        Me.edEdeb3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEdeb3.Enabled = False
        Me.edEdeb3.Location = New System.Drawing.Point(399, 119)
        Me.edEdeb3.Name = "edEdeb3"
        Me.edEdeb3.NTSDbField = ""
        Me.edEdeb3.NTSFormat = "0"
        Me.edEdeb3.NTSForzaVisZoom = False
        Me.edEdeb3.NTSOldValue = ""
        Me.edEdeb3.Properties.Appearance.Options.UseTextOptions = True
        Me.edEdeb3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEdeb3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEdeb3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEdeb3.Properties.AutoHeight = False
        Me.edEdeb3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEdeb3.Properties.MaxLength = 65536
        Me.edEdeb3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEdeb3.Size = New System.Drawing.Size(124, 20)
        Me.edEdeb3.TabIndex = 128
        '
        'edEdeb2
        '
        Me.edEdeb2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEdeb2.Enabled = False
        Me.edEdeb2.Location = New System.Drawing.Point(399, 99)
        Me.edEdeb2.Name = "edEdeb2"
        Me.edEdeb2.NTSDbField = ""
        Me.edEdeb2.NTSFormat = "0"
        Me.edEdeb2.NTSForzaVisZoom = False
        Me.edEdeb2.NTSOldValue = ""
        Me.edEdeb2.Properties.Appearance.Options.UseTextOptions = True
        Me.edEdeb2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEdeb2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEdeb2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEdeb2.Properties.AutoHeight = False
        Me.edEdeb2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEdeb2.Properties.MaxLength = 65536
        Me.edEdeb2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEdeb2.Size = New System.Drawing.Size(124, 20)
        Me.edEdeb2.TabIndex = 127
        '
        'edEdeb1
        '
        Me.edEdeb1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEdeb1.Enabled = False
        Me.edEdeb1.Location = New System.Drawing.Point(399, 79)
        Me.edEdeb1.Name = "edEdeb1"
        Me.edEdeb1.NTSDbField = ""
        Me.edEdeb1.NTSFormat = "0"
        Me.edEdeb1.NTSForzaVisZoom = False
        Me.edEdeb1.NTSOldValue = ""
        Me.edEdeb1.Properties.Appearance.Options.UseTextOptions = True
        Me.edEdeb1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEdeb1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEdeb1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEdeb1.Properties.AutoHeight = False
        Me.edEdeb1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEdeb1.Properties.MaxLength = 65536
        Me.edEdeb1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEdeb1.Size = New System.Drawing.Size(124, 20)
        Me.edEdeb1.TabIndex = 126
        '
        'edEdeb0
        '
        Me.edEdeb0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEdeb0.Enabled = False
        Me.edEdeb0.Location = New System.Drawing.Point(399, 59)
        Me.edEdeb0.Name = "edEdeb0"
        Me.edEdeb0.NTSDbField = ""
        Me.edEdeb0.NTSFormat = "0"
        Me.edEdeb0.NTSForzaVisZoom = False
        Me.edEdeb0.NTSOldValue = ""
        Me.edEdeb0.Properties.Appearance.Options.UseTextOptions = True
        Me.edEdeb0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEdeb0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEdeb0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEdeb0.Properties.AutoHeight = False
        Me.edEdeb0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEdeb0.Properties.MaxLength = 65536
        Me.edEdeb0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEdeb0.Size = New System.Drawing.Size(124, 20)
        Me.edEdeb0.TabIndex = 125
        '
        'lbEanno
        '
        Me.lbEanno.BackColor = System.Drawing.Color.Transparent
        Me.lbEanno.Location = New System.Drawing.Point(322, 18)
        Me.lbEanno.Name = "lbEanno"
        Me.lbEanno.NTSDbField = ""
        Me.lbEanno.Size = New System.Drawing.Size(76, 38)
        Me.lbEanno.TabIndex = 124
        Me.lbEanno.Text = "Anno di riferimento"
        Me.lbEanno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbEanno.Tooltip = ""
        Me.lbEanno.UseMnemonic = False
        '
        'lbErate
        '
        Me.lbErate.BackColor = System.Drawing.Color.Transparent
        Me.lbErate.Location = New System.Drawing.Point(235, 18)
        Me.lbErate.Name = "lbErate"
        Me.lbErate.NTSDbField = ""
        Me.lbErate.Size = New System.Drawing.Size(95, 38)
        Me.lbErate.TabIndex = 123
        Me.lbErate.Text = "Rateazione / Regione / Prov."
        Me.lbErate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbErate.Tooltip = ""
        Me.lbErate.UseMnemonic = False
        '
        'lbDescrErario
        '
        Me.lbDescrErario.BackColor = System.Drawing.Color.Transparent
        Me.lbDescrErario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDescrErario.Location = New System.Drawing.Point(5, 59)
        Me.lbDescrErario.Name = "lbDescrErario"
        Me.lbDescrErario.NTSDbField = ""
        Me.lbDescrErario.Size = New System.Drawing.Size(150, 120)
        Me.lbDescrErario.TabIndex = 122
        Me.lbDescrErario.Text = "IMPOSTE DIRETTE - IVA RITENUTE ALLA FONTE ALTRI TRIBUTI ED INTERESSI"
        Me.lbDescrErario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbDescrErario.Tooltip = ""
        Me.lbDescrErario.UseMnemonic = False
        '
        'lbEtrib
        '
        Me.lbEtrib.BackColor = System.Drawing.Color.Transparent
        Me.lbEtrib.Location = New System.Drawing.Point(159, 18)
        Me.lbEtrib.Name = "lbEtrib"
        Me.lbEtrib.NTSDbField = ""
        Me.lbEtrib.Size = New System.Drawing.Size(80, 38)
        Me.lbEtrib.TabIndex = 121
        Me.lbEtrib.Text = "Codice tributo"
        Me.lbEtrib.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbEtrib.Tooltip = ""
        Me.lbEtrib.UseMnemonic = False
        '
        'edEanno5
        '
        Me.edEanno5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEanno5.Enabled = False
        Me.edEanno5.Location = New System.Drawing.Point(328, 159)
        Me.edEanno5.Name = "edEanno5"
        Me.edEanno5.NTSDbField = ""
        Me.edEanno5.NTSFormat = "0"
        Me.edEanno5.NTSForzaVisZoom = False
        Me.edEanno5.NTSOldValue = ""
        Me.edEanno5.Properties.Appearance.Options.UseTextOptions = True
        Me.edEanno5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEanno5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEanno5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEanno5.Properties.AutoHeight = False
        Me.edEanno5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEanno5.Properties.MaxLength = 65536
        Me.edEanno5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEanno5.Size = New System.Drawing.Size(65, 20)
        Me.edEanno5.TabIndex = 120
        '
        'edEanno4
        '
        Me.edEanno4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEanno4.Enabled = False
        Me.edEanno4.Location = New System.Drawing.Point(328, 139)
        Me.edEanno4.Name = "edEanno4"
        Me.edEanno4.NTSDbField = ""
        Me.edEanno4.NTSFormat = "0"
        Me.edEanno4.NTSForzaVisZoom = False
        Me.edEanno4.NTSOldValue = ""
        Me.edEanno4.Properties.Appearance.Options.UseTextOptions = True
        Me.edEanno4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEanno4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEanno4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEanno4.Properties.AutoHeight = False
        Me.edEanno4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEanno4.Properties.MaxLength = 65536
        Me.edEanno4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEanno4.Size = New System.Drawing.Size(65, 20)
        Me.edEanno4.TabIndex = 119
        '
        'edEanno3
        '
        Me.edEanno3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEanno3.Enabled = False
        Me.edEanno3.Location = New System.Drawing.Point(328, 119)
        Me.edEanno3.Name = "edEanno3"
        Me.edEanno3.NTSDbField = ""
        Me.edEanno3.NTSFormat = "0"
        Me.edEanno3.NTSForzaVisZoom = False
        Me.edEanno3.NTSOldValue = ""
        Me.edEanno3.Properties.Appearance.Options.UseTextOptions = True
        Me.edEanno3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEanno3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEanno3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEanno3.Properties.AutoHeight = False
        Me.edEanno3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEanno3.Properties.MaxLength = 65536
        Me.edEanno3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEanno3.Size = New System.Drawing.Size(65, 20)
        Me.edEanno3.TabIndex = 118
        '
        'edEanno2
        '
        Me.edEanno2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEanno2.Enabled = False
        Me.edEanno2.Location = New System.Drawing.Point(328, 99)
        Me.edEanno2.Name = "edEanno2"
        Me.edEanno2.NTSDbField = ""
        Me.edEanno2.NTSFormat = "0"
        Me.edEanno2.NTSForzaVisZoom = False
        Me.edEanno2.NTSOldValue = ""
        Me.edEanno2.Properties.Appearance.Options.UseTextOptions = True
        Me.edEanno2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEanno2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEanno2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEanno2.Properties.AutoHeight = False
        Me.edEanno2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEanno2.Properties.MaxLength = 65536
        Me.edEanno2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEanno2.Size = New System.Drawing.Size(65, 20)
        Me.edEanno2.TabIndex = 117
        '
        'edEanno1
        '
        Me.edEanno1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEanno1.Enabled = False
        Me.edEanno1.Location = New System.Drawing.Point(328, 79)
        Me.edEanno1.Name = "edEanno1"
        Me.edEanno1.NTSDbField = ""
        Me.edEanno1.NTSFormat = "0"
        Me.edEanno1.NTSForzaVisZoom = False
        Me.edEanno1.NTSOldValue = ""
        Me.edEanno1.Properties.Appearance.Options.UseTextOptions = True
        Me.edEanno1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEanno1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEanno1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEanno1.Properties.AutoHeight = False
        Me.edEanno1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEanno1.Properties.MaxLength = 65536
        Me.edEanno1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEanno1.Size = New System.Drawing.Size(65, 20)
        Me.edEanno1.TabIndex = 116
        '
        'edEanno0
        '
        Me.edEanno0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEanno0.Enabled = False
        Me.edEanno0.Location = New System.Drawing.Point(328, 59)
        Me.edEanno0.Name = "edEanno0"
        Me.edEanno0.NTSDbField = ""
        Me.edEanno0.NTSFormat = "0"
        Me.edEanno0.NTSForzaVisZoom = False
        Me.edEanno0.NTSOldValue = ""
        Me.edEanno0.Properties.Appearance.Options.UseTextOptions = True
        Me.edEanno0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edEanno0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEanno0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEanno0.Properties.AutoHeight = False
        Me.edEanno0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEanno0.Properties.MaxLength = 65536
        Me.edEanno0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEanno0.Size = New System.Drawing.Size(65, 20)
        Me.edEanno0.TabIndex = 115
        '
        'edErate5
        '
        Me.edErate5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edErate5.EditValue = ""
        Me.edErate5.Enabled = False
        Me.edErate5.Location = New System.Drawing.Point(245, 159)
        Me.edErate5.Name = "edErate5"
        Me.edErate5.NTSDbField = ""
        Me.edErate5.NTSForzaVisZoom = False
        Me.edErate5.NTSOldValue = ""
        Me.edErate5.Properties.Appearance.Options.UseTextOptions = True
        Me.edErate5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edErate5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edErate5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edErate5.Properties.AutoHeight = False
        Me.edErate5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edErate5.Properties.MaxLength = 65536
        Me.edErate5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edErate5.Size = New System.Drawing.Size(77, 20)
        Me.edErate5.TabIndex = 114
        '
        'edErate4
        '
        Me.edErate4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edErate4.EditValue = ""
        Me.edErate4.Enabled = False
        Me.edErate4.Location = New System.Drawing.Point(245, 139)
        Me.edErate4.Name = "edErate4"
        Me.edErate4.NTSDbField = ""
        Me.edErate4.NTSForzaVisZoom = False
        Me.edErate4.NTSOldValue = ""
    End Sub

End Class
