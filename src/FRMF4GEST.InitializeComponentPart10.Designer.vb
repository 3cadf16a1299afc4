Partial Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart10()
        '
        'lbLsald
        '
        Me.lbLsald.Text = "sald"
        Me.lbLsald.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLsald.Tooltip = ""
        Me.lbLsald.UseMnemonic = False
        '
        'ckLsaldo3
        '
        Me.ckLsaldo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLsaldo3.Enabled = False
        Me.ckLsaldo3.Location = New System.Drawing.Point(150, 291)
        Me.ckLsaldo3.Name = "ckLsaldo3"
        Me.ckLsaldo3.NTSCheckValue = "S"
        Me.ckLsaldo3.NTSUnCheckValue = "N"
        Me.ckLsaldo3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLsaldo3.Properties.Appearance.Options.UseBackColor = True
        Me.ckLsaldo3.Properties.AutoHeight = False
        Me.ckLsaldo3.Properties.Caption = ""
        Me.ckLsaldo3.Size = New System.Drawing.Size(16, 19)
        Me.ckLsaldo3.TabIndex = 233
        '
        'ckLsaldo2
        '
        Me.ckLsaldo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLsaldo2.Enabled = False
        Me.ckLsaldo2.Location = New System.Drawing.Point(150, 271)
        Me.ckLsaldo2.Name = "ckLsaldo2"
        Me.ckLsaldo2.NTSCheckValue = "S"
        Me.ckLsaldo2.NTSUnCheckValue = "N"
        Me.ckLsaldo2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLsaldo2.Properties.Appearance.Options.UseBackColor = True
        Me.ckLsaldo2.Properties.AutoHeight = False
        Me.ckLsaldo2.Properties.Caption = ""
        Me.ckLsaldo2.Size = New System.Drawing.Size(16, 19)
        Me.ckLsaldo2.TabIndex = 232
        '
        'ckLsaldo1
        '
        Me.ckLsaldo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLsaldo1.Enabled = False
        Me.ckLsaldo1.Location = New System.Drawing.Point(150, 251)
        Me.ckLsaldo1.Name = "ckLsaldo1"
        Me.ckLsaldo1.NTSCheckValue = "S"
        Me.ckLsaldo1.NTSUnCheckValue = "N"
        Me.ckLsaldo1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLsaldo1.Properties.Appearance.Options.UseBackColor = True
        Me.ckLsaldo1.Properties.AutoHeight = False
        Me.ckLsaldo1.Properties.Caption = ""
        Me.ckLsaldo1.Size = New System.Drawing.Size(16, 19)
        Me.ckLsaldo1.TabIndex = 231
        '
        'ckLsaldo0
        '
        Me.ckLsaldo0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLsaldo0.Enabled = False
        Me.ckLsaldo0.Location = New System.Drawing.Point(150, 231)
        Me.ckLsaldo0.Name = "ckLsaldo0"
        Me.ckLsaldo0.NTSCheckValue = "S"
        Me.ckLsaldo0.NTSUnCheckValue = "N"
        Me.ckLsaldo0.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLsaldo0.Properties.Appearance.Options.UseBackColor = True
        Me.ckLsaldo0.Properties.AutoHeight = False
        Me.ckLsaldo0.Properties.Caption = ""
        Me.ckLsaldo0.Size = New System.Drawing.Size(16, 19)
        Me.ckLsaldo0.TabIndex = 230
        '
        'lbLacc
        '
        Me.lbLacc.BackColor = System.Drawing.Color.Transparent
        Me.lbLacc.Location = New System.Drawing.Point(118, 189)
        Me.lbLacc.Name = "lbLacc"
        Me.lbLacc.NTSDbField = ""
        Me.lbLacc.Size = New System.Drawing.Size(32, 38)
        Me.lbLacc.TabIndex = 229
        Me.lbLacc.Text = "acc"
        Me.lbLacc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLacc.Tooltip = ""
        Me.lbLacc.UseMnemonic = False
        '
        'ckLacc3
        '
        Me.ckLacc3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLacc3.Enabled = False
        Me.ckLacc3.Location = New System.Drawing.Point(123, 291)
        Me.ckLacc3.Name = "ckLacc3"
        Me.ckLacc3.NTSCheckValue = "S"
        Me.ckLacc3.NTSUnCheckValue = "N"
        Me.ckLacc3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLacc3.Properties.Appearance.Options.UseBackColor = True
        Me.ckLacc3.Properties.AutoHeight = False
        Me.ckLacc3.Properties.Caption = ""
        Me.ckLacc3.Size = New System.Drawing.Size(16, 19)
        Me.ckLacc3.TabIndex = 228
        '
        'ckLacc2
        '
        Me.ckLacc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLacc2.Enabled = False
        Me.ckLacc2.Location = New System.Drawing.Point(123, 271)
        Me.ckLacc2.Name = "ckLacc2"
        Me.ckLacc2.NTSCheckValue = "S"
        Me.ckLacc2.NTSUnCheckValue = "N"
        Me.ckLacc2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLacc2.Properties.Appearance.Options.UseBackColor = True
        Me.ckLacc2.Properties.AutoHeight = False
        Me.ckLacc2.Properties.Caption = ""
        Me.ckLacc2.Size = New System.Drawing.Size(16, 19)
        Me.ckLacc2.TabIndex = 227
        '
        'ckLacc1
        '
        Me.ckLacc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLacc1.Enabled = False
        Me.ckLacc1.Location = New System.Drawing.Point(123, 251)
        Me.ckLacc1.Name = "ckLacc1"
        Me.ckLacc1.NTSCheckValue = "S"
        Me.ckLacc1.NTSUnCheckValue = "N"
        Me.ckLacc1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLacc1.Properties.Appearance.Options.UseBackColor = True
        Me.ckLacc1.Properties.AutoHeight = False
        Me.ckLacc1.Properties.Caption = ""
        Me.ckLacc1.Size = New System.Drawing.Size(16, 19)
        Me.ckLacc1.TabIndex = 226
        '
        'ckLacc0
        '
        Me.ckLacc0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLacc0.Enabled = False
        Me.ckLacc0.Location = New System.Drawing.Point(123, 231)
        Me.ckLacc0.Name = "ckLacc0"
        Me.ckLacc0.NTSCheckValue = "S"
        Me.ckLacc0.NTSUnCheckValue = "N"
        Me.ckLacc0.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLacc0.Properties.Appearance.Options.UseBackColor = True
        Me.ckLacc0.Properties.AutoHeight = False
        Me.ckLacc0.Properties.Caption = ""
        Me.ckLacc0.Size = New System.Drawing.Size(16, 19)
        Me.ckLacc0.TabIndex = 225
        '
        'lbLvar
        '
        Me.lbLvar.BackColor = System.Drawing.Color.Transparent
        Me.lbLvar.Location = New System.Drawing.Point(91, 189)
        Me.lbLvar.Name = "lbLvar"
        Me.lbLvar.NTSDbField = ""
        Me.lbLvar.Size = New System.Drawing.Size(32, 38)
        Me.lbLvar.TabIndex = 224
        Me.lbLvar.Text = "imm rav"
        Me.lbLvar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLvar.Tooltip = ""
        Me.lbLvar.UseMnemonic = False
        '
        'ckLvar3
        '
        Me.ckLvar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLvar3.Enabled = False
        Me.ckLvar3.Location = New System.Drawing.Point(96, 291)
        Me.ckLvar3.Name = "ckLvar3"
        Me.ckLvar3.NTSCheckValue = "S"
        Me.ckLvar3.NTSUnCheckValue = "N"
        Me.ckLvar3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLvar3.Properties.Appearance.Options.UseBackColor = True
        Me.ckLvar3.Properties.AutoHeight = False
        Me.ckLvar3.Properties.Caption = ""
        Me.ckLvar3.Size = New System.Drawing.Size(16, 19)
        Me.ckLvar3.TabIndex = 223
        '
        'ckLvar2
        '
        Me.ckLvar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLvar2.Enabled = False
        Me.ckLvar2.Location = New System.Drawing.Point(96, 271)
        Me.ckLvar2.Name = "ckLvar2"
        Me.ckLvar2.NTSCheckValue = "S"
        Me.ckLvar2.NTSUnCheckValue = "N"
        Me.ckLvar2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLvar2.Properties.Appearance.Options.UseBackColor = True
        Me.ckLvar2.Properties.AutoHeight = False
        Me.ckLvar2.Properties.Caption = ""
        Me.ckLvar2.Size = New System.Drawing.Size(16, 19)
        Me.ckLvar2.TabIndex = 222
        '
        'ckLvar1
        '
        Me.ckLvar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLvar1.Enabled = False
        Me.ckLvar1.Location = New System.Drawing.Point(96, 251)
        Me.ckLvar1.Name = "ckLvar1"
        Me.ckLvar1.NTSCheckValue = "S"
        Me.ckLvar1.NTSUnCheckValue = "N"
        Me.ckLvar1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLvar1.Properties.Appearance.Options.UseBackColor = True
        Me.ckLvar1.Properties.AutoHeight = False
        Me.ckLvar1.Properties.Caption = ""
        Me.ckLvar1.Size = New System.Drawing.Size(16, 19)
        Me.ckLvar1.TabIndex = 221
        '
        'ckLvar0
        '
        Me.ckLvar0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLvar0.Enabled = False
        Me.ckLvar0.Location = New System.Drawing.Point(96, 231)
        Me.ckLvar0.Name = "ckLvar0"
        Me.ckLvar0.NTSCheckValue = "S"
        Me.ckLvar0.NTSUnCheckValue = "N"
        Me.ckLvar0.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLvar0.Properties.Appearance.Options.UseBackColor = True
        Me.ckLvar0.Properties.AutoHeight = False
        Me.ckLvar0.Properties.Caption = ""
        Me.ckLvar0.Size = New System.Drawing.Size(16, 19)
        Me.ckLvar0.TabIndex = 220
        '
        'lbLrav
        '
        Me.lbLrav.BackColor = System.Drawing.Color.Transparent
        Me.lbLrav.Location = New System.Drawing.Point(64, 189)
        Me.lbLrav.Name = "lbLrav"
        Me.lbLrav.NTSDbField = ""
        Me.lbLrav.Size = New System.Drawing.Size(32, 38)
        Me.lbLrav.TabIndex = 219
        Me.lbLrav.Text = "rav"
        Me.lbLrav.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLrav.Tooltip = ""
        Me.lbLrav.UseMnemonic = False
        '
        'ckLrav3
        '
        Me.ckLrav3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLrav3.Enabled = False
        Me.ckLrav3.Location = New System.Drawing.Point(69, 291)
        Me.ckLrav3.Name = "ckLrav3"
        Me.ckLrav3.NTSCheckValue = "S"
        Me.ckLrav3.NTSUnCheckValue = "N"
        Me.ckLrav3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLrav3.Properties.Appearance.Options.UseBackColor = True
        Me.ckLrav3.Properties.AutoHeight = False
        Me.ckLrav3.Properties.Caption = ""
        Me.ckLrav3.Size = New System.Drawing.Size(16, 19)
        Me.ckLrav3.TabIndex = 218
        '
        'ckLrav2
        '
        Me.ckLrav2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLrav2.Enabled = False
        Me.ckLrav2.Location = New System.Drawing.Point(69, 271)
        Me.ckLrav2.Name = "ckLrav2"
        Me.ckLrav2.NTSCheckValue = "S"
        Me.ckLrav2.NTSUnCheckValue = "N"
        Me.ckLrav2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLrav2.Properties.Appearance.Options.UseBackColor = True
        Me.ckLrav2.Properties.AutoHeight = False
        Me.ckLrav2.Properties.Caption = ""
        Me.ckLrav2.Size = New System.Drawing.Size(16, 19)
        Me.ckLrav2.TabIndex = 217
        '
        'ckLrav1
        '
        Me.ckLrav1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLrav1.Enabled = False
        Me.ckLrav1.Location = New System.Drawing.Point(69, 251)
        Me.ckLrav1.Name = "ckLrav1"
        Me.ckLrav1.NTSCheckValue = "S"
        Me.ckLrav1.NTSUnCheckValue = "N"
        Me.ckLrav1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLrav1.Properties.Appearance.Options.UseBackColor = True
        Me.ckLrav1.Properties.AutoHeight = False
        Me.ckLrav1.Properties.Caption = ""
        Me.ckLrav1.Size = New System.Drawing.Size(16, 19)
        Me.ckLrav1.TabIndex = 216
        '
        'ckLrav0
        '
        Me.ckLrav0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLrav0.Enabled = False
        Me.ckLrav0.Location = New System.Drawing.Point(69, 231)
        Me.ckLrav0.Name = "ckLrav0"
        Me.ckLrav0.NTSCheckValue = "S"
        Me.ckLrav0.NTSUnCheckValue = "N"
        Me.ckLrav0.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckLrav0.Properties.Appearance.Options.UseBackColor = True
        Me.ckLrav0.Properties.AutoHeight = False
        Me.ckLrav0.Properties.Caption = ""
        Me.ckLrav0.Size = New System.Drawing.Size(16, 19)
        Me.ckLrav0.TabIndex = 215
        '
        'edLente3
        '
        Me.edLente3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLente3.Enabled = False
        Me.edLente3.Location = New System.Drawing.Point(5, 290)
        Me.edLente3.Name = "edLente3"
        Me.edLente3.NTSDbField = ""
        Me.edLente3.NTSForzaVisZoom = False
        Me.edLente3.NTSOldValue = ""
        Me.edLente3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLente3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLente3.Properties.AutoHeight = False
        Me.edLente3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLente3.Properties.MaxLength = 65536
        Me.edLente3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLente3.Size = New System.Drawing.Size(55, 20)
        Me.edLente3.TabIndex = 214
        '
        'edLente2
        '
        Me.edLente2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLente2.Enabled = False
        Me.edLente2.Location = New System.Drawing.Point(5, 270)
        Me.edLente2.Name = "edLente2"
        Me.edLente2.NTSDbField = ""
        Me.edLente2.NTSForzaVisZoom = False
        Me.edLente2.NTSOldValue = ""
        Me.edLente2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLente2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLente2.Properties.AutoHeight = False
        Me.edLente2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLente2.Properties.MaxLength = 65536
        Me.edLente2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLente2.Size = New System.Drawing.Size(55, 20)
        Me.edLente2.TabIndex = 213
        '
        'edLente1
        '
        Me.edLente1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLente1.Enabled = False
        Me.edLente1.Location = New System.Drawing.Point(5, 250)
        Me.edLente1.Name = "edLente1"
        Me.edLente1.NTSDbField = ""
        Me.edLente1.NTSForzaVisZoom = False
        Me.edLente1.NTSOldValue = ""
        Me.edLente1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLente1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLente1.Properties.AutoHeight = False
        Me.edLente1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLente1.Properties.MaxLength = 65536
        Me.edLente1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLente1.Size = New System.Drawing.Size(55, 20)
        Me.edLente1.TabIndex = 212
        '
        'lbLente
        '
        Me.lbLente.BackColor = System.Drawing.Color.Transparent
        Me.lbLente.Location = New System.Drawing.Point(6, 189)
        Me.lbLente.Name = "lbLente"
        Me.lbLente.NTSDbField = ""
        Me.lbLente.Size = New System.Drawing.Size(54, 38)
        Me.lbLente.TabIndex = 211
        Me.lbLente.Text = "Cod ente comune"
        Me.lbLente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLente.Tooltip = ""
        Me.lbLente.UseMnemonic = False
        '
        'edLente0
        '
        Me.edLente0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLente0.Enabled = False
        Me.edLente0.Location = New System.Drawing.Point(5, 230)
        Me.edLente0.Name = "edLente0"
        Me.edLente0.NTSDbField = ""
        Me.edLente0.NTSForzaVisZoom = False
        Me.edLente0.NTSOldValue = ""
        Me.edLente0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLente0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLente0.Properties.AutoHeight = False
        Me.edLente0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLente0.Properties.MaxLength = 65536
        Me.edLente0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLente0.Size = New System.Drawing.Size(55, 20)
        Me.edLente0.TabIndex = 210
        '
        'lbSezioneICI
        '
        Me.lbSezioneICI.BackColor = System.Drawing.Color.LightSeaGreen
        Me.lbSezioneICI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSezioneICI.ForeColor = System.Drawing.Color.White
        Me.lbSezioneICI.Location = New System.Drawing.Point(-3, 171)
        Me.lbSezioneICI.Name = "lbSezioneICI"
        Me.lbSezioneICI.NTSDbField = ""
        Me.lbSezioneICI.Size = New System.Drawing.Size(1119, 18)
        Me.lbSezioneICI.TabIndex = 209
        Me.lbSezioneICI.Text = "SEZIONE ICI ED ALTRI TRIBUTI LOCALI"
        Me.lbSezioneICI.Tooltip = ""
        Me.lbSezioneICI.UseMnemonic = False
        '
        'lbRsaldo1
        '
        Me.lbRsaldo1.BackColor = System.Drawing.Color.Transparent
        Me.lbRsaldo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRsaldo1.Location = New System.Drawing.Point(735, 122)
        Me.lbRsaldo1.Name = "lbRsaldo1"
        Me.lbRsaldo1.NTSDbField = ""
        Me.lbRsaldo1.Size = New System.Drawing.Size(56, 13)
        Me.lbRsaldo1.TabIndex = 208
        Me.lbRsaldo1.Text = "SALDO"
        Me.lbRsaldo1.Tooltip = ""
        Me.lbRsaldo1.UseMnemonic = False
        '
        'lbRsaldo
        '
        Me.lbRsaldo.BackColor = System.Drawing.Color.Transparent
        Me.lbRsaldo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbRsaldo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRsaldo.Location = New System.Drawing.Point(735, 142)
        Me.lbRsaldo.Name = "lbRsaldo"
        Me.lbRsaldo.NTSDbField = ""
        Me.lbRsaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRsaldo.Size = New System.Drawing.Size(124, 20)
        Me.lbRsaldo.TabIndex = 207
        Me.lbRsaldo.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbRsaldo.Tooltip = ""
        Me.lbRsaldo.UseMnemonic = False
        '
        'lbRtotale
        '
        Me.lbRtotale.BackColor = System.Drawing.Color.Transparent
        Me.lbRtotale.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRtotale.Location = New System.Drawing.Point(401, 143)
        Me.lbRtotale.Name = "lbRtotale"
        Me.lbRtotale.NTSDbField = ""
        Me.lbRtotale.Size = New System.Drawing.Size(68, 13)
        Me.lbRtotale.TabIndex = 206
        Me.lbRtotale.Text = "TOTALE"
        Me.lbRtotale.Tooltip = ""
        Me.lbRtotale.UseMnemonic = False
        '
        'lbRtotcred
        '
        Me.lbRtotcred.BackColor = System.Drawing.Color.Transparent
        Me.lbRtotcred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbRtotcred.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRtotcred.Location = New System.Drawing.Point(605, 142)
        Me.lbRtotcred.Name = "lbRtotcred"
        Me.lbRtotcred.NTSDbField = ""
        Me.lbRtotcred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRtotcred.Size = New System.Drawing.Size(124, 20)
        Me.lbRtotcred.TabIndex = 205
        Me.lbRtotcred.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbRtotcred.Tooltip = ""
        Me.lbRtotcred.UseMnemonic = False
        '
        'lbRtotdeb
        '
        Me.lbRtotdeb.BackColor = System.Drawing.Color.Transparent
        Me.lbRtotdeb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbRtotdeb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRtotdeb.Location = New System.Drawing.Point(475, 142)
        Me.lbRtotdeb.Name = "lbRtotdeb"
        Me.lbRtotdeb.NTSDbField = ""
        Me.lbRtotdeb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRtotdeb.Size = New System.Drawing.Size(124, 20)
        Me.lbRtotdeb.TabIndex = 204
        Me.lbRtotdeb.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbRtotdeb.Tooltip = ""
        Me.lbRtotdeb.UseMnemonic = False
        '
        'lbRnote
        '
        Me.lbRnote.BackColor = System.Drawing.Color.Transparent
        Me.lbRnote.Location = New System.Drawing.Point(865, 21)
        Me.lbRnote.Name = "lbRnote"
        Me.lbRnote.NTSDbField = ""
        Me.lbRnote.Size = New System.Drawing.Size(224, 38)
        Me.lbRnote.TabIndex = 203
        Me.lbRnote.Text = "Note"
        Me.lbRnote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbRnote.Tooltip = ""
        Me.lbRnote.UseMnemonic = False
        '
        'edRnote3
        '
        Me.edRnote3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edRnote3.Enabled = False
        Me.edRnote3.Location = New System.Drawing.Point(865, 119)
        Me.edRnote3.Name = "edRnote3"
        Me.edRnote3.NTSDbField = ""
        Me.edRnote3.NTSForzaVisZoom = False
        Me.edRnote3.NTSOldValue = ""
        Me.edRnote3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edRnote3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edRnote3.Properties.AutoHeight = False
        Me.edRnote3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edRnote3.Properties.MaxLength = 65536
        Me.edRnote3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edRnote3.Size = New System.Drawing.Size(227, 20)
        Me.edRnote3.TabIndex = 202
        '
        'edRnote2
        '
        Me.edRnote2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edRnote2.Enabled = False
        Me.edRnote2.Location = New System.Drawing.Point(865, 99)
        Me.edRnote2.Name = "edRnote2"
        Me.edRnote2.NTSDbField = ""
        Me.edRnote2.NTSForzaVisZoom = False
        Me.edRnote2.NTSOldValue = ""
        Me.edRnote2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edRnote2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edRnote2.Properties.AutoHeight = False
        Me.edRnote2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edRnote2.Properties.MaxLength = 65536
        Me.edRnote2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edRnote2.Size = New System.Drawing.Size(227, 20)
        Me.edRnote2.TabIndex = 201
        '
        'edRnote1
        '
        Me.edRnote1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edRnote1.Enabled = False
        Me.edRnote1.Location = New System.Drawing.Point(865, 79)
        Me.edRnote1.Name = "edRnote1"
        Me.edRnote1.NTSDbField = ""
        Me.edRnote1.NTSForzaVisZoom = False
        Me.edRnote1.NTSOldValue = ""
        Me.edRnote1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edRnote1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edRnote1.Properties.AutoHeight = False
        Me.edRnote1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edRnote1.Properties.MaxLength = 65536
        Me.edRnote1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edRnote1.Size = New System.Drawing.Size(227, 20)
        Me.edRnote1.TabIndex = 200
        '
        'edRnote0
        '
        Me.edRnote0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edRnote0.Enabled = False
        Me.edRnote0.Location = New System.Drawing.Point(865, 59)
        Me.edRnote0.Name = "edRnote0"
        Me.edRnote0.NTSDbField = ""
        Me.edRnote0.NTSForzaVisZoom = False
        Me.edRnote0.NTSOldValue = ""
        Me.edRnote0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edRnote0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edRnote0.Properties.AutoHeight = False
        Me.edRnote0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edRnote0.Properties.MaxLength = 65536
        Me.edRnote0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edRnote0.Size = New System.Drawing.Size(227, 20)
        Me.edRnote0.TabIndex = 199
        '
        'lbRProgr
        '
        Me.lbRProgr.BackColor = System.Drawing.Color.Transparent
        Me.lbRProgr.Location = New System.Drawing.Point(794, 21)
        Me.lbRProgr.Name = "lbRProgr"
        Me.lbRProgr.NTSDbField = ""
        Me.lbRProgr.Size = New System.Drawing.Size(65, 38)
        Me.lbRProgr.TabIndex = 198
        Me.lbRProgr.Text = "progr."
        Me.lbRProgr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbRProgr.Tooltip = ""
        Me.lbRProgr.UseMnemonic = False
        '
        'lbRProgr3
        '
        Me.lbRProgr3.BackColor = System.Drawing.Color.Transparent
        Me.lbRProgr3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbRProgr3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRProgr3.Location = New System.Drawing.Point(797, 121)
        Me.lbRProgr3.Name = "lbRProgr3"
        Me.lbRProgr3.NTSDbField = ""
        Me.lbRProgr3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRProgr3.Size = New System.Drawing.Size(62, 20)
        Me.lbRProgr3.TabIndex = 197
        Me.lbRProgr3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbRProgr3.Tooltip = ""
        Me.lbRProgr3.UseMnemonic = False
        '
        'lbRProgr2
        '
        Me.lbRProgr2.BackColor = System.Drawing.Color.Transparent
        Me.lbRProgr2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbRProgr2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRProgr2.Location = New System.Drawing.Point(797, 99)
        Me.lbRProgr2.Name = "lbRProgr2"
        Me.lbRProgr2.NTSDbField = ""
        Me.lbRProgr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRProgr2.Size = New System.Drawing.Size(62, 20)
        Me.lbRProgr2.TabIndex = 196
        Me.lbRProgr2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbRProgr2.Tooltip = ""
        Me.lbRProgr2.UseMnemonic = False
        '
        'lbRProgr1
        '
        Me.lbRProgr1.BackColor = System.Drawing.Color.Transparent
        Me.lbRProgr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbRProgr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRProgr1.Location = New System.Drawing.Point(797, 79)
        Me.lbRProgr1.Name = "lbRProgr1"
        Me.lbRProgr1.NTSDbField = ""
        Me.lbRProgr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRProgr1.Size = New System.Drawing.Size(62, 20)
        Me.lbRProgr1.TabIndex = 195
        Me.lbRProgr1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbRProgr1.Tooltip = ""
        Me.lbRProgr1.UseMnemonic = False
        '
        'lbRProgr0
        '
        Me.lbRProgr0.BackColor = System.Drawing.Color.Transparent
        Me.lbRProgr0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbRProgr0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRProgr0.Location = New System.Drawing.Point(797, 59)
        Me.lbRProgr0.Name = "lbRProgr0"
        Me.lbRProgr0.NTSDbField = ""
        Me.lbRProgr0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRProgr0.Size = New System.Drawing.Size(62, 20)
        Me.lbRProgr0.TabIndex = 194
        Me.lbRProgr0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbRProgr0.Tooltip = ""
        Me.lbRProgr0.UseMnemonic = False
        '
        'lbRcred
        '
        Me.lbRcred.BackColor = System.Drawing.Color.Transparent
        Me.lbRcred.Location = New System.Drawing.Point(595, 18)
        Me.lbRcred.Name = "lbRcred"
        Me.lbRcred.NTSDbField = ""
        Me.lbRcred.Size = New System.Drawing.Size(143, 38)
        Me.lbRcred.TabIndex = 193
        Me.lbRcred.Text = "Importi a credito compensati"
        Me.lbRcred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbRcred.Tooltip = ""
        Me.lbRcred.UseMnemonic = False
        '
        'edRcred3
        '
        Me.edRcred3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edRcred3.Enabled = False
        Me.edRcred3.Location = New System.Drawing.Point(605, 119)
        Me.edRcred3.Name = "edRcred3"
        Me.edRcred3.NTSDbField = ""
        Me.edRcred3.NTSFormat = "0"
        Me.edRcred3.NTSForzaVisZoom = False
        Me.edRcred3.NTSOldValue = ""
        Me.edRcred3.Properties.Appearance.Options.UseTextOptions = True
        Me.edRcred3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edRcred3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edRcred3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edRcred3.Properties.AutoHeight = False
        Me.edRcred3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edRcred3.Properties.MaxLength = 65536
        Me.edRcred3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edRcred3.Size = New System.Drawing.Size(124, 20)
        Me.edRcred3.TabIndex = 192
        '
        'edRcred2
        '
        Me.edRcred2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edRcred2.Enabled = False
        Me.edRcred2.Location = New System.Drawing.Point(605, 99)
        Me.edRcred2.Name = "edRcred2"
        Me.edRcred2.NTSDbField = ""
        Me.edRcred2.NTSFormat = "0"
        Me.edRcred2.NTSForzaVisZoom = False
        Me.edRcred2.NTSOldValue = ""
        Me.edRcred2.Properties.Appearance.Options.UseTextOptions = True
        Me.edRcred2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edRcred2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edRcred2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edRcred2.Properties.AutoHeight = False
        Me.edRcred2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edRcred2.Properties.MaxLength = 65536
        Me.edRcred2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edRcred2.Size = New System.Drawing.Size(124, 20)
        Me.edRcred2.TabIndex = 191
        '
        'edRcred1
        '
        Me.edRcred1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edRcred1.Enabled = False
        Me.edRcred1.Location = New System.Drawing.Point(605, 79)
        Me.edRcred1.Name = "edRcred1"
        Me.edRcred1.NTSDbField = ""
        Me.edRcred1.NTSFormat = "0"
        Me.edRcred1.NTSForzaVisZoom = False
        Me.edRcred1.NTSOldValue = ""
        Me.edRcred1.Properties.Appearance.Options.UseTextOptions = True
        Me.edRcred1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edRcred1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edRcred1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edRcred1.Properties.AutoHeight = False
        Me.edRcred1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edRcred1.Properties.MaxLength = 65536
        Me.edRcred1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edRcred1.Size = New System.Drawing.Size(124, 20)
        Me.edRcred1.TabIndex = 190
        '
        'edRcred0
        '
        Me.edRcred0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edRcred0.Enabled = False
        Me.edRcred0.Location = New System.Drawing.Point(605, 59)
        Me.edRcred0.Name = "edRcred0"
        Me.edRcred0.NTSDbField = ""
        Me.edRcred0.NTSFormat = "0"
        Me.edRcred0.NTSForzaVisZoom = False
        Me.edRcred0.NTSOldValue = ""
        Me.edRcred0.Properties.Appearance.Options.UseTextOptions = True
        Me.edRcred0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edRcred0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edRcred0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edRcred0.Properties.AutoHeight = False
        Me.edRcred0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edRcred0.Properties.MaxLength = 65536
        Me.edRcred0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edRcred0.Size = New System.Drawing.Size(124, 20)
    End Sub

End Class
