Partial Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart3()
        Me.lbPnote.Location = New System.Drawing.Point(866, 158)
        Me.lbPnote.Name = "lbPnote"
        Me.lbPnote.NTSDbField = ""
        Me.lbPnote.Size = New System.Drawing.Size(224, 38)
        Me.lbPnote.TabIndex = 368
        Me.lbPnote.Text = "Note"
        Me.lbPnote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbPnote.Tooltip = ""
        Me.lbPnote.UseMnemonic = False
        '
        'edNtrib1
        '
        Me.edNtrib1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNtrib1.Location = New System.Drawing.Point(6, 82)
        Me.edNtrib1.Name = "edNtrib1"
        Me.edNtrib1.NTSDbField = ""
        Me.edNtrib1.NTSForzaVisZoom = False
        Me.edNtrib1.NTSOldValue = ""
        Me.edNtrib1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNtrib1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNtrib1.Properties.AutoHeight = False
        Me.edNtrib1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNtrib1.Properties.MaxLength = 65536
        Me.edNtrib1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNtrib1.Size = New System.Drawing.Size(91, 20)
        Me.edNtrib1.TabIndex = 284
        '
        'edPnote1
        '
        Me.edPnote1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPnote1.Enabled = False
        Me.edPnote1.Location = New System.Drawing.Point(866, 218)
        Me.edPnote1.Name = "edPnote1"
        Me.edPnote1.NTSDbField = ""
        Me.edPnote1.NTSForzaVisZoom = False
        Me.edPnote1.NTSOldValue = ""
        Me.edPnote1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPnote1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPnote1.Properties.AutoHeight = False
        Me.edPnote1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPnote1.Properties.MaxLength = 65536
        Me.edPnote1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPnote1.Size = New System.Drawing.Size(227, 20)
        Me.edPnote1.TabIndex = 367
        '
        'edNtrib2
        '
        Me.edNtrib2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNtrib2.Location = New System.Drawing.Point(6, 102)
        Me.edNtrib2.Name = "edNtrib2"
        Me.edNtrib2.NTSDbField = ""
        Me.edNtrib2.NTSForzaVisZoom = False
        Me.edNtrib2.NTSOldValue = ""
        Me.edNtrib2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNtrib2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNtrib2.Properties.AutoHeight = False
        Me.edNtrib2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNtrib2.Properties.MaxLength = 65536
        Me.edNtrib2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNtrib2.Size = New System.Drawing.Size(91, 20)
        Me.edNtrib2.TabIndex = 285
        '
        'edPnote0
        '
        Me.edPnote0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPnote0.Enabled = False
        Me.edPnote0.Location = New System.Drawing.Point(866, 199)
        Me.edPnote0.Name = "edPnote0"
        Me.edPnote0.NTSDbField = ""
        Me.edPnote0.NTSForzaVisZoom = False
        Me.edPnote0.NTSOldValue = ""
        Me.edPnote0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPnote0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPnote0.Properties.AutoHeight = False
        Me.edPnote0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPnote0.Properties.MaxLength = 65536
        Me.edPnote0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPnote0.Size = New System.Drawing.Size(227, 20)
        Me.edPnote0.TabIndex = 366
        '
        'lbNtrib
        '
        Me.lbNtrib.BackColor = System.Drawing.Color.Transparent
        Me.lbNtrib.Location = New System.Drawing.Point(3, 21)
        Me.lbNtrib.Name = "lbNtrib"
        Me.lbNtrib.NTSDbField = ""
        Me.lbNtrib.Size = New System.Drawing.Size(94, 38)
        Me.lbNtrib.TabIndex = 286
        Me.lbNtrib.Text = "Codice tributo INAIL"
        Me.lbNtrib.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbNtrib.Tooltip = ""
        Me.lbNtrib.UseMnemonic = False
        '
        'lbPProgr
        '
        Me.lbPProgr.BackColor = System.Drawing.Color.Transparent
        Me.lbPProgr.Location = New System.Drawing.Point(795, 158)
        Me.lbPProgr.Name = "lbPProgr"
        Me.lbPProgr.NTSDbField = ""
        Me.lbPProgr.Size = New System.Drawing.Size(65, 38)
        Me.lbPProgr.TabIndex = 365
        Me.lbPProgr.Text = "progr."
        Me.lbPProgr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPProgr.Tooltip = ""
        Me.lbPProgr.UseMnemonic = False
        '
        'edNsede0
        '
        Me.edNsede0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNsede0.Enabled = False
        Me.edNsede0.Location = New System.Drawing.Point(103, 62)
        Me.edNsede0.Name = "edNsede0"
        Me.edNsede0.NTSDbField = ""
        Me.edNsede0.NTSForzaVisZoom = False
        Me.edNsede0.NTSOldValue = ""
        Me.edNsede0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNsede0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNsede0.Properties.AutoHeight = False
        Me.edNsede0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNsede0.Properties.MaxLength = 65536
        Me.edNsede0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNsede0.Size = New System.Drawing.Size(55, 20)
        Me.edNsede0.TabIndex = 287
        '
        'lbPprogr1
        '
        Me.lbPprogr1.BackColor = System.Drawing.Color.Transparent
        Me.lbPprogr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbPprogr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPprogr1.Location = New System.Drawing.Point(798, 218)
        Me.lbPprogr1.Name = "lbPprogr1"
        Me.lbPprogr1.NTSDbField = ""
        Me.lbPprogr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPprogr1.Size = New System.Drawing.Size(62, 20)
        Me.lbPprogr1.TabIndex = 364
        Me.lbPprogr1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbPprogr1.Tooltip = ""
        Me.lbPprogr1.UseMnemonic = False
        '
        'lbNsede
        '
        Me.lbNsede.BackColor = System.Drawing.Color.Transparent
        Me.lbNsede.Location = New System.Drawing.Point(104, 21)
        Me.lbNsede.Name = "lbNsede"
        Me.lbNsede.NTSDbField = ""
        Me.lbNsede.Size = New System.Drawing.Size(54, 38)
        Me.lbNsede.TabIndex = 288
        Me.lbNsede.Text = "Codice sede"
        Me.lbNsede.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbNsede.Tooltip = ""
        Me.lbNsede.UseMnemonic = False
        '
        'lbPprogr0
        '
        Me.lbPprogr0.BackColor = System.Drawing.Color.Transparent
        Me.lbPprogr0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbPprogr0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPprogr0.Location = New System.Drawing.Point(798, 199)
        Me.lbPprogr0.Name = "lbPprogr0"
        Me.lbPprogr0.NTSDbField = ""
        Me.lbPprogr0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPprogr0.Size = New System.Drawing.Size(62, 20)
        Me.lbPprogr0.TabIndex = 363
        Me.lbPprogr0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbPprogr0.Tooltip = ""
        Me.lbPprogr0.UseMnemonic = False
        '
        'edNsede1
        '
        Me.edNsede1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNsede1.Enabled = False
        Me.edNsede1.Location = New System.Drawing.Point(103, 82)
        Me.edNsede1.Name = "edNsede1"
        Me.edNsede1.NTSDbField = ""
        Me.edNsede1.NTSForzaVisZoom = False
        Me.edNsede1.NTSOldValue = ""
        Me.edNsede1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNsede1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNsede1.Properties.AutoHeight = False
        Me.edNsede1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNsede1.Properties.MaxLength = 65536
        Me.edNsede1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNsede1.Size = New System.Drawing.Size(55, 20)
        Me.edNsede1.TabIndex = 289
        '
        'lbPtotale
        '
        Me.lbPtotale.BackColor = System.Drawing.Color.Transparent
        Me.lbPtotale.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPtotale.Location = New System.Drawing.Point(402, 243)
        Me.lbPtotale.Name = "lbPtotale"
        Me.lbPtotale.NTSDbField = ""
        Me.lbPtotale.Size = New System.Drawing.Size(68, 13)
        Me.lbPtotale.TabIndex = 362
        Me.lbPtotale.Text = "TOTALE"
        Me.lbPtotale.Tooltip = ""
        Me.lbPtotale.UseMnemonic = False
        '
        'edNsede2
        '
        Me.edNsede2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNsede2.Enabled = False
        Me.edNsede2.Location = New System.Drawing.Point(103, 101)
        Me.edNsede2.Name = "edNsede2"
        Me.edNsede2.NTSDbField = ""
        Me.edNsede2.NTSForzaVisZoom = False
        Me.edNsede2.NTSOldValue = ""
        Me.edNsede2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNsede2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNsede2.Properties.AutoHeight = False
        Me.edNsede2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNsede2.Properties.MaxLength = 65536
        Me.edNsede2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNsede2.Size = New System.Drawing.Size(55, 20)
        Me.edNsede2.TabIndex = 290
        '
        'lbPsaldo1
        '
        Me.lbPsaldo1.BackColor = System.Drawing.Color.Transparent
        Me.lbPsaldo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPsaldo1.Location = New System.Drawing.Point(736, 222)
        Me.lbPsaldo1.Name = "lbPsaldo1"
        Me.lbPsaldo1.NTSDbField = ""
        Me.lbPsaldo1.Size = New System.Drawing.Size(56, 13)
        Me.lbPsaldo1.TabIndex = 361
        Me.lbPsaldo1.Text = "SALDO"
        Me.lbPsaldo1.Tooltip = ""
        Me.lbPsaldo1.UseMnemonic = False
        '
        'edNnumpos0
        '
        Me.edNnumpos0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNnumpos0.EditValue = ""
        Me.edNnumpos0.Enabled = False
        Me.edNnumpos0.Location = New System.Drawing.Point(164, 62)
        Me.edNnumpos0.Name = "edNnumpos0"
        Me.edNnumpos0.NTSDbField = ""
        Me.edNnumpos0.NTSForzaVisZoom = False
        Me.edNnumpos0.NTSOldValue = ""
        Me.edNnumpos0.Properties.Appearance.Options.UseTextOptions = True
        Me.edNnumpos0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edNnumpos0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNnumpos0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNnumpos0.Properties.AutoHeight = False
        Me.edNnumpos0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNnumpos0.Properties.MaxLength = 65536
        Me.edNnumpos0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNnumpos0.Size = New System.Drawing.Size(82, 20)
        Me.edNnumpos0.TabIndex = 291
        '
        'lbPsaldo
        '
        Me.lbPsaldo.BackColor = System.Drawing.Color.Transparent
        Me.lbPsaldo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbPsaldo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPsaldo.Location = New System.Drawing.Point(736, 242)
        Me.lbPsaldo.Name = "lbPsaldo"
        Me.lbPsaldo.NTSDbField = ""
        Me.lbPsaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPsaldo.Size = New System.Drawing.Size(124, 20)
        Me.lbPsaldo.TabIndex = 360
        Me.lbPsaldo.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbPsaldo.Tooltip = ""
        Me.lbPsaldo.UseMnemonic = False
        '
        'edNnumpos1
        '
        Me.edNnumpos1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNnumpos1.EditValue = ""
        Me.edNnumpos1.Enabled = False
        Me.edNnumpos1.Location = New System.Drawing.Point(164, 82)
        Me.edNnumpos1.Name = "edNnumpos1"
        Me.edNnumpos1.NTSDbField = ""
        Me.edNnumpos1.NTSForzaVisZoom = False
        Me.edNnumpos1.NTSOldValue = ""
        Me.edNnumpos1.Properties.Appearance.Options.UseTextOptions = True
        Me.edNnumpos1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edNnumpos1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNnumpos1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNnumpos1.Properties.AutoHeight = False
        Me.edNnumpos1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNnumpos1.Properties.MaxLength = 65536
        Me.edNnumpos1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNnumpos1.Size = New System.Drawing.Size(82, 20)
        Me.edNnumpos1.TabIndex = 292
        '
        'lbPtotcred
        '
        Me.lbPtotcred.BackColor = System.Drawing.Color.Transparent
        Me.lbPtotcred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbPtotcred.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPtotcred.Location = New System.Drawing.Point(606, 242)
        Me.lbPtotcred.Name = "lbPtotcred"
        Me.lbPtotcred.NTSDbField = ""
        Me.lbPtotcred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPtotcred.Size = New System.Drawing.Size(124, 20)
        Me.lbPtotcred.TabIndex = 359
        Me.lbPtotcred.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbPtotcred.Tooltip = ""
        Me.lbPtotcred.UseMnemonic = False
        '
        'edNnumpos2
        '
        Me.edNnumpos2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNnumpos2.EditValue = ""
        Me.edNnumpos2.Enabled = False
        Me.edNnumpos2.Location = New System.Drawing.Point(164, 102)
        Me.edNnumpos2.Name = "edNnumpos2"
        Me.edNnumpos2.NTSDbField = ""
        Me.edNnumpos2.NTSForzaVisZoom = False
        Me.edNnumpos2.NTSOldValue = ""
        Me.edNnumpos2.Properties.Appearance.Options.UseTextOptions = True
        Me.edNnumpos2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edNnumpos2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNnumpos2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNnumpos2.Properties.AutoHeight = False
        Me.edNnumpos2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNnumpos2.Properties.MaxLength = 65536
        Me.edNnumpos2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNnumpos2.Size = New System.Drawing.Size(82, 20)
        Me.edNnumpos2.TabIndex = 293
        '
        'lbPtotdeb
        '
        Me.lbPtotdeb.BackColor = System.Drawing.Color.Transparent
        Me.lbPtotdeb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbPtotdeb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPtotdeb.Location = New System.Drawing.Point(476, 242)
        Me.lbPtotdeb.Name = "lbPtotdeb"
        Me.lbPtotdeb.NTSDbField = ""
        Me.lbPtotdeb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPtotdeb.Size = New System.Drawing.Size(124, 20)
        Me.lbPtotdeb.TabIndex = 358
        Me.lbPtotdeb.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbPtotdeb.Tooltip = ""
        Me.lbPtotdeb.UseMnemonic = False
        '
        'NtsLabel1
        '
        Me.NtsLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NtsLabel1.Location = New System.Drawing.Point(169, 21)
        Me.NtsLabel1.Name = "NtsLabel1"
        Me.NtsLabel1.NTSDbField = ""
        Me.NtsLabel1.Size = New System.Drawing.Size(132, 25)
        Me.NtsLabel1.TabIndex = 294
        Me.NtsLabel1.Text = "Posizione assicurativa"
        Me.NtsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NtsLabel1.Tooltip = ""
        Me.NtsLabel1.UseMnemonic = False
        '
        'lbPcred
        '
        Me.lbPcred.BackColor = System.Drawing.Color.Transparent
        Me.lbPcred.Location = New System.Drawing.Point(596, 158)
        Me.lbPcred.Name = "lbPcred"
        Me.lbPcred.NTSDbField = ""
        Me.lbPcred.Size = New System.Drawing.Size(143, 38)
        Me.lbPcred.TabIndex = 357
        Me.lbPcred.Text = "Importi a credito compensati"
        Me.lbPcred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPcred.Tooltip = ""
        Me.lbPcred.UseMnemonic = False
        '
        'lbNnumpos
        '
        Me.lbNnumpos.BackColor = System.Drawing.Color.Transparent
        Me.lbNnumpos.Location = New System.Drawing.Point(169, 46)
        Me.lbNnumpos.Name = "lbNnumpos"
        Me.lbNnumpos.NTSDbField = ""
        Me.lbNnumpos.Size = New System.Drawing.Size(77, 13)
        Me.lbNnumpos.TabIndex = 295
        Me.lbNnumpos.Text = "numero"
        Me.lbNnumpos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbNnumpos.Tooltip = ""
        Me.lbNnumpos.UseMnemonic = False
        '
        'edPcred1
        '
        Me.edPcred1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPcred1.Enabled = False
        Me.edPcred1.Location = New System.Drawing.Point(606, 219)
        Me.edPcred1.Name = "edPcred1"
        Me.edPcred1.NTSDbField = ""
        Me.edPcred1.NTSFormat = "0"
        Me.edPcred1.NTSForzaVisZoom = False
        Me.edPcred1.NTSOldValue = ""
        Me.edPcred1.Properties.Appearance.Options.UseTextOptions = True
        Me.edPcred1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edPcred1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPcred1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPcred1.Properties.AutoHeight = False
        Me.edPcred1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPcred1.Properties.MaxLength = 65536
        Me.edPcred1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPcred1.Size = New System.Drawing.Size(124, 20)
        Me.edPcred1.TabIndex = 356
        '
        'edNcc0
        '
        Me.edNcc0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNcc0.EditValue = ""
        Me.edNcc0.Enabled = False
        Me.edNcc0.Location = New System.Drawing.Point(249, 62)
        Me.edNcc0.Name = "edNcc0"
        Me.edNcc0.NTSDbField = ""
        Me.edNcc0.NTSForzaVisZoom = False
        Me.edNcc0.NTSOldValue = ""
        Me.edNcc0.Properties.Appearance.Options.UseTextOptions = True
        Me.edNcc0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edNcc0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNcc0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNcc0.Properties.AutoHeight = False
        Me.edNcc0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNcc0.Properties.MaxLength = 65536
        Me.edNcc0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNcc0.Size = New System.Drawing.Size(52, 20)
        Me.edNcc0.TabIndex = 296
        '
        'edPcred0
        '
        Me.edPcred0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPcred0.Enabled = False
        Me.edPcred0.Location = New System.Drawing.Point(606, 199)
        Me.edPcred0.Name = "edPcred0"
        Me.edPcred0.NTSDbField = ""
        Me.edPcred0.NTSFormat = "0"
        Me.edPcred0.NTSForzaVisZoom = False
        Me.edPcred0.NTSOldValue = ""
        Me.edPcred0.Properties.Appearance.Options.UseTextOptions = True
        Me.edPcred0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edPcred0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPcred0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPcred0.Properties.AutoHeight = False
        Me.edPcred0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPcred0.Properties.MaxLength = 65536
        Me.edPcred0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPcred0.Size = New System.Drawing.Size(124, 20)
        Me.edPcred0.TabIndex = 355
        '
        'edNcc1
        '
        Me.edNcc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNcc1.EditValue = ""
        Me.edNcc1.Enabled = False
        Me.edNcc1.Location = New System.Drawing.Point(249, 82)
        Me.edNcc1.Name = "edNcc1"
        Me.edNcc1.NTSDbField = ""
        Me.edNcc1.NTSForzaVisZoom = False
        Me.edNcc1.NTSOldValue = ""
        Me.edNcc1.Properties.Appearance.Options.UseTextOptions = True
        Me.edNcc1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edNcc1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNcc1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNcc1.Properties.AutoHeight = False
        Me.edNcc1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNcc1.Properties.MaxLength = 65536
        Me.edNcc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNcc1.Size = New System.Drawing.Size(52, 20)
        Me.edNcc1.TabIndex = 297
        '
        'edPdeb1
        '
        Me.edPdeb1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPdeb1.Enabled = False
        Me.edPdeb1.Location = New System.Drawing.Point(476, 219)
        Me.edPdeb1.Name = "edPdeb1"
        Me.edPdeb1.NTSDbField = ""
        Me.edPdeb1.NTSFormat = "0"
        Me.edPdeb1.NTSForzaVisZoom = False
        Me.edPdeb1.NTSOldValue = ""
        Me.edPdeb1.Properties.Appearance.Options.UseTextOptions = True
        Me.edPdeb1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edPdeb1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPdeb1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPdeb1.Properties.AutoHeight = False
        Me.edPdeb1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPdeb1.Properties.MaxLength = 65536
        Me.edPdeb1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPdeb1.Size = New System.Drawing.Size(124, 20)
        Me.edPdeb1.TabIndex = 354
        '
        'edNcc2
        '
        Me.edNcc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNcc2.EditValue = ""
        Me.edNcc2.Enabled = False
        Me.edNcc2.Location = New System.Drawing.Point(249, 102)
        Me.edNcc2.Name = "edNcc2"
        Me.edNcc2.NTSDbField = ""
        Me.edNcc2.NTSForzaVisZoom = False
        Me.edNcc2.NTSOldValue = ""
        Me.edNcc2.Properties.Appearance.Options.UseTextOptions = True
        Me.edNcc2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edNcc2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNcc2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNcc2.Properties.AutoHeight = False
        Me.edNcc2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNcc2.Properties.MaxLength = 65536
        Me.edNcc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNcc2.Size = New System.Drawing.Size(52, 20)
        Me.edNcc2.TabIndex = 298
        '
        'edPdeb0
        '
        Me.edPdeb0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPdeb0.Enabled = False
        Me.edPdeb0.Location = New System.Drawing.Point(476, 199)
        Me.edPdeb0.Name = "edPdeb0"
        Me.edPdeb0.NTSDbField = ""
        Me.edPdeb0.NTSFormat = "0"
        Me.edPdeb0.NTSForzaVisZoom = False
        Me.edPdeb0.NTSOldValue = ""
        Me.edPdeb0.Properties.Appearance.Options.UseTextOptions = True
        Me.edPdeb0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edPdeb0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPdeb0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPdeb0.Properties.AutoHeight = False
        Me.edPdeb0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPdeb0.Properties.MaxLength = 65536
        Me.edPdeb0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPdeb0.Size = New System.Drawing.Size(124, 20)
        Me.edPdeb0.TabIndex = 353
        '
        'lbNcc
        '
        Me.lbNcc.BackColor = System.Drawing.Color.Transparent
        Me.lbNcc.Location = New System.Drawing.Point(249, 46)
        Me.lbNcc.Name = "lbNcc"
        Me.lbNcc.NTSDbField = ""
        Me.lbNcc.Size = New System.Drawing.Size(52, 13)
        Me.lbNcc.TabIndex = 299
        Me.lbNcc.Text = "c.c."
        Me.lbNcc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbNcc.Tooltip = ""
        Me.lbNcc.UseMnemonic = False
        '
        'lbPdeb
        '
        Me.lbPdeb.BackColor = System.Drawing.Color.Transparent
        Me.lbPdeb.Location = New System.Drawing.Point(473, 158)
        Me.lbPdeb.Name = "lbPdeb"
        Me.lbPdeb.NTSDbField = ""
        Me.lbPdeb.Size = New System.Drawing.Size(127, 38)
        Me.lbPdeb.TabIndex = 352
        Me.lbPdeb.Text = "Importi a debito versati"
        Me.lbPdeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPdeb.Tooltip = ""
        Me.lbPdeb.UseMnemonic = False
        '
        'edNnum0
        '
        Me.edNnum0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNnum0.Enabled = False
        Me.edNnum0.Location = New System.Drawing.Point(306, 62)
        Me.edNnum0.Name = "edNnum0"
        Me.edNnum0.NTSDbField = ""
        Me.edNnum0.NTSForzaVisZoom = False
        Me.edNnum0.NTSOldValue = ""
        Me.edNnum0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNnum0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNnum0.Properties.AutoHeight = False
        Me.edNnum0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNnum0.Properties.MaxLength = 65536
        Me.edNnum0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNnum0.Size = New System.Drawing.Size(85, 20)
        Me.edNnum0.TabIndex = 300
        '
        'edPannoA1
        '
        Me.edPannoA1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPannoA1.Enabled = False
        Me.edPannoA1.Location = New System.Drawing.Point(389, 219)
        Me.edPannoA1.Name = "edPannoA1"
        Me.edPannoA1.NTSDbField = ""
        Me.edPannoA1.NTSFormat = "0"
        Me.edPannoA1.NTSForzaVisZoom = False
        Me.edPannoA1.NTSOldValue = ""
        Me.edPannoA1.Properties.Appearance.Options.UseTextOptions = True
        Me.edPannoA1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edPannoA1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPannoA1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPannoA1.Properties.AutoHeight = False
        Me.edPannoA1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPannoA1.Properties.MaxLength = 65536
        Me.edPannoA1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPannoA1.Size = New System.Drawing.Size(77, 20)
        Me.edPannoA1.TabIndex = 351
        '
        'lbNnum
        '
        Me.lbNnum.BackColor = System.Drawing.Color.Transparent
        Me.lbNnum.Location = New System.Drawing.Point(307, 21)
        Me.lbNnum.Name = "lbNnum"
        Me.lbNnum.NTSDbField = ""
        Me.lbNnum.Size = New System.Drawing.Size(84, 38)
        Me.lbNnum.TabIndex = 301
        Me.lbNnum.Text = "Numero di riferimento"
        Me.lbNnum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbNnum.Tooltip = ""
        Me.lbNnum.UseMnemonic = False
        '
        'edPannoA0
        '
        Me.edPannoA0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPannoA0.Enabled = False
        Me.edPannoA0.Location = New System.Drawing.Point(389, 199)
        Me.edPannoA0.Name = "edPannoA0"
        Me.edPannoA0.NTSDbField = ""
        Me.edPannoA0.NTSFormat = "0"
        Me.edPannoA0.NTSForzaVisZoom = False
        Me.edPannoA0.NTSOldValue = ""
        Me.edPannoA0.Properties.Appearance.Options.UseTextOptions = True
        Me.edPannoA0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edPannoA0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPannoA0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPannoA0.Properties.AutoHeight = False
        Me.edPannoA0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPannoA0.Properties.MaxLength = 65536
        Me.edPannoA0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPannoA0.Size = New System.Drawing.Size(77, 20)
        Me.edPannoA0.TabIndex = 350
        '
        'edNnum1
        '
        Me.edNnum1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edNnum1.Enabled = False
        Me.edNnum1.Location = New System.Drawing.Point(306, 82)
        Me.edNnum1.Name = "edNnum1"
        Me.edNnum1.NTSDbField = ""
        Me.edNnum1.NTSForzaVisZoom = False
        Me.edNnum1.NTSOldValue = ""
        Me.edNnum1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edNnum1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edNnum1.Properties.AutoHeight = False
        Me.edNnum1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edNnum1.Properties.MaxLength = 65536
        Me.edNnum1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edNnum1.Size = New System.Drawing.Size(85, 20)
        Me.edNnum1.TabIndex = 302
        '
        'lbPannoA
        '
        Me.lbPannoA.BackColor = System.Drawing.Color.Transparent
        Me.lbPannoA.Location = New System.Drawing.Point(389, 176)
        Me.lbPannoA.Name = "lbPannoA"
        Me.lbPannoA.NTSDbField = ""
        Me.lbPannoA.Size = New System.Drawing.Size(77, 20)
        Me.lbPannoA.TabIndex = 349
        Me.lbPannoA.Text = "a mm/aaaa"
        Me.lbPannoA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPannoA.Tooltip = ""
        Me.lbPannoA.UseMnemonic = False
        '
        'edNnum2
        '
        Me.edNnum2.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

End Class
