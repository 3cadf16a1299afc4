Partial Class FRMF4GEST
    Inherits FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Private Sub InitializeComponentPart11()
        edRcred0.TabIndex = 189
        lbRdeb.BackColor = System.Drawing.Color.Transparent
        lbRdeb.Location = New System.Drawing.Point(472, 18)
        lbRdeb.Name = "lbRdeb"
        lbRdeb.NTSDbField = ""
        lbRdeb.Size = New System.Drawing.Size(127, 38)
        lbRdeb.TabIndex = 188
        lbRdeb.Text = "Importi a debito versati"
        lbRdeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRdeb.Tooltip = ""
        lbRdeb.UseMnemonic = False
        edRdeb3.Cursor = System.Windows.Forms.Cursors.Default
        edRdeb3.Enabled = False
        edRdeb3.Location = New System.Drawing.Point(475, 119)
        edRdeb3.Name = "edRdeb3"
        edRdeb3.NTSDbField = ""
        edRdeb3.NTSFormat = "0"
        edRdeb3.NTSForzaVisZoom = False
        edRdeb3.NTSOldValue = ""
        edRdeb3.Properties.Appearance.Options.UseTextOptions = True
        edRdeb3.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Far
        edRdeb3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRdeb3.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRdeb3.Properties.AutoHeight = False
        edRdeb3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRdeb3.Properties.MaxLength = 65536
        edRdeb3.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRdeb3.Size = New System.Drawing.Size(124, 20)
        edRdeb3.TabIndex = 187
        edRdeb2.Cursor = System.Windows.Forms.Cursors.Default
        edRdeb2.Enabled = False
        edRdeb2.Location = New System.Drawing.Point(475, 99)
        edRdeb2.Name = "edRdeb2"
        edRdeb2.NTSDbField = ""
        edRdeb2.NTSFormat = "0"
        edRdeb2.NTSForzaVisZoom = False
        edRdeb2.NTSOldValue = ""
        edRdeb2.Properties.Appearance.Options.UseTextOptions = True
        edRdeb2.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Far
        edRdeb2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRdeb2.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRdeb2.Properties.AutoHeight = False
        edRdeb2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRdeb2.Properties.MaxLength = 65536
        edRdeb2.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRdeb2.Size = New System.Drawing.Size(124, 20)
        edRdeb2.TabIndex = 186
        edRdeb1.Cursor = System.Windows.Forms.Cursors.Default
        edRdeb1.Enabled = False
        edRdeb1.Location = New System.Drawing.Point(475, 79)
        edRdeb1.Name = "edRdeb1"
        edRdeb1.NTSDbField = ""
        edRdeb1.NTSFormat = "0"
        edRdeb1.NTSForzaVisZoom = False
        edRdeb1.NTSOldValue = ""
        edRdeb1.Properties.Appearance.Options.UseTextOptions = True
        edRdeb1.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Far
        edRdeb1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRdeb1.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRdeb1.Properties.AutoHeight = False
        edRdeb1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRdeb1.Properties.MaxLength = 65536
        edRdeb1.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRdeb1.Size = New System.Drawing.Size(124, 20)
        edRdeb1.TabIndex = 185
        edRdeb0.Cursor = System.Windows.Forms.Cursors.Default
        edRdeb0.Enabled = False
        edRdeb0.Location = New System.Drawing.Point(475, 59)
        edRdeb0.Name = "edRdeb0"
        edRdeb0.NTSDbField = ""
        edRdeb0.NTSFormat = "0"
        edRdeb0.NTSForzaVisZoom = False
        edRdeb0.NTSOldValue = ""
        edRdeb0.Properties.Appearance.Options.UseTextOptions = True
        edRdeb0.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Far
        edRdeb0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRdeb0.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRdeb0.Properties.AutoHeight = False
        edRdeb0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRdeb0.Properties.MaxLength = 65536
        edRdeb0.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRdeb0.Size = New System.Drawing.Size(124, 20)
        edRdeb0.TabIndex = 184
        lbRanno.BackColor = System.Drawing.Color.Transparent
        lbRanno.Location = New System.Drawing.Point(398, 18)
        lbRanno.Name = "lbRanno"
        lbRanno.NTSDbField = ""
        lbRanno.Size = New System.Drawing.Size(76, 38)
        lbRanno.TabIndex = 183
        lbRanno.Text = "Anno di riferimento"
        lbRanno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRanno.Tooltip = ""
        lbRanno.UseMnemonic = False
        edRanno3.Cursor = System.Windows.Forms.Cursors.Default
        edRanno3.Enabled = False
        edRanno3.Location = New System.Drawing.Point(404, 119)
        edRanno3.Name = "edRanno3"
        edRanno3.NTSDbField = ""
        edRanno3.NTSFormat = "0"
        edRanno3.NTSForzaVisZoom = False
        edRanno3.NTSOldValue = ""
        edRanno3.Properties.Appearance.Options.UseTextOptions = True
        edRanno3.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Far
        edRanno3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRanno3.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRanno3.Properties.AutoHeight = False
        edRanno3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRanno3.Properties.MaxLength = 65536
        edRanno3.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRanno3.Size = New System.Drawing.Size(65, 20)
        edRanno3.TabIndex = 182
        edRanno2.Cursor = System.Windows.Forms.Cursors.Default
        edRanno2.Enabled = False
        edRanno2.Location = New System.Drawing.Point(404, 99)
        edRanno2.Name = "edRanno2"
        edRanno2.NTSDbField = ""
        edRanno2.NTSFormat = "0"
        edRanno2.NTSForzaVisZoom = False
        edRanno2.NTSOldValue = ""
        edRanno2.Properties.Appearance.Options.UseTextOptions = True
        edRanno2.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Far
        edRanno2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRanno2.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRanno2.Properties.AutoHeight = False
        edRanno2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRanno2.Properties.MaxLength = 65536
        edRanno2.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRanno2.Size = New System.Drawing.Size(65, 20)
        edRanno2.TabIndex = 181
        edRanno1.Cursor = System.Windows.Forms.Cursors.Default
        edRanno1.Enabled = False
        edRanno1.Location = New System.Drawing.Point(404, 79)
        edRanno1.Name = "edRanno1"
        edRanno1.NTSDbField = ""
        edRanno1.NTSFormat = "0"
        edRanno1.NTSForzaVisZoom = False
        edRanno1.NTSOldValue = ""
        edRanno1.Properties.Appearance.Options.UseTextOptions = True
        edRanno1.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Far
        edRanno1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRanno1.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRanno1.Properties.AutoHeight = False
        edRanno1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRanno1.Properties.MaxLength = 65536
        edRanno1.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRanno1.Size = New System.Drawing.Size(65, 20)
        edRanno1.TabIndex = 180
        edRanno0.Cursor = System.Windows.Forms.Cursors.Default
        edRanno0.Enabled = False
        edRanno0.Location = New System.Drawing.Point(404, 59)
        edRanno0.Name = "edRanno0"
        edRanno0.NTSDbField = ""
        edRanno0.NTSFormat = "0"
        edRanno0.NTSForzaVisZoom = False
        edRanno0.NTSOldValue = ""
        edRanno0.Properties.Appearance.Options.UseTextOptions = True
        edRanno0.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Far
        edRanno0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRanno0.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRanno0.Properties.AutoHeight = False
        edRanno0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRanno0.Properties.MaxLength = 65536
        edRanno0.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRanno0.Size = New System.Drawing.Size(65, 20)
        edRanno0.TabIndex = 179
        edRrate3.Cursor = System.Windows.Forms.Cursors.Default
        edRrate3.EditValue = ""
        edRrate3.Enabled = False
        edRrate3.Location = New System.Drawing.Point(322, 119)
        edRrate3.Name = "edRrate3"
        edRrate3.NTSDbField = ""
        edRrate3.NTSForzaVisZoom = False
        edRrate3.NTSOldValue = ""
        edRrate3.Properties.Appearance.Options.UseTextOptions = True
        edRrate3.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Center
        edRrate3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRrate3.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRrate3.Properties.AutoHeight = False
        edRrate3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRrate3.Properties.MaxLength = 65536
        edRrate3.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRrate3.Size = New System.Drawing.Size(77, 20)
        edRrate3.TabIndex = 178
        lbRrate.BackColor = System.Drawing.Color.Transparent
        lbRrate.Location = New System.Drawing.Point(312, 18)
        lbRrate.Name = "lbRrate"
        lbRrate.NTSDbField = ""
        lbRrate.Size = New System.Drawing.Size(95, 38)
        lbRrate.TabIndex = 177
        lbRrate.Text = "Rateazione"
        lbRrate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRrate.Tooltip = ""
        lbRrate.UseMnemonic = False
        edRrate2.Cursor = System.Windows.Forms.Cursors.Default
        edRrate2.EditValue = ""
        edRrate2.Enabled = False
        edRrate2.Location = New System.Drawing.Point(322, 99)
        edRrate2.Name = "edRrate2"
        edRrate2.NTSDbField = ""
        edRrate2.NTSForzaVisZoom = False
        edRrate2.NTSOldValue = ""
        edRrate2.Properties.Appearance.Options.UseTextOptions = True
        edRrate2.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Center
        edRrate2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRrate2.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRrate2.Properties.AutoHeight = False
        edRrate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRrate2.Properties.MaxLength = 65536
        edRrate2.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRrate2.Size = New System.Drawing.Size(77, 20)
        edRrate2.TabIndex = 176
        edRrate1.Cursor = System.Windows.Forms.Cursors.Default
        edRrate1.EditValue = ""
        edRrate1.Enabled = False
        edRrate1.Location = New System.Drawing.Point(322, 79)
        edRrate1.Name = "edRrate1"
        edRrate1.NTSDbField = ""
        edRrate1.NTSForzaVisZoom = False
        edRrate1.NTSOldValue = ""
        edRrate1.Properties.Appearance.Options.UseTextOptions = True
        edRrate1.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Center
        edRrate1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRrate1.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRrate1.Properties.AutoHeight = False
        edRrate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRrate1.Properties.MaxLength = 65536
        edRrate1.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRrate1.Size = New System.Drawing.Size(77, 20)
        edRrate1.TabIndex = 175
        edRrate0.Cursor = System.Windows.Forms.Cursors.Default
        edRrate0.EditValue = ""
        edRrate0.Enabled = False
        edRrate0.Location = New System.Drawing.Point(322, 59)
        edRrate0.Name = "edRrate0"
        edRrate0.NTSDbField = ""
        edRrate0.NTSForzaVisZoom = False
        edRrate0.NTSOldValue = ""
        edRrate0.Properties.Appearance.Options.UseTextOptions = True
        edRrate0.Properties.Appearance.TextOptions.HAlignment = Global.DevExpress.Utils.HorzAlignment.Center
        edRrate0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRrate0.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRrate0.Properties.AutoHeight = False
        edRrate0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRrate0.Properties.MaxLength = 65536
        edRrate0.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRrate0.Size = New System.Drawing.Size(77, 20)
        edRrate0.TabIndex = 174
        lbRtrib.BackColor = System.Drawing.Color.Transparent
        lbRtrib.Location = New System.Drawing.Point(235, 18)
        lbRtrib.Name = "lbRtrib"
        lbRtrib.NTSDbField = ""
        lbRtrib.Size = New System.Drawing.Size(80, 38)
        lbRtrib.TabIndex = 173
        lbRtrib.Text = "Codice tributo"
        lbRtrib.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRtrib.Tooltip = ""
        lbRtrib.UseMnemonic = False
        edRtrib3.Cursor = System.Windows.Forms.Cursors.Default
        edRtrib3.Location = New System.Drawing.Point(238, 119)
        edRtrib3.Name = "edRtrib3"
        edRtrib3.NTSDbField = ""
        edRtrib3.NTSForzaVisZoom = False
        edRtrib3.NTSOldValue = ""
        edRtrib3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRtrib3.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRtrib3.Properties.AutoHeight = False
        edRtrib3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRtrib3.Properties.MaxLength = 65536
        edRtrib3.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRtrib3.Size = New System.Drawing.Size(77, 20)
        edRtrib3.TabIndex = 172
        edRtrib2.Cursor = System.Windows.Forms.Cursors.Default
        edRtrib2.Location = New System.Drawing.Point(238, 99)
        edRtrib2.Name = "edRtrib2"
        edRtrib2.NTSDbField = ""
        edRtrib2.NTSForzaVisZoom = False
        edRtrib2.NTSOldValue = ""
        edRtrib2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRtrib2.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRtrib2.Properties.AutoHeight = False
        edRtrib2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRtrib2.Properties.MaxLength = 65536
        edRtrib2.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRtrib2.Size = New System.Drawing.Size(77, 20)
        edRtrib2.TabIndex = 171
        edRtrib1.Cursor = System.Windows.Forms.Cursors.Default
        edRtrib1.Location = New System.Drawing.Point(238, 79)
        edRtrib1.Name = "edRtrib1"
        edRtrib1.NTSDbField = ""
        edRtrib1.NTSForzaVisZoom = False
        edRtrib1.NTSOldValue = ""
        edRtrib1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRtrib1.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRtrib1.Properties.AutoHeight = False
        edRtrib1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRtrib1.Properties.MaxLength = 65536
        edRtrib1.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRtrib1.Size = New System.Drawing.Size(77, 20)
        edRtrib1.TabIndex = 170
        edRtrib0.Cursor = System.Windows.Forms.Cursors.Default
        edRtrib0.Location = New System.Drawing.Point(238, 59)
        edRtrib0.Name = "edRtrib0"
        edRtrib0.NTSDbField = ""
        edRtrib0.NTSForzaVisZoom = False
        edRtrib0.NTSOldValue = ""
        edRtrib0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRtrib0.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRtrib0.Properties.AutoHeight = False
        edRtrib0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRtrib0.Properties.MaxLength = 65536
        edRtrib0.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRtrib0.Size = New System.Drawing.Size(77, 20)
        edRtrib0.TabIndex = 169
        lbRreg.BackColor = System.Drawing.Color.Transparent
        lbRreg.Location = New System.Drawing.Point(6, 18)
        lbRreg.Name = "lbRreg"
        lbRreg.NTSDbField = ""
        lbRreg.Size = New System.Drawing.Size(54, 38)
        lbRreg.TabIndex = 168
        lbRreg.Text = "Codice regione"
        lbRreg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRreg.Tooltip = ""
        lbRreg.UseMnemonic = False
        edRreg3.Cursor = System.Windows.Forms.Cursors.Default
        edRreg3.Enabled = False
        edRreg3.Location = New System.Drawing.Point(9, 119)
        edRreg3.Name = "edRreg3"
        edRreg3.NTSDbField = ""
        edRreg3.NTSForzaVisZoom = False
        edRreg3.NTSOldValue = ""
        edRreg3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRreg3.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRreg3.Properties.AutoHeight = False
        edRreg3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRreg3.Properties.MaxLength = 65536
        edRreg3.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRreg3.Size = New System.Drawing.Size(43, 20)
        edRreg3.TabIndex = 167
        edRreg2.Cursor = System.Windows.Forms.Cursors.Default
        edRreg2.Enabled = False
        edRreg2.Location = New System.Drawing.Point(9, 99)
        edRreg2.Name = "edRreg2"
        edRreg2.NTSDbField = ""
        edRreg2.NTSForzaVisZoom = False
        edRreg2.NTSOldValue = ""
        edRreg2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRreg2.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRreg2.Properties.AutoHeight = False
        edRreg2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRreg2.Properties.MaxLength = 65536
        edRreg2.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRreg2.Size = New System.Drawing.Size(43, 20)
        edRreg2.TabIndex = 166
        edRreg1.Cursor = System.Windows.Forms.Cursors.Default
        edRreg1.Enabled = False
        edRreg1.Location = New System.Drawing.Point(9, 79)
        edRreg1.Name = "edRreg1"
        edRreg1.NTSDbField = ""
        edRreg1.NTSForzaVisZoom = False
        edRreg1.NTSOldValue = ""
        edRreg1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRreg1.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRreg1.Properties.AutoHeight = False
        edRreg1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRreg1.Properties.MaxLength = 65536
        edRreg1.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRreg1.Size = New System.Drawing.Size(43, 20)
        edRreg1.TabIndex = 165
        edRreg0.Cursor = System.Windows.Forms.Cursors.Default
        edRreg0.Enabled = False
        edRreg0.Location = New System.Drawing.Point(9, 59)
        edRreg0.Name = "edRreg0"
        edRreg0.NTSDbField = ""
        edRreg0.NTSForzaVisZoom = False
        edRreg0.NTSOldValue = ""
        edRreg0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edRreg0.Properties.AppearanceDisabled.Options.UseForeColor = True
        edRreg0.Properties.AutoHeight = False
        edRreg0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edRreg0.Properties.MaxLength = 65536
        edRreg0.RightToLeft = System.Windows.Forms.RightToLeft.No
        edRreg0.Size = New System.Drawing.Size(43, 20)
        edRreg0.TabIndex = 164
        lbSezioneRegioni.BackColor = System.Drawing.Color.LightSeaGreen
        lbSezioneRegioni.Dock = System.Windows.Forms.DockStyle.Top
        lbSezioneRegioni.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbSezioneRegioni.ForeColor = System.Drawing.Color.White
        lbSezioneRegioni.Location = New System.Drawing.Point(0, 0)
        lbSezioneRegioni.Name = "lbSezioneRegioni"
        lbSezioneRegioni.NTSDbField = ""
        lbSezioneRegioni.Size = New System.Drawing.Size(1119, 18)
        lbSezioneRegioni.TabIndex = 163
        lbSezioneRegioni.Text = "SEZIONE REGIONI"
        lbSezioneRegioni.Tooltip = ""
        lbSezioneRegioni.UseMnemonic = False
        HScr2.Dock = System.Windows.Forms.DockStyle.Bottom
        HScr2.Location = New System.Drawing.Point(0, 299)
        HScr2.Name = "HScr2"
        HScr2.Size = New System.Drawing.Size(813, 17)
        HScr2.TabIndex = 222
        VScr2.Dock = System.Windows.Forms.DockStyle.Right
        VScr2.Location = New System.Drawing.Point(813, 0)
        VScr2.Name = "VScr2"
        VScr2.Size = New System.Drawing.Size(17, 316)
        VScr2.TabIndex = 221
        NtsTabPage3.AllowDrop = True
        NtsTabPage3.Controls.Add(Me.pnPanel3)
        NtsTabPage3.Enable = True
        NtsTabPage3.Name = "NtsTabPage3"
        NtsTabPage3.Size = New System.Drawing.Size(830, 316)
        NtsTabPage3.Text = "&4 - Varie"
        pnPanel3.AllowDrop = True
        pnPanel3.Appearance.BackColor = System.Drawing.Color.Transparent
        pnPanel3.Appearance.Options.UseBackColor = True
        pnPanel3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        pnPanel3.Controls.Add(Me.edIderede)
        pnPanel3.Controls.Add(Me.edCferede)
        pnPanel3.Controls.Add(Me.lbCferede)
        pnPanel3.Controls.Add(Me.ckErede)
        pnPanel3.Controls.Add(Me.ckImpnonsol)
        pnPanel3.Cursor = System.Windows.Forms.Cursors.Default
        pnPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        pnPanel3.Location = New System.Drawing.Point(0, 0)
        pnPanel3.Name = "pnPanel3"
        pnPanel3.ShowCaption = False
        pnPanel3.Size = New System.Drawing.Size(830, 316)
        pnPanel3.TabIndex = 103
        edIderede.Cursor = System.Windows.Forms.Cursors.Default
        edIderede.Location = New System.Drawing.Point(521, 65)
        edIderede.Name = "edIderede"
        edIderede.NTSDbField = ""
        edIderede.NTSForzaVisZoom = False
        edIderede.NTSOldValue = ""
        edIderede.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edIderede.Properties.AppearanceDisabled.Options.UseForeColor = True
        edIderede.Properties.AutoHeight = False
        edIderede.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edIderede.Properties.MaxLength = 65536
        edIderede.RightToLeft = System.Windows.Forms.RightToLeft.No
        edIderede.Size = New System.Drawing.Size(54, 20)
        edIderede.TabIndex = 117
        edCferede.Cursor = System.Windows.Forms.Cursors.Default
        edCferede.Location = New System.Drawing.Point(271, 65)
        edCferede.Name = "edCferede"
        edCferede.NTSDbField = ""
        edCferede.NTSForzaVisZoom = False
        edCferede.NTSOldValue = ""
        edCferede.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        edCferede.Properties.AppearanceDisabled.Options.UseForeColor = True
        edCferede.Properties.AutoHeight = False
        edCferede.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        edCferede.Properties.MaxLength = 65536
        edCferede.RightToLeft = System.Windows.Forms.RightToLeft.No
        edCferede.Size = New System.Drawing.Size(244, 20)
        edCferede.TabIndex = 116
        lbCferede.AutoSize = True
        lbCferede.BackColor = System.Drawing.Color.Transparent
        lbCferede.Location = New System.Drawing.Point(18, 68)
        lbCferede.Name = "lbCferede"
        lbCferede.NTSDbField = ""
        lbCferede.Size = New System.Drawing.Size(199, 13)
        lbCferede.TabIndex = 114
        lbCferede.Text = "Codice fiscale/ID coobbligato, erede, ..."
        lbCferede.Tooltip = ""
        lbCferede.UseMnemonic = False
        ckErede.Cursor = System.Windows.Forms.Cursors.Default
        ckErede.Location = New System.Drawing.Point(21, 41)
        ckErede.Name = "ckErede"
        ckErede.NTSCheckValue = "S"
        ckErede.NTSUnCheckValue = "N"
        ckErede.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        ckErede.Properties.Appearance.Options.UseBackColor = True
        ckErede.Properties.AutoHeight = False
        ckErede.Properties.Caption = "Erede, genitore, tutore, curatore fallimentare"
        ckErede.Size = New System.Drawing.Size(250, 18)
        ckErede.TabIndex = 113
        ckImpnonsol.Cursor = System.Windows.Forms.Cursors.Default
        ckImpnonsol.Location = New System.Drawing.Point(21, 17)
        ckImpnonsol.Name = "ckImpnonsol"
        ckImpnonsol.NTSCheckValue = "S"
        ckImpnonsol.NTSUnCheckValue = "N"
        ckImpnonsol.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        ckImpnonsol.Properties.Appearance.Options.UseBackColor = True
        ckImpnonsol.Properties.AutoHeight = False
        ckImpnonsol.Properties.Caption = "Anno imposta non solare"
        ckImpnonsol.Size = New System.Drawing.Size(145, 18)
        ckImpnonsol.TabIndex = 112
        lbDestrib.AutoSize = True
        lbDestrib.BackColor = System.Drawing.Color.Transparent
        lbDestrib.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbDestrib.ForeColor = System.Drawing.Color.DeepPink
        lbDestrib.Location = New System.Drawing.Point(550, 9)
        lbDestrib.Name = "lbDestrib"
        lbDestrib.NTSDbField = ""
        lbDestrib.Size = New System.Drawing.Size(74, 13)
        lbDestrib.TabIndex = 116
        lbDestrib.Text = "IVA mensile"
        lbDestrib.Tooltip = ""
        lbDestrib.UseMnemonic = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(839, 518)
        Me.Controls.Add(Me.lbDestrib)
        Me.Controls.Add(Me.pnBottom)
        Me.Controls.Add(Me.pnTop)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(0, 30)
        Me.Name = "FRMF4GEST"
        Me.Text = "GESTIONE MODELLO F24"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnTop.ResumeLayout(False)
        Me.pnTop.PerformLayout()
        CType(Me.fmTopLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmTopLeft.ResumeLayout(False)
        Me.fmTopLeft.PerformLayout()
        CType(Me.edDatpag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edDatscad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmDefinitiva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmDefinitiva.ResumeLayout(False)
        Me.fmDefinitiva.PerformLayout()
    End Sub

End Class
