Partial Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart2()

        Me.pnTop.Controls.Add(Me.lbDesconto)
        Me.pnTop.Controls.Add(Me.edConto)
        Me.pnTop.Controls.Add(Me.lbConto)
        Me.pnTop.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnTop.Location = New System.Drawing.Point(0, 30)
        Me.pnTop.Name = "pnTop"
        Me.pnTop.Size = New System.Drawing.Size(839, 142)
        Me.pnTop.TabIndex = 114
        Me.fmTopLeft.AllowDrop = True
        Me.fmTopLeft.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmTopLeft.Appearance.Options.UseBackColor = True
        Me.fmTopLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fmTopLeft.Controls.Add(Me.lbDestotale)
        Me.fmTopLeft.Controls.Add(Me.lbTotale)
        Me.fmTopLeft.Controls.Add(Me.edDatpag)
        Me.fmTopLeft.Controls.Add(Me.lbDatpag)
        Me.fmTopLeft.Controls.Add(Me.edDatscad)
        Me.fmTopLeft.Controls.Add(Me.lbProgr)
        Me.fmTopLeft.Controls.Add(Me.lbMese)
        Me.fmTopLeft.Controls.Add(Me.lbDatscad)
        Me.fmTopLeft.Controls.Add(Me.lbAnno)
        Me.fmTopLeft.Controls.Add(Me.lbChiave)
        Me.fmTopLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmTopLeft.Location = New System.Drawing.Point(3, 3)
        Me.fmTopLeft.Name = "fmTopLeft"
        Me.fmTopLeft.ShowCaption = False
        Me.fmTopLeft.Size = New System.Drawing.Size(313, 98)
        Me.fmTopLeft.TabIndex = 102
        Me.lbDestotale.BackColor = System.Drawing.Color.Transparent
        Me.lbDestotale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbDestotale.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDestotale.Location = New System.Drawing.Point(137, 76)
        Me.lbDestotale.Name = "lbDestotale"
        Me.lbDestotale.NTSDbField = ""
        Me.lbDestotale.Size = New System.Drawing.Size(95, 20)
        Me.lbDestotale.TabIndex = 102
        Me.lbDestotale.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbDestotale.Tooltip = ""
        Me.lbDestotale.UseMnemonic = False
        Me.lbTotale.AutoSize = True
        Me.lbTotale.BackColor = System.Drawing.Color.Transparent
        Me.lbTotale.Location = New System.Drawing.Point(12, 77)
        Me.lbTotale.Name = "lbTotale"
        Me.lbTotale.NTSDbField = ""
        Me.lbTotale.Size = New System.Drawing.Size(76, 13)
        Me.lbTotale.TabIndex = 101
        Me.lbTotale.Text = "Importo totale"
        Me.lbTotale.Tooltip = ""
        Me.lbTotale.UseMnemonic = False
        Me.edDatpag.Cursor = System.Windows.Forms.Cursors.Default
        Me.edDatpag.Location = New System.Drawing.Point(137, 53)
        Me.edDatpag.Name = "edDatpag"
        Me.edDatpag.NTSDbField = ""
        Me.edDatpag.NTSForzaVisZoom = False
        Me.edDatpag.NTSOldValue = ""
        Me.edDatpag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edDatpag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edDatpag.Properties.AutoHeight = False
        Me.edDatpag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edDatpag.Properties.MaxLength = 65536
        Me.edDatpag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edDatpag.Size = New System.Drawing.Size(95, 20)
        Me.edDatpag.TabIndex = 100
        Me.lbDatpag.AutoSize = True
        Me.lbDatpag.BackColor = System.Drawing.Color.Transparent
        Me.lbDatpag.Location = New System.Drawing.Point(12, 56)
        Me.lbDatpag.Name = "lbDatpag"
        Me.lbDatpag.NTSDbField = ""
        Me.lbDatpag.Size = New System.Drawing.Size(87, 13)
        Me.lbDatpag.TabIndex = 99
        Me.lbDatpag.Text = "Data pagamento"
        Me.lbDatpag.Tooltip = ""
        Me.lbDatpag.UseMnemonic = False
        Me.edDatscad.Cursor = System.Windows.Forms.Cursors.Default
        Me.edDatscad.Location = New System.Drawing.Point(137, 31)
        Me.edDatscad.Name = "edDatscad"
        Me.edDatscad.NTSDbField = ""
        Me.edDatscad.NTSForzaVisZoom = False
        Me.edDatscad.NTSOldValue = ""
        Me.edDatscad.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edDatscad.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edDatscad.Properties.AutoHeight = False
        Me.edDatscad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edDatscad.Properties.MaxLength = 65536
        Me.edDatscad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edDatscad.Size = New System.Drawing.Size(95, 20)
        Me.edDatscad.TabIndex = 98
        Me.lbProgr.BackColor = System.Drawing.Color.Transparent
        Me.lbProgr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbProgr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProgr.Location = New System.Drawing.Point(234, 8)
        Me.lbProgr.Name = "lbProgr"
        Me.lbProgr.NTSDbField = ""
        Me.lbProgr.Size = New System.Drawing.Size(73, 20)
        Me.lbProgr.TabIndex = 97
        Me.lbProgr.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbProgr.Tooltip = ""
        Me.lbProgr.UseMnemonic = False
        Me.lbMese.BackColor = System.Drawing.Color.Transparent
        Me.lbMese.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbMese.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMese.Location = New System.Drawing.Point(195, 8)
        Me.lbMese.Name = "lbMese"
        Me.lbMese.NTSDbField = ""
        Me.lbMese.Size = New System.Drawing.Size(33, 20)
        Me.lbMese.TabIndex = 96
        Me.lbMese.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbMese.Tooltip = ""
        Me.lbMese.UseMnemonic = False
        Me.lbDatscad.AutoSize = True
        Me.lbDatscad.BackColor = System.Drawing.Color.Transparent
        Me.lbDatscad.Location = New System.Drawing.Point(12, 34)
        Me.lbDatscad.Name = "lbDatscad"
        Me.lbDatscad.NTSDbField = ""
        Me.lbDatscad.Size = New System.Drawing.Size(114, 13)
        Me.lbDatscad.TabIndex = 95
        Me.lbDatscad.Text = "Data teorica scadenza"
        Me.lbDatscad.Tooltip = ""
        Me.lbDatscad.UseMnemonic = False
        Me.lbAnno.BackColor = System.Drawing.Color.Transparent
        Me.lbAnno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbAnno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAnno.Location = New System.Drawing.Point(137, 8)
        Me.lbAnno.Name = "lbAnno"
        Me.lbAnno.NTSDbField = ""
        Me.lbAnno.Size = New System.Drawing.Size(52, 20)
        Me.lbAnno.TabIndex = 93
        Me.lbAnno.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbAnno.Tooltip = ""
        Me.lbAnno.UseMnemonic = False
        Me.lbChiave.AutoSize = True
        Me.lbChiave.BackColor = System.Drawing.Color.Transparent
        Me.lbChiave.Location = New System.Drawing.Point(9, 11)
        Me.lbChiave.Name = "lbChiave"
        Me.lbChiave.NTSDbField = ""
        Me.lbChiave.Size = New System.Drawing.Size(121, 13)
        Me.lbChiave.TabIndex = 92
        Me.lbChiave.Text = "Anno/mese/progressivo"
        Me.lbChiave.Tooltip = ""
        Me.lbChiave.UseMnemonic = False
        Me.fmDefinitiva.AllowDrop = True
        Me.fmDefinitiva.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmDefinitiva.Appearance.Options.UseBackColor = True
        Me.fmDefinitiva.Controls.Add(Me.ckDefinitiva)
        Me.fmDefinitiva.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmDefinitiva.Location = New System.Drawing.Point(647, 103)
        Me.fmDefinitiva.Name = "fmDefinitiva"
        Me.fmDefinitiva.ShowCaption = False
        Me.fmDefinitiva.Size = New System.Drawing.Size(180, 32)
        Me.fmDefinitiva.TabIndex = 112
        Me.ckDefinitiva.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckDefinitiva.Location = New System.Drawing.Point(26, 5)
        Me.ckDefinitiva.Name = "ckDefinitiva"
        Me.ckDefinitiva.NTSCheckValue = "S"
        Me.ckDefinitiva.NTSUnCheckValue = "N"
        Me.ckDefinitiva.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckDefinitiva.Properties.Appearance.Options.UseBackColor = True
        Me.ckDefinitiva.Properties.AutoHeight = False
        Me.ckDefinitiva.Properties.Caption = "Definitiva"
        Me.ckDefinitiva.Size = New System.Drawing.Size(113, 19)
        Me.ckDefinitiva.TabIndex = 111
        Me.fmTopRight.AllowDrop = True
        Me.fmTopRight.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmTopRight.Appearance.Options.UseBackColor = True
        Me.fmTopRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fmTopRight.Controls.Add(Me.lbTf_codbanc)
        Me.fmTopRight.Controls.Add(Me.edTf_codbanc)
        Me.fmTopRight.Controls.Add(Me.edFirma)
        Me.fmTopRight.Controls.Add(Me.lbFirma)
        Me.fmTopRight.Controls.Add(Me.edCcbon)
        Me.fmTopRight.Controls.Add(Me.edCabbon)
        Me.fmTopRight.Controls.Add(Me.lbAbibon)
        Me.fmTopRight.Controls.Add(Me.edAbibon)
        Me.fmTopRight.Controls.Add(Me.edBanc2)
        Me.fmTopRight.Controls.Add(Me.lbCab)
        Me.fmTopRight.Controls.Add(Me.edCab)
        Me.fmTopRight.Controls.Add(Me.edBanc1)
        Me.fmTopRight.Controls.Add(Me.lbAbi)
        Me.fmTopRight.Controls.Add(Me.edAbi)
        Me.fmTopRight.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmTopRight.Location = New System.Drawing.Point(319, 3)
        Me.fmTopRight.Name = "fmTopRight"
        Me.fmTopRight.ShowCaption = False
        Me.fmTopRight.Size = New System.Drawing.Size(517, 98)
        Me.fmTopRight.TabIndex = 103
        Me.lbTf_codbanc.AutoSize = True
        Me.lbTf_codbanc.BackColor = System.Drawing.Color.Transparent
        Me.lbTf_codbanc.Location = New System.Drawing.Point(14, 56)
        Me.lbTf_codbanc.Name = "lbTf_codbanc"
        Me.lbTf_codbanc.NTSDbField = ""
        Me.lbTf_codbanc.Size = New System.Drawing.Size(107, 13)
        Me.lbTf_codbanc.TabIndex = 117
        Me.lbTf_codbanc.Text = "Cod. banca addebito"
        Me.lbTf_codbanc.Tooltip = ""
        Me.lbTf_codbanc.UseMnemonic = False
        Me.edTf_codbanc.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTf_codbanc.Location = New System.Drawing.Point(123, 53)
        Me.edTf_codbanc.Name = "edTf_codbanc"
        Me.edTf_codbanc.NTSDbField = ""
        Me.edTf_codbanc.NTSFormat = "0"
        Me.edTf_codbanc.NTSForzaVisZoom = False
        Me.edTf_codbanc.NTSOldValue = ""
        Me.edTf_codbanc.Properties.Appearance.Options.UseTextOptions = True
        Me.edTf_codbanc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTf_codbanc.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTf_codbanc.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTf_codbanc.Properties.AutoHeight = False
        Me.edTf_codbanc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTf_codbanc.Properties.MaxLength = 65536
        Me.edTf_codbanc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTf_codbanc.Size = New System.Drawing.Size(65, 20)
        Me.edTf_codbanc.TabIndex = 116
        Me.edFirma.Cursor = System.Windows.Forms.Cursors.Default
        Me.edFirma.Location = New System.Drawing.Point(123, 74)
        Me.edFirma.Name = "edFirma"
        Me.edFirma.NTSDbField = ""
        Me.edFirma.NTSForzaVisZoom = False
        Me.edFirma.NTSOldValue = ""
        Me.edFirma.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edFirma.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edFirma.Properties.AutoHeight = False
        Me.edFirma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edFirma.Properties.MaxLength = 65536
        Me.edFirma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edFirma.Size = New System.Drawing.Size(385, 20)
        Me.edFirma.TabIndex = 115
        Me.lbFirma.AutoSize = True
        Me.lbFirma.BackColor = System.Drawing.Color.Transparent
        Me.lbFirma.Location = New System.Drawing.Point(14, 77)
        Me.lbFirma.Name = "lbFirma"
        Me.lbFirma.NTSDbField = ""
        Me.lbFirma.Size = New System.Drawing.Size(33, 13)
        Me.lbFirma.TabIndex = 114
        Me.lbFirma.Text = "Firma"
        Me.lbFirma.Tooltip = ""
        Me.lbFirma.UseMnemonic = False
        Me.edCcbon.Cursor = System.Windows.Forms.Cursors.Default
        Me.edCcbon.Location = New System.Drawing.Point(405, 53)
        Me.edCcbon.Name = "edCcbon"
        Me.edCcbon.NTSDbField = ""
        Me.edCcbon.NTSForzaVisZoom = False
        Me.edCcbon.NTSOldValue = ""
        Me.edCcbon.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edCcbon.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edCcbon.Properties.AutoHeight = False
        Me.edCcbon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edCcbon.Properties.MaxLength = 65536
        Me.edCcbon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edCcbon.Size = New System.Drawing.Size(103, 20)
        Me.edCcbon.TabIndex = 113
        Me.edCabbon.Cursor = System.Windows.Forms.Cursors.Default
        Me.edCabbon.Location = New System.Drawing.Point(334, 53)
        Me.edCabbon.Name = "edCabbon"
        Me.edCabbon.NTSDbField = ""
        Me.edCabbon.NTSFormat = "0"
        Me.edCabbon.NTSForzaVisZoom = False
        Me.edCabbon.NTSOldValue = ""
        Me.edCabbon.Properties.Appearance.Options.UseTextOptions = True
        Me.edCabbon.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edCabbon.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edCabbon.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edCabbon.Properties.AutoHeight = False
        Me.edCabbon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edCabbon.Properties.MaxLength = 65536
        Me.edCabbon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edCabbon.Size = New System.Drawing.Size(65, 20)
        Me.edCabbon.TabIndex = 112
        Me.lbAbibon.AutoSize = True
        Me.lbAbibon.BackColor = System.Drawing.Color.Transparent
        Me.lbAbibon.Location = New System.Drawing.Point(191, 58)
        Me.lbAbibon.Name = "lbAbibon"
        Me.lbAbibon.NTSDbField = ""
        Me.lbAbibon.Size = New System.Drawing.Size(66, 13)
        Me.lbAbibon.TabIndex = 111
        Me.lbAbibon.Text = "Abi-Cab C/C"
        Me.lbAbibon.Tooltip = ""
        Me.lbAbibon.UseMnemonic = False
        Me.edAbibon.Cursor = System.Windows.Forms.Cursors.Default
        Me.edAbibon.Location = New System.Drawing.Point(263, 53)
        Me.edAbibon.Name = "edAbibon"
        Me.edAbibon.NTSDbField = ""
        Me.edAbibon.NTSFormat = "0"
        Me.edAbibon.NTSForzaVisZoom = False
        Me.edAbibon.NTSOldValue = ""
        Me.edAbibon.Properties.Appearance.Options.UseTextOptions = True
        Me.edAbibon.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edAbibon.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edAbibon.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edAbibon.Properties.AutoHeight = False
        Me.edAbibon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edAbibon.Properties.MaxLength = 65536
        Me.edAbibon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edAbibon.Size = New System.Drawing.Size(65, 20)
        Me.edAbibon.TabIndex = 110
        Me.edBanc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edBanc2.Location = New System.Drawing.Point(194, 31)
        Me.edBanc2.Name = "edBanc2"
        Me.edBanc2.NTSDbField = ""
        Me.edBanc2.NTSForzaVisZoom = False
        Me.edBanc2.NTSOldValue = ""
        Me.edBanc2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edBanc2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edBanc2.Properties.AutoHeight = False
        Me.edBanc2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edBanc2.Properties.MaxLength = 65536
        Me.edBanc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edBanc2.Size = New System.Drawing.Size(314, 20)
        Me.edBanc2.TabIndex = 109
        Me.lbCab.AutoSize = True
        Me.lbCab.BackColor = System.Drawing.Color.Transparent
        Me.lbCab.Location = New System.Drawing.Point(14, 34)
        Me.lbCab.Name = "lbCab"
        Me.lbCab.NTSDbField = ""
        Me.lbCab.Size = New System.Drawing.Size(96, 13)
        Me.lbCab.TabIndex = 108
        Me.lbCab.Text = "CAB (banca prop.)"
        Me.lbCab.Tooltip = ""
        Me.lbCab.UseMnemonic = False
        Me.edCab.Cursor = System.Windows.Forms.Cursors.Default
        Me.edCab.Location = New System.Drawing.Point(123, 31)
        Me.edCab.Name = "edCab"
        Me.edCab.NTSDbField = ""
        Me.edCab.NTSFormat = "0"
        Me.edCab.NTSForzaVisZoom = False
        Me.edCab.NTSOldValue = ""
        Me.edCab.Properties.Appearance.Options.UseTextOptions = True
        Me.edCab.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edCab.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edCab.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edCab.Properties.AutoHeight = False
        Me.edCab.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edCab.Properties.MaxLength = 65536
        Me.edCab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edCab.Size = New System.Drawing.Size(65, 20)
        Me.edCab.TabIndex = 107
        Me.edBanc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edBanc1.Location = New System.Drawing.Point(194, 8)
        Me.edBanc1.Name = "edBanc1"
        Me.edBanc1.NTSDbField = ""
        Me.edBanc1.NTSForzaVisZoom = False
        Me.edBanc1.NTSOldValue = ""
        Me.edBanc1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edBanc1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edBanc1.Properties.AutoHeight = False
        Me.edBanc1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edBanc1.Properties.MaxLength = 65536
        Me.edBanc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edBanc1.Size = New System.Drawing.Size(314, 20)
        Me.edBanc1.TabIndex = 106
        Me.lbAbi.AutoSize = True
        Me.lbAbi.BackColor = System.Drawing.Color.Transparent
        Me.lbAbi.Location = New System.Drawing.Point(14, 11)
        Me.lbAbi.Name = "lbAbi"
        Me.lbAbi.NTSDbField = ""
        Me.lbAbi.Size = New System.Drawing.Size(93, 13)
        Me.lbAbi.TabIndex = 105
        Me.lbAbi.Text = "ABI (banca prop.)"
        Me.lbAbi.Tooltip = ""
        Me.lbAbi.UseMnemonic = False
        Me.edAbi.Cursor = System.Windows.Forms.Cursors.Default
        Me.edAbi.Location = New System.Drawing.Point(123, 8)
        Me.edAbi.Name = "edAbi"
        Me.edAbi.NTSDbField = ""
        Me.edAbi.NTSFormat = "0"
        Me.edAbi.NTSForzaVisZoom = False
        Me.edAbi.NTSOldValue = ""
        Me.edAbi.Properties.Appearance.Options.UseTextOptions = True
        Me.edAbi.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edAbi.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edAbi.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edAbi.Properties.AutoHeight = False
        Me.edAbi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edAbi.Properties.MaxLength = 65536
        Me.edAbi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edAbi.Size = New System.Drawing.Size(65, 20)
        Me.edAbi.TabIndex = 104
        Me.lbDesconto.BackColor = System.Drawing.Color.Transparent
        Me.lbDesconto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbDesconto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDesconto.Location = New System.Drawing.Point(241, 103)
        Me.lbDesconto.Name = "lbDesconto"
        Me.lbDesconto.NTSDbField = ""
        Me.lbDesconto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbDesconto.Size = New System.Drawing.Size(400, 20)
        Me.lbDesconto.TabIndex = 108
        Me.lbDesconto.Tooltip = ""
        Me.lbDesconto.UseMnemonic = False
        Me.edConto.Cursor = System.Windows.Forms.Cursors.Default
        Me.edConto.Location = New System.Drawing.Point(140, 103)
        Me.edConto.Name = "edConto"
        Me.edConto.NTSDbField = ""
        Me.edConto.NTSFormat = "0"
        Me.edConto.NTSForzaVisZoom = False
        Me.edConto.NTSOldValue = ""
        Me.edConto.Properties.Appearance.Options.UseTextOptions = True
        Me.edConto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edConto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edConto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edConto.Properties.AutoHeight = False
        Me.edConto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edConto.Properties.MaxLength = 65536
        Me.edConto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edConto.Size = New System.Drawing.Size(95, 20)
        Me.edConto.TabIndex = 106
        Me.lbConto.AutoSize = True
        Me.lbConto.BackColor = System.Drawing.Color.Transparent
        Me.lbConto.Location = New System.Drawing.Point(15, 106)
        Me.lbConto.Name = "lbConto"
        Me.lbConto.NTSDbField = ""
        Me.lbConto.Size = New System.Drawing.Size(118, 13)
        Me.lbConto.TabIndex = 107
        Me.lbConto.Text = "Cod. cliente (0 = Ditta)"
        Me.lbConto.Tooltip = ""
        Me.lbConto.UseMnemonic = False
        Me.pnBottom.AllowDrop = True
        Me.pnBottom.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnBottom.Appearance.Options.UseBackColor = True
        Me.pnBottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnBottom.Controls.Add(Me.tsf24)
        Me.pnBottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnBottom.Location = New System.Drawing.Point(0, 172)
        Me.pnBottom.Name = "pnBottom"
        Me.pnBottom.ShowCaption = False
        Me.pnBottom.Size = New System.Drawing.Size(839, 346)
        Me.pnBottom.TabIndex = 115
        Me.tsf24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsf24.Location = New System.Drawing.Point(0, 0)
        Me.tsf24.Name = "tsf24"
        Me.tsf24.SelectedTabPage = Me.NtsTabPage4
        Me.tsf24.Size = New System.Drawing.Size(839, 346)
        Me.tsf24.TabIndex = 111
        Me.tsf24.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.NtsTabPage1, Me.NtsTabPage2, Me.NtsTabPage4, Me.NtsTabPage3})
        Me.tsf24.Text = "NtsTabControl1"
        Me.NtsTabPage4.AllowDrop = True
        Me.NtsTabPage4.Controls.Add(Me.pnInail)
        Me.NtsTabPage4.Enable = True
        Me.NtsTabPage4.Name = "NtsTabPage4"
        Me.NtsTabPage4.Size = New System.Drawing.Size(830, 316)
        Me.NtsTabPage4.Text = "&3 - INAIL"
        Me.pnInail.AllowDrop = True
        Me.pnInail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnInail.Appearance.Options.UseBackColor = True
        Me.pnInail.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnInail.Controls.Add(Me.lbSezioneAltri)
        Me.pnInail.Controls.Add(Me.edNtrib0)
        Me.pnInail.Controls.Add(Me.lbPnote)
        Me.pnInail.Controls.Add(Me.edNtrib1)
        Me.pnInail.Controls.Add(Me.edPnote1)
        Me.pnInail.Controls.Add(Me.edNtrib2)
        Me.pnInail.Controls.Add(Me.edPnote0)
        Me.pnInail.Controls.Add(Me.lbNtrib)
        Me.pnInail.Controls.Add(Me.lbPProgr)
        Me.pnInail.Controls.Add(Me.edNsede0)
        Me.pnInail.Controls.Add(Me.lbPprogr1)
        Me.pnInail.Controls.Add(Me.lbNsede)
        Me.pnInail.Controls.Add(Me.lbPprogr0)
        Me.pnInail.Controls.Add(Me.edNsede1)
        Me.pnInail.Controls.Add(Me.lbPtotale)
        Me.pnInail.Controls.Add(Me.edNsede2)
        Me.pnInail.Controls.Add(Me.lbPsaldo1)
        Me.pnInail.Controls.Add(Me.edNnumpos0)
        Me.pnInail.Controls.Add(Me.lbPsaldo)
        Me.pnInail.Controls.Add(Me.edNnumpos1)
        Me.pnInail.Controls.Add(Me.lbPtotcred)
        Me.pnInail.Controls.Add(Me.edNnumpos2)
        Me.pnInail.Controls.Add(Me.lbPtotdeb)
        Me.pnInail.Controls.Add(Me.NtsLabel1)
        Me.pnInail.Controls.Add(Me.lbPcred)
        Me.pnInail.Controls.Add(Me.lbNnumpos)
        Me.pnInail.Controls.Add(Me.edPcred1)
        Me.pnInail.Controls.Add(Me.edNcc0)
        Me.pnInail.Controls.Add(Me.edPcred0)
        Me.pnInail.Controls.Add(Me.edNcc1)
        Me.pnInail.Controls.Add(Me.edPdeb1)
        Me.pnInail.Controls.Add(Me.edNcc2)
        Me.pnInail.Controls.Add(Me.edPdeb0)
        Me.pnInail.Controls.Add(Me.lbNcc)
        Me.pnInail.Controls.Add(Me.lbPdeb)
        Me.pnInail.Controls.Add(Me.edNnum0)
        Me.pnInail.Controls.Add(Me.edPannoA1)
        Me.pnInail.Controls.Add(Me.lbNnum)
        Me.pnInail.Controls.Add(Me.edPannoA0)
        Me.pnInail.Controls.Add(Me.edNnum1)
        Me.pnInail.Controls.Add(Me.lbPannoA)
        Me.pnInail.Controls.Add(Me.edNnum2)
        Me.pnInail.Controls.Add(Me.lbPannoDA)
        Me.pnInail.Controls.Add(Me.edNcaus0)
        Me.pnInail.Controls.Add(Me.lbPanno)
        Me.pnInail.Controls.Add(Me.lbNcaus)
        Me.pnInail.Controls.Add(Me.edPannoDA1)
        Me.pnInail.Controls.Add(Me.edNcaus1)
        Me.pnInail.Controls.Add(Me.edPannoDA0)
        Me.pnInail.Controls.Add(Me.edNcaus2)
        Me.pnInail.Controls.Add(Me.edPpos1)
        Me.pnInail.Controls.Add(Me.edNdeb0)
        Me.pnInail.Controls.Add(Me.lbPpos)
        Me.pnInail.Controls.Add(Me.edNdeb1)
        Me.pnInail.Controls.Add(Me.edPpos0)
        Me.pnInail.Controls.Add(Me.edNdeb2)
        Me.pnInail.Controls.Add(Me.lbPtrib)
        Me.pnInail.Controls.Add(Me.lbNdeb)
        Me.pnInail.Controls.Add(Me.edPtrib1)
        Me.pnInail.Controls.Add(Me.edNcred0)
        Me.pnInail.Controls.Add(Me.edPtrib0)
        Me.pnInail.Controls.Add(Me.edNcred1)
        Me.pnInail.Controls.Add(Me.edPsede1)
        Me.pnInail.Controls.Add(Me.edNcred2)
        Me.pnInail.Controls.Add(Me.lbPsede)
        Me.pnInail.Controls.Add(Me.lbNcred)
        Me.pnInail.Controls.Add(Me.edPsede0)
        Me.pnInail.Controls.Add(Me.lbNprogr0)
        Me.pnInail.Controls.Add(Me.lbPente)
        Me.pnInail.Controls.Add(Me.lbNprogr1)
        Me.pnInail.Controls.Add(Me.edPente0)
        Me.pnInail.Controls.Add(Me.lbNprogr2)
        Me.pnInail.Controls.Add(Me.lbBarra1)
        Me.pnInail.Controls.Add(Me.lbNProgr)
        Me.pnInail.Controls.Add(Me.lbNnote)
        Me.pnInail.Controls.Add(Me.lbNtotdeb)
        Me.pnInail.Controls.Add(Me.edNnote2)
        Me.pnInail.Controls.Add(Me.lbNtotcred)
        Me.pnInail.Controls.Add(Me.edNnote1)
        Me.pnInail.Controls.Add(Me.lbNsaldo)
        Me.pnInail.Controls.Add(Me.edNnote0)
        Me.pnInail.Controls.Add(Me.lbNsaldo1)
        Me.pnInail.Controls.Add(Me.lbNtotale)
        Me.pnInail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnInail.Location = New System.Drawing.Point(0, 0)
        Me.pnInail.Name = "pnInail"
        Me.pnInail.NTSActiveTrasparency = True
        Me.pnInail.Size = New System.Drawing.Size(830, 316)
        Me.pnInail.TabIndex = 0
        Me.pnInail.Text = "NtsPanel1"
        Me.lbSezioneAltri.BackColor = System.Drawing.Color.LightSeaGreen
        Me.lbSezioneAltri.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSezioneAltri.ForeColor = System.Drawing.Color.White
        Me.lbSezioneAltri.Location = New System.Drawing.Point(3, 3)
        Me.lbSezioneAltri.Name = "lbSezioneAltri"
        Me.lbSezioneAltri.NTSDbField = ""
        Me.lbSezioneAltri.Size = New System.Drawing.Size(1119, 18)
        Me.lbSezioneAltri.TabIndex = 282
        Me.lbSezioneAltri.Text = "SEZIONE ALTRI ENTI PREVIDENZIALI ED ASSICURATIVI"
        Me.lbSezioneAltri.Tooltip = ""
        Me.lbSezioneAltri.UseMnemonic = False
        Me.edNtrib0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNtrib0.Location = New System.Drawing.Point(6, 62)
        Me.edNtrib0.Name = "edNtrib0"
        Me.edNtrib0.NTSDbField = ""
        Me.edNtrib0.NTSForzaVisZoom = False
        Me.edNtrib0.NTSOldValue = ""
        Me.edNtrib0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNtrib0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNtrib0.Properties.AutoHeight = False
        Me.edNtrib0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNtrib0.Properties.MaxLength = 65536
        Me.edNtrib0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNtrib0.Size = New System.Drawing.Size(91, 20)
        Me.edNtrib0.TabIndex = 283
        Me.lbPnote.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
