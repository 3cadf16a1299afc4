Imports System.Math
Imports System.Data.SqlClient

Imports SytaVan.CLN__STD
Imports SytaVan.CLE__STD
Imports SytaVan.CLU__STD
Imports SytaVan.CLD__STD
Imports SytaVan.CLDT__STD
Imports SytaVan.CLDU__STD
Imports SytaVan.CLR__STD
Imports System.ComponentModel
Imports SytaVan.CLNS__Enum

Imports SytaVan.UTLSTRNG
Imports DevExpress.XtraEditors

Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

#Region " Windows Form Designer generated code "

    Private Sub InitializeComponentPart8()


        '
        'edErate4
        '
        Me.edErate4.Properties.Appearance.Options.UseTextOptions = True
        Me.edErate4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edErate4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edErate4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edErate4.Properties.AutoHeight = False
        Me.edErate4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edErate4.Properties.MaxLength = 65536
        Me.edErate4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edErate4.Size = New System.Drawing.Size(77, 20)
        Me.edErate4.TabIndex = 113
        '
        'edErate3
        '
        Me.edErate3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edErate3.EditValue = ""
        Me.edErate3.Enabled = False
        Me.edErate3.Location = New System.Drawing.Point(245, 119)
        Me.edErate3.Name = "edErate3"
        Me.edErate3.NTSDbField = ""
        Me.edErate3.NTSForzaVisZoom = False
        Me.edErate3.NTSOldValue = ""
        Me.edErate3.Properties.Appearance.Options.UseTextOptions = True
        Me.edErate3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edErate3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edErate3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edErate3.Properties.AutoHeight = False
        Me.edErate3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edErate3.Properties.MaxLength = 65536
        Me.edErate3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edErate3.Size = New System.Drawing.Size(77, 20)
        Me.edErate3.TabIndex = 112
        '
        'edErate2
        '
        Me.edErate2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edErate2.EditValue = ""
        Me.edErate2.Enabled = False
        Me.edErate2.Location = New System.Drawing.Point(245, 99)
        Me.edErate2.Name = "edErate2"
        Me.edErate2.NTSDbField = ""
        Me.edErate2.NTSForzaVisZoom = False
        Me.edErate2.NTSOldValue = ""
        Me.edErate2.Properties.Appearance.Options.UseTextOptions = True
        Me.edErate2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edErate2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edErate2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edErate2.Properties.AutoHeight = False
        Me.edErate2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edErate2.Properties.MaxLength = 65536
        Me.edErate2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edErate2.Size = New System.Drawing.Size(77, 20)
        Me.edErate2.TabIndex = 111
        '
        'edErate1
        '
        Me.edErate1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edErate1.EditValue = ""
        Me.edErate1.Enabled = False
        Me.edErate1.Location = New System.Drawing.Point(245, 79)
        Me.edErate1.Name = "edErate1"
        Me.edErate1.NTSDbField = ""
        Me.edErate1.NTSForzaVisZoom = False
        Me.edErate1.NTSOldValue = ""
        Me.edErate1.Properties.Appearance.Options.UseTextOptions = True
        Me.edErate1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edErate1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edErate1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edErate1.Properties.AutoHeight = False
        Me.edErate1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edErate1.Properties.MaxLength = 65536
        Me.edErate1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edErate1.Size = New System.Drawing.Size(77, 20)
        Me.edErate1.TabIndex = 110
        '
        'edErate0
        '
        Me.edErate0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edErate0.EditValue = ""
        Me.edErate0.Enabled = False
        Me.edErate0.Location = New System.Drawing.Point(245, 59)
        Me.edErate0.Name = "edErate0"
        Me.edErate0.NTSDbField = ""
        Me.edErate0.NTSForzaVisZoom = False
        Me.edErate0.NTSOldValue = ""
        Me.edErate0.Properties.Appearance.Options.UseTextOptions = True
        Me.edErate0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edErate0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edErate0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edErate0.Properties.AutoHeight = False
        Me.edErate0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edErate0.Properties.MaxLength = 65536
        Me.edErate0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edErate0.Size = New System.Drawing.Size(77, 20)
        Me.edErate0.TabIndex = 109
        '
        'edEtrib5
        '
        Me.edEtrib5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEtrib5.Location = New System.Drawing.Point(162, 159)
        Me.edEtrib5.Name = "edEtrib5"
        Me.edEtrib5.NTSDbField = ""
        Me.edEtrib5.NTSForzaVisZoom = False
        Me.edEtrib5.NTSOldValue = ""
        Me.edEtrib5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEtrib5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEtrib5.Properties.AutoHeight = False
        Me.edEtrib5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEtrib5.Properties.MaxLength = 65536
        Me.edEtrib5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEtrib5.Size = New System.Drawing.Size(77, 20)
        Me.edEtrib5.TabIndex = 108
        '
        'edEtrib4
        '
        Me.edEtrib4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEtrib4.Location = New System.Drawing.Point(162, 139)
        Me.edEtrib4.Name = "edEtrib4"
        Me.edEtrib4.NTSDbField = ""
        Me.edEtrib4.NTSForzaVisZoom = False
        Me.edEtrib4.NTSOldValue = ""
        Me.edEtrib4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEtrib4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEtrib4.Properties.AutoHeight = False
        Me.edEtrib4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEtrib4.Properties.MaxLength = 65536
        Me.edEtrib4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEtrib4.Size = New System.Drawing.Size(77, 20)
        Me.edEtrib4.TabIndex = 107
        '
        'edEtrib3
        '
        Me.edEtrib3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEtrib3.Location = New System.Drawing.Point(162, 119)
        Me.edEtrib3.Name = "edEtrib3"
        Me.edEtrib3.NTSDbField = ""
        Me.edEtrib3.NTSForzaVisZoom = False
        Me.edEtrib3.NTSOldValue = ""
        Me.edEtrib3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEtrib3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEtrib3.Properties.AutoHeight = False
        Me.edEtrib3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEtrib3.Properties.MaxLength = 65536
        Me.edEtrib3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEtrib3.Size = New System.Drawing.Size(77, 20)
        Me.edEtrib3.TabIndex = 106
        '
        'edEtrib2
        '
        Me.edEtrib2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEtrib2.Location = New System.Drawing.Point(162, 99)
        Me.edEtrib2.Name = "edEtrib2"
        Me.edEtrib2.NTSDbField = ""
        Me.edEtrib2.NTSForzaVisZoom = False
        Me.edEtrib2.NTSOldValue = ""
        Me.edEtrib2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEtrib2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEtrib2.Properties.AutoHeight = False
        Me.edEtrib2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEtrib2.Properties.MaxLength = 65536
        Me.edEtrib2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEtrib2.Size = New System.Drawing.Size(77, 20)
        Me.edEtrib2.TabIndex = 105
        '
        'edEtrib1
        '
        Me.edEtrib1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEtrib1.Location = New System.Drawing.Point(162, 79)
        Me.edEtrib1.Name = "edEtrib1"
        Me.edEtrib1.NTSDbField = ""
        Me.edEtrib1.NTSForzaVisZoom = False
        Me.edEtrib1.NTSOldValue = ""
        Me.edEtrib1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEtrib1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEtrib1.Properties.AutoHeight = False
        Me.edEtrib1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEtrib1.Properties.MaxLength = 65536
        Me.edEtrib1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEtrib1.Size = New System.Drawing.Size(77, 20)
        Me.edEtrib1.TabIndex = 104
        '
        'edEtrib0
        '
        Me.edEtrib0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edEtrib0.Location = New System.Drawing.Point(162, 59)
        Me.edEtrib0.Name = "edEtrib0"
        Me.edEtrib0.NTSDbField = ""
        Me.edEtrib0.NTSForzaVisZoom = False
        Me.edEtrib0.NTSOldValue = ""
        Me.edEtrib0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edEtrib0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edEtrib0.Properties.AutoHeight = False
        Me.edEtrib0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edEtrib0.Properties.MaxLength = 65536
        Me.edEtrib0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edEtrib0.Size = New System.Drawing.Size(77, 20)
        Me.edEtrib0.TabIndex = 103
        '
        'lbSezioneErario
        '
        Me.lbSezioneErario.BackColor = System.Drawing.Color.LightSeaGreen
        Me.lbSezioneErario.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbSezioneErario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSezioneErario.ForeColor = System.Drawing.Color.White
        Me.lbSezioneErario.Location = New System.Drawing.Point(0, 0)
        Me.lbSezioneErario.Name = "lbSezioneErario"
        Me.lbSezioneErario.NTSDbField = ""
        Me.lbSezioneErario.Size = New System.Drawing.Size(1119, 18)
        Me.lbSezioneErario.TabIndex = 102
        Me.lbSezioneErario.Text = "SEZIONE ERARIO"
        Me.lbSezioneErario.Tooltip = ""
        Me.lbSezioneErario.UseMnemonic = False
        '
        'HScr1
        '
        Me.HScr1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScr1.Location = New System.Drawing.Point(0, 299)
        Me.HScr1.Name = "HScr1"
        Me.HScr1.Size = New System.Drawing.Size(813, 17)
        Me.HScr1.TabIndex = 217
        '
        'VScr1
        '
        Me.VScr1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScr1.Location = New System.Drawing.Point(813, 0)
        Me.VScr1.Name = "VScr1"
        Me.VScr1.Size = New System.Drawing.Size(17, 316)
        Me.VScr1.TabIndex = 114
        '
        'NtsTabPage2
        '
        Me.NtsTabPage2.AllowDrop = True
        Me.NtsTabPage2.Controls.Add(Me.pnCorpo2)
        Me.NtsTabPage2.Controls.Add(Me.HScr2)
        Me.NtsTabPage2.Controls.Add(Me.VScr2)
        Me.NtsTabPage2.Enable = True
        Me.NtsTabPage2.Name = "NtsTabPage2"
        Me.NtsTabPage2.Size = New System.Drawing.Size(830, 316)
        Me.NtsTabPage2.Text = "&2 - Regioni/Locali"
        '
        'pnCorpo2
        '
        Me.pnCorpo2.AllowDrop = True
        Me.pnCorpo2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnCorpo2.Appearance.Options.UseBackColor = True
        Me.pnCorpo2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnCorpo2.Controls.Add(Me.pnICI)
        Me.pnCorpo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnCorpo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCorpo2.Location = New System.Drawing.Point(0, 0)
        Me.pnCorpo2.Name = "pnCorpo2"
        Me.pnCorpo2.ShowCaption = False
        Me.pnCorpo2.Size = New System.Drawing.Size(813, 299)
        Me.pnCorpo2.TabIndex = 223
        '
        'pnICI
        '
        Me.pnICI.AllowDrop = True
        Me.pnICI.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnICI.Appearance.Options.UseBackColor = True
        Me.pnICI.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnICI.Controls.Add(Me.lbIciIdOperatore)
        Me.pnICI.Controls.Add(Me.edIciIdOperatore)
        Me.pnICI.Controls.Add(Me.lbLdetr)
        Me.pnICI.Controls.Add(Me.edLdetr)
        Me.pnICI.Controls.Add(Me.lbLnote)
        Me.pnICI.Controls.Add(Me.edLnote3)
        Me.pnICI.Controls.Add(Me.edLnote2)
        Me.pnICI.Controls.Add(Me.edLnote1)
        Me.pnICI.Controls.Add(Me.edLnote0)
        Me.pnICI.Controls.Add(Me.lbLsaldo1)
        Me.pnICI.Controls.Add(Me.lbLsaldo)
        Me.pnICI.Controls.Add(Me.lbLtotale)
        Me.pnICI.Controls.Add(Me.lbLtotcred)
        Me.pnICI.Controls.Add(Me.lbLtotdeb)
        Me.pnICI.Controls.Add(Me.lbLProgr)
        Me.pnICI.Controls.Add(Me.lbLProgr3)
        Me.pnICI.Controls.Add(Me.lbLProgr2)
        Me.pnICI.Controls.Add(Me.lbLProgr1)
        Me.pnICI.Controls.Add(Me.lbLProgr0)
        Me.pnICI.Controls.Add(Me.lbLcred)
        Me.pnICI.Controls.Add(Me.edLcred3)
        Me.pnICI.Controls.Add(Me.edLcred2)
        Me.pnICI.Controls.Add(Me.edLcred1)
        Me.pnICI.Controls.Add(Me.edLcred0)
        Me.pnICI.Controls.Add(Me.lbLdeb)
        Me.pnICI.Controls.Add(Me.edLdeb3)
        Me.pnICI.Controls.Add(Me.edLdeb2)
        Me.pnICI.Controls.Add(Me.edLdeb1)
        Me.pnICI.Controls.Add(Me.edLdeb0)
        Me.pnICI.Controls.Add(Me.lbLanno)
        Me.pnICI.Controls.Add(Me.edLanno3)
        Me.pnICI.Controls.Add(Me.edLanno2)
        Me.pnICI.Controls.Add(Me.edLanno1)
        Me.pnICI.Controls.Add(Me.edLanno0)
        Me.pnICI.Controls.Add(Me.edLrate3)
        Me.pnICI.Controls.Add(Me.lbLrate)
        Me.pnICI.Controls.Add(Me.edLrate2)
        Me.pnICI.Controls.Add(Me.edLrate1)
        Me.pnICI.Controls.Add(Me.edLrate0)
        Me.pnICI.Controls.Add(Me.lbLtrib)
        Me.pnICI.Controls.Add(Me.edLtrib3)
        Me.pnICI.Controls.Add(Me.edLtrib2)
        Me.pnICI.Controls.Add(Me.edLtrib1)
        Me.pnICI.Controls.Add(Me.edLtrib0)
        Me.pnICI.Controls.Add(Me.edLimm3)
        Me.pnICI.Controls.Add(Me.edLimm2)
        Me.pnICI.Controls.Add(Me.edLimm1)
        Me.pnICI.Controls.Add(Me.lbLimm)
        Me.pnICI.Controls.Add(Me.edLimm0)
        Me.pnICI.Controls.Add(Me.lbLsald)
        Me.pnICI.Controls.Add(Me.ckLsaldo3)
        Me.pnICI.Controls.Add(Me.ckLsaldo2)
        Me.pnICI.Controls.Add(Me.ckLsaldo1)
        Me.pnICI.Controls.Add(Me.ckLsaldo0)
        Me.pnICI.Controls.Add(Me.lbLacc)
        Me.pnICI.Controls.Add(Me.ckLacc3)
        Me.pnICI.Controls.Add(Me.ckLacc2)
        Me.pnICI.Controls.Add(Me.ckLacc1)
        Me.pnICI.Controls.Add(Me.ckLacc0)
        Me.pnICI.Controls.Add(Me.lbLvar)
        Me.pnICI.Controls.Add(Me.ckLvar3)
        Me.pnICI.Controls.Add(Me.ckLvar2)
        Me.pnICI.Controls.Add(Me.ckLvar1)
        Me.pnICI.Controls.Add(Me.ckLvar0)
        Me.pnICI.Controls.Add(Me.lbLrav)
        Me.pnICI.Controls.Add(Me.ckLrav3)
        Me.pnICI.Controls.Add(Me.ckLrav2)
        Me.pnICI.Controls.Add(Me.ckLrav1)
        Me.pnICI.Controls.Add(Me.ckLrav0)
        Me.pnICI.Controls.Add(Me.edLente3)
        Me.pnICI.Controls.Add(Me.edLente2)
        Me.pnICI.Controls.Add(Me.edLente1)
        Me.pnICI.Controls.Add(Me.lbLente)
        Me.pnICI.Controls.Add(Me.edLente0)
        Me.pnICI.Controls.Add(Me.lbSezioneICI)
        Me.pnICI.Controls.Add(Me.lbRsaldo1)
        Me.pnICI.Controls.Add(Me.lbRsaldo)
        Me.pnICI.Controls.Add(Me.lbRtotale)
        Me.pnICI.Controls.Add(Me.lbRtotcred)
        Me.pnICI.Controls.Add(Me.lbRtotdeb)
        Me.pnICI.Controls.Add(Me.lbRnote)
        Me.pnICI.Controls.Add(Me.edRnote3)
        Me.pnICI.Controls.Add(Me.edRnote2)
        Me.pnICI.Controls.Add(Me.edRnote1)
        Me.pnICI.Controls.Add(Me.edRnote0)
        Me.pnICI.Controls.Add(Me.lbRProgr)
        Me.pnICI.Controls.Add(Me.lbRProgr3)
        Me.pnICI.Controls.Add(Me.lbRProgr2)
        Me.pnICI.Controls.Add(Me.lbRProgr1)
        Me.pnICI.Controls.Add(Me.lbRProgr0)
        Me.pnICI.Controls.Add(Me.lbRcred)
        Me.pnICI.Controls.Add(Me.edRcred3)
        Me.pnICI.Controls.Add(Me.edRcred2)
        Me.pnICI.Controls.Add(Me.edRcred1)
        Me.pnICI.Controls.Add(Me.edRcred0)
        Me.pnICI.Controls.Add(Me.lbRdeb)
        Me.pnICI.Controls.Add(Me.edRdeb3)
        Me.pnICI.Controls.Add(Me.edRdeb2)
        Me.pnICI.Controls.Add(Me.edRdeb1)
        Me.pnICI.Controls.Add(Me.edRdeb0)
        Me.pnICI.Controls.Add(Me.lbRanno)
        Me.pnICI.Controls.Add(Me.edRanno3)
        Me.pnICI.Controls.Add(Me.edRanno2)
        Me.pnICI.Controls.Add(Me.edRanno1)
        Me.pnICI.Controls.Add(Me.edRanno0)
        Me.pnICI.Controls.Add(Me.edRrate3)
        Me.pnICI.Controls.Add(Me.lbRrate)
        Me.pnICI.Controls.Add(Me.edRrate2)
        Me.pnICI.Controls.Add(Me.edRrate1)
        Me.pnICI.Controls.Add(Me.edRrate0)
        Me.pnICI.Controls.Add(Me.lbRtrib)
        Me.pnICI.Controls.Add(Me.edRtrib3)
        Me.pnICI.Controls.Add(Me.edRtrib2)
        Me.pnICI.Controls.Add(Me.edRtrib1)
        Me.pnICI.Controls.Add(Me.edRtrib0)
        Me.pnICI.Controls.Add(Me.lbRreg)
        Me.pnICI.Controls.Add(Me.edRreg3)
        Me.pnICI.Controls.Add(Me.edRreg2)
        Me.pnICI.Controls.Add(Me.edRreg1)
        Me.pnICI.Controls.Add(Me.edRreg0)
        Me.pnICI.Controls.Add(Me.lbSezioneRegioni)
        Me.pnICI.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnICI.Location = New System.Drawing.Point(0, 0)
        Me.pnICI.Name = "pnICI"
        Me.pnICI.ShowCaption = False
        Me.pnICI.Size = New System.Drawing.Size(1119, 626)
        Me.pnICI.TabIndex = 220
        '
        'lbIciIdOperatore
        '
        Me.lbIciIdOperatore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbIciIdOperatore.AutoSize = True
        Me.lbIciIdOperatore.BackColor = System.Drawing.Color.LightSeaGreen
        Me.lbIciIdOperatore.Location = New System.Drawing.Point(602, 174)
        Me.lbIciIdOperatore.Name = "lbIciIdOperatore"
        Me.lbIciIdOperatore.NTSDbField = ""
        Me.lbIciIdOperatore.Size = New System.Drawing.Size(157, 13)
        Me.lbIciIdOperatore.TabIndex = 370
        Me.lbIciIdOperatore.Text = "IDENTIFICATIVO OPERAZIONE"
        Me.lbIciIdOperatore.Tooltip = ""
        Me.lbIciIdOperatore.UseMnemonic = False
        '
        'edIciIdOperatore
        '
        Me.edIciIdOperatore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edIciIdOperatore.Cursor = System.Windows.Forms.Cursors.Default
        Me.edIciIdOperatore.Location = New System.Drawing.Point(797, 171)
        Me.edIciIdOperatore.Name = "edIciIdOperatore"
        Me.edIciIdOperatore.NTSDbField = ""
        Me.edIciIdOperatore.NTSForzaVisZoom = False
        Me.edIciIdOperatore.NTSOldValue = ""
        Me.edIciIdOperatore.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edIciIdOperatore.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edIciIdOperatore.Properties.AutoHeight = False
        Me.edIciIdOperatore.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edIciIdOperatore.Properties.MaxLength = 65536
        Me.edIciIdOperatore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edIciIdOperatore.Size = New System.Drawing.Size(295, 20)
        Me.edIciIdOperatore.TabIndex = 369
        '
        'lbLdetr
        '
        Me.lbLdetr.BackColor = System.Drawing.Color.Transparent
        Me.lbLdetr.Location = New System.Drawing.Point(7, 331)
        Me.lbLdetr.Name = "lbLdetr"
        Me.lbLdetr.NTSDbField = ""
        Me.lbLdetr.Size = New System.Drawing.Size(192, 13)
        Me.lbLdetr.TabIndex = 281
        Me.lbLdetr.Text = "Detrazione ICI abitazione principale"
        Me.lbLdetr.Tooltip = ""
        Me.lbLdetr.UseMnemonic = False
        '
        'edLdetr
        '
        Me.edLdetr.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLdetr.Enabled = False
        Me.edLdetr.Location = New System.Drawing.Point(238, 328)
        Me.edLdetr.Name = "edLdetr"
        Me.edLdetr.NTSDbField = ""
        Me.edLdetr.NTSFormat = "0"
        Me.edLdetr.NTSForzaVisZoom = False
        Me.edLdetr.NTSOldValue = ""
        Me.edLdetr.Properties.Appearance.Options.UseTextOptions = True
        Me.edLdetr.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edLdetr.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLdetr.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLdetr.Properties.AutoHeight = False
        Me.edLdetr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLdetr.Properties.MaxLength = 65536
        Me.edLdetr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLdetr.Size = New System.Drawing.Size(124, 20)
        Me.edLdetr.TabIndex = 280
        '
        'lbLnote
        '
        Me.lbLnote.BackColor = System.Drawing.Color.Transparent
        Me.lbLnote.Location = New System.Drawing.Point(865, 192)
        Me.lbLnote.Name = "lbLnote"
        Me.lbLnote.NTSDbField = ""
        Me.lbLnote.Size = New System.Drawing.Size(224, 38)
        Me.lbLnote.TabIndex = 279
        Me.lbLnote.Text = "Note"
        Me.lbLnote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbLnote.Tooltip = ""
        Me.lbLnote.UseMnemonic = False
        '
        'edLnote3
        '
        Me.edLnote3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLnote3.Enabled = False
        Me.edLnote3.Location = New System.Drawing.Point(865, 290)
        Me.edLnote3.Name = "edLnote3"
        Me.edLnote3.NTSDbField = ""
        Me.edLnote3.NTSForzaVisZoom = False
        Me.edLnote3.NTSOldValue = ""
        Me.edLnote3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLnote3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLnote3.Properties.AutoHeight = False
        Me.edLnote3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLnote3.Properties.MaxLength = 65536
        Me.edLnote3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLnote3.Size = New System.Drawing.Size(227, 20)
        Me.edLnote3.TabIndex = 278
        '
        'edLnote2
        '
        Me.edLnote2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLnote2.Enabled = False
        Me.edLnote2.Location = New System.Drawing.Point(865, 270)
        Me.edLnote2.Name = "edLnote2"
        Me.edLnote2.NTSDbField = ""
        Me.edLnote2.NTSForzaVisZoom = False
        Me.edLnote2.NTSOldValue = ""
        Me.edLnote2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLnote2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLnote2.Properties.AutoHeight = False
        Me.edLnote2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLnote2.Properties.MaxLength = 65536
        Me.edLnote2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLnote2.Size = New System.Drawing.Size(227, 20)
        Me.edLnote2.TabIndex = 277
        '
        'edLnote1
        '
        Me.edLnote1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLnote1.Enabled = False
        Me.edLnote1.Location = New System.Drawing.Point(865, 250)
        Me.edLnote1.Name = "edLnote1"
        Me.edLnote1.NTSDbField = ""
        Me.edLnote1.NTSForzaVisZoom = False
        Me.edLnote1.NTSOldValue = ""
        Me.edLnote1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLnote1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLnote1.Properties.AutoHeight = False
        Me.edLnote1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLnote1.Properties.MaxLength = 65536
        Me.edLnote1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLnote1.Size = New System.Drawing.Size(227, 20)
        Me.edLnote1.TabIndex = 276
        '
        'edLnote0
        '
        Me.edLnote0.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLnote0.Enabled = False
        Me.edLnote0.Location = New System.Drawing.Point(865, 230)
        Me.edLnote0.Name = "edLnote0"
        Me.edLnote0.NTSDbField = ""
        Me.edLnote0.NTSForzaVisZoom = False
        Me.edLnote0.NTSOldValue = ""
        Me.edLnote0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLnote0.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLnote0.Properties.AutoHeight = False
        Me.edLnote0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLnote0.Properties.MaxLength = 65536
        Me.edLnote0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLnote0.Size = New System.Drawing.Size(227, 20)
        Me.edLnote0.TabIndex = 275
        '
        'lbLsaldo1
        '
        Me.lbLsaldo1.BackColor = System.Drawing.Color.Transparent
        Me.lbLsaldo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLsaldo1.Location = New System.Drawing.Point(735, 293)
        Me.lbLsaldo1.Name = "lbLsaldo1"
        Me.lbLsaldo1.NTSDbField = ""
        Me.lbLsaldo1.Size = New System.Drawing.Size(56, 13)
        Me.lbLsaldo1.TabIndex = 274
        Me.lbLsaldo1.Text = "SALDO"
        Me.lbLsaldo1.Tooltip = ""
        Me.lbLsaldo1.UseMnemonic = False
        '
        'lbLsaldo
        '
        Me.lbLsaldo.BackColor = System.Drawing.Color.Transparent
        Me.lbLsaldo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbLsaldo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLsaldo.Location = New System.Drawing.Point(735, 313)
        Me.lbLsaldo.Name = "lbLsaldo"
        Me.lbLsaldo.NTSDbField = ""
        Me.lbLsaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbLsaldo.Size = New System.Drawing.Size(124, 20)
        Me.lbLsaldo.TabIndex = 273
        Me.lbLsaldo.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbLsaldo.Tooltip = ""
        Me.lbLsaldo.UseMnemonic = False
        '
        'lbLtotale
        '
        Me.lbLtotale.BackColor = System.Drawing.Color.Transparent
        Me.lbLtotale.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLtotale.Location = New System.Drawing.Point(401, 314)
        Me.lbLtotale.Name = "lbLtotale"
        Me.lbLtotale.NTSDbField = ""
        Me.lbLtotale.Size = New System.Drawing.Size(68, 13)
        Me.lbLtotale.TabIndex = 272
        Me.lbLtotale.Text = "TOTALE"
        Me.lbLtotale.Tooltip = ""
        Me.lbLtotale.UseMnemonic = False
        '
        'lbLtotcred
        '
        Me.lbLtotcred.BackColor = System.Drawing.Color.Transparent
        Me.lbLtotcred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbLtotcred.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLtotcred.Location = New System.Drawing.Point(605, 313)
        Me.lbLtotcred.Name = "lbLtotcred"
        Me.lbLtotcred.NTSDbField = ""
        Me.lbLtotcred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbLtotcred.Size = New System.Drawing.Size(124, 20)
        Me.lbLtotcred.TabIndex = 271
        Me.lbLtotcred.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbLtotcred.Tooltip = ""
        Me.lbLtotcred.UseMnemonic = False
        '
        'lbLtotdeb
        '
        Me.lbLtotdeb.BackColor = System.Drawing.Color.Transparent
        Me.lbLtotdeb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbLtotdeb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLtotdeb.Location = New System.Drawing.Point(475, 313)
        Me.lbLtotdeb.Name = "lbLtotdeb"
        Me.lbLtotdeb.NTSDbField = ""
        Me.lbLtotdeb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbLtotdeb.Size = New System.Drawing.Size(124, 20)
        Me.lbLtotdeb.TabIndex = 270
        Me.lbLtotdeb.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbLtotdeb.Tooltip = ""
        Me.lbLtotdeb.UseMnemonic = False
        '
        'lbLProgr
        '
        Me.lbLProgr.BackColor = System.Drawing.Color.Transparent
        Me.lbLProgr.Location = New System.Drawing.Point(794, 192)
        Me.lbLProgr.Name = "lbLProgr"
        Me.lbLProgr.NTSDbField = ""
        Me.lbLProgr.Size = New System.Drawing.Size(65, 38)
        Me.lbLProgr.TabIndex = 269
        Me.lbLProgr.Text = "progr."
        Me.lbLProgr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLProgr.Tooltip = ""
        Me.lbLProgr.UseMnemonic = False
        '
        'lbLProgr3
        '
        Me.lbLProgr3.BackColor = System.Drawing.Color.Transparent
        Me.lbLProgr3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbLProgr3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

#End Region

End Class
