Imports SytaVan.CEnumerator
Imports SytaVan.CLN__STR
Imports SytaVan.CFdB
Imports SytaVan.CGridSheet
Imports SytaVan.CFImport
Imports SytaVan.CFExport
Imports SytaVan.CConst
Imports SytaVan.COggetto

Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

#Region " Windows Form Designer generated code "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
	Private Sub InitializeComponentPart5()
		Me.edNnote0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edNnote0.Size = New System.Drawing.Size(227, 20)
		Me.edNnote0.TabIndex = 328
		Me.lbNsaldo1.BackColor = System.Drawing.Color.Transparent
		Me.lbNsaldo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbNsaldo1.Location = New System.Drawing.Point(736, 104)
		Me.lbNsaldo1.Name = "lbNsaldo1"
		Me.lbNsaldo1.NTSDbField = ""
		Me.lbNsaldo1.Size = New System.Drawing.Size(56, 13)
		Me.lbNsaldo1.TabIndex = 326
		Me.lbNsaldo1.Text = "SALDO"
		Me.lbNsaldo1.Tooltip = ""
		Me.lbNsaldo1.UseMnemonic = False
		Me.lbNtotale.BackColor = System.Drawing.Color.Transparent
		Me.lbNtotale.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbNtotale.Location = New System.Drawing.Point(402, 125)
		Me.lbNtotale.Name = "lbNtotale"
		Me.lbNtotale.NTSDbField = ""
		Me.lbNtotale.Size = New System.Drawing.Size(68, 13)
		Me.lbNtotale.TabIndex = 327
		Me.lbNtotale.Text = "TOTALE"
		Me.lbNtotale.Tooltip = ""
		Me.lbNtotale.UseMnemonic = False
		Me.NtsTabPage1.AllowDrop = True
		Me.NtsTabPage1.Controls.Add(Me.pnCorpo1)
		Me.NtsTabPage1.Controls.Add(Me.HScr1)
		Me.NtsTabPage1.Controls.Add(Me.VScr1)
		Me.NtsTabPage1.Enable = True
		Me.NtsTabPage1.Name = "NtsTabPage1"
		Me.NtsTabPage1.Size = New System.Drawing.Size(830, 316)
		Me.NtsTabPage1.Text = "&1- Erario/INPS"
		Me.pnCorpo1.AllowDrop = True
		Me.pnCorpo1.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.pnCorpo1.Appearance.Options.UseBackColor = True
		Me.pnCorpo1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.pnCorpo1.Controls.Add(Me.pnErario)
		Me.pnCorpo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.pnCorpo1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnCorpo1.Location = New System.Drawing.Point(0, 0)
		Me.pnCorpo1.Name = "pnCorpo1"
		Me.pnCorpo1.ShowCaption = False
		Me.pnCorpo1.Size = New System.Drawing.Size(813, 299)
		Me.pnCorpo1.TabIndex = 116
		Me.pnErario.AllowDrop = True
		Me.pnErario.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.pnErario.Appearance.Options.UseBackColor = True
		Me.pnErario.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.pnErario.Controls.Add(Me.lbIsaldo1)
		Me.pnErario.Controls.Add(Me.lbIsaldo)
		Me.pnErario.Controls.Add(Me.lbItotale)
		Me.pnErario.Controls.Add(Me.lbItotcred)
		Me.pnErario.Controls.Add(Me.lbItotdeb)
		Me.pnErario.Controls.Add(Me.lbInote)
		Me.pnErario.Controls.Add(Me.edInote3)
		Me.pnErario.Controls.Add(Me.edInote2)
		Me.pnErario.Controls.Add(Me.edInote1)
		Me.pnErario.Controls.Add(Me.edInote0)
		Me.pnErario.Controls.Add(Me.lbIprogr)
		Me.pnErario.Controls.Add(Me.lbIprogr3)
		Me.pnErario.Controls.Add(Me.lbIprogr2)
		Me.pnErario.Controls.Add(Me.lbIprogr1)
		Me.pnErario.Controls.Add(Me.lbIprogr0)
		Me.pnErario.Controls.Add(Me.lbIcred)
		Me.pnErario.Controls.Add(Me.edIcred3)
		Me.pnErario.Controls.Add(Me.edIcred2)
		Me.pnErario.Controls.Add(Me.edIcred1)
		Me.pnErario.Controls.Add(Me.edIcred0)
		Me.pnErario.Controls.Add(Me.lbIdeb)
		Me.pnErario.Controls.Add(Me.edIdeb3)
		Me.pnErario.Controls.Add(Me.edIdeb2)
		Me.pnErario.Controls.Add(Me.edIdeb1)
		Me.pnErario.Controls.Add(Me.edIdeb0)
		Me.pnErario.Controls.Add(Me.edIannoA3)
		Me.pnErario.Controls.Add(Me.edIannoA2)
		Me.pnErario.Controls.Add(Me.edIannoA1)
		Me.pnErario.Controls.Add(Me.edIannoA0)
		Me.pnErario.Controls.Add(Me.lbIannoA)
		Me.pnErario.Controls.Add(Me.lbIannoDa)
		Me.pnErario.Controls.Add(Me.lbIanno)
		Me.pnErario.Controls.Add(Me.edIannoDA3)
		Me.pnErario.Controls.Add(Me.edIannoDA2)
		Me.pnErario.Controls.Add(Me.edIannoDA1)
		Me.pnErario.Controls.Add(Me.edIannoDA0)
		Me.pnErario.Controls.Add(Me.lbImatr)
		Me.pnErario.Controls.Add(Me.edImatr3)
		Me.pnErario.Controls.Add(Me.edImatr2)
		Me.pnErario.Controls.Add(Me.edImatr1)
		Me.pnErario.Controls.Add(Me.edImatr0)
		Me.pnErario.Controls.Add(Me.edItrib3)
		Me.pnErario.Controls.Add(Me.edItrib2)
		Me.pnErario.Controls.Add(Me.edItrib1)
		Me.pnErario.Controls.Add(Me.lbItrib)
		Me.pnErario.Controls.Add(Me.edItrib0)
		Me.pnErario.Controls.Add(Me.edIsede3)
		Me.pnErario.Controls.Add(Me.edIsede2)
		Me.pnErario.Controls.Add(Me.edIsede1)
		Me.pnErario.Controls.Add(Me.lbIsede)
		Me.pnErario.Controls.Add(Me.edIsede0)
		Me.pnErario.Controls.Add(Me.lbSezioneINPS)
		Me.pnErario.Controls.Add(Me.lbEatto)
		Me.pnErario.Controls.Add(Me.edEatto)
		Me.pnErario.Controls.Add(Me.edEuff)
		Me.pnErario.Controls.Add(Me.lbEuff)
		Me.pnErario.Controls.Add(Me.lbEnote)
		Me.pnErario.Controls.Add(Me.edEnote5)
		Me.pnErario.Controls.Add(Me.edEnote4)
		Me.pnErario.Controls.Add(Me.edEnote3)
		Me.pnErario.Controls.Add(Me.edEnote2)
		Me.pnErario.Controls.Add(Me.edEnote1)
		Me.pnErario.Controls.Add(Me.edEnote0)
		Me.pnErario.Controls.Add(Me.lbEsaldo1)
		Me.pnErario.Controls.Add(Me.lbEsaldo)
		Me.pnErario.Controls.Add(Me.lbEprogr)
		Me.pnErario.Controls.Add(Me.lbEprogr5)
		Me.pnErario.Controls.Add(Me.lbEprogr4)
		Me.pnErario.Controls.Add(Me.lbEprogr3)
		Me.pnErario.Controls.Add(Me.lbEprogr2)
		Me.pnErario.Controls.Add(Me.lbEprogr1)
		Me.pnErario.Controls.Add(Me.lbEprogr0)
		Me.pnErario.Controls.Add(Me.lbEtotale)
		Me.pnErario.Controls.Add(Me.lbEtotcred)
		Me.pnErario.Controls.Add(Me.lbEtotdeb)
		Me.pnErario.Controls.Add(Me.edEcred)
		Me.pnErario.Controls.Add(Me.edEcred5)
		Me.pnErario.Controls.Add(Me.edEcred4)
		Me.pnErario.Controls.Add(Me.edEcred3)
		Me.pnErario.Controls.Add(Me.edEcred2)
		Me.pnErario.Controls.Add(Me.edEcred1)
		Me.pnErario.Controls.Add(Me.edEcred0)
		Me.pnErario.Controls.Add(Me.lbEdeb)
		Me.pnErario.Controls.Add(Me.edEdeb5)
		Me.pnErario.Controls.Add(Me.edEdeb4)
		Me.pnErario.Controls.Add(Me.edEdeb3)
		Me.pnErario.Controls.Add(Me.edEdeb2)
		Me.pnErario.Controls.Add(Me.edEdeb1)
		Me.pnErario.Controls.Add(Me.edEdeb0)
		Me.pnErario.Controls.Add(Me.lbEanno)
		Me.pnErario.Controls.Add(Me.lbErate)
		Me.pnErario.Controls.Add(Me.lbDescrErario)
		Me.pnErario.Controls.Add(Me.lbEtrib)
		Me.pnErario.Controls.Add(Me.edEanno5)
		Me.pnErario.Controls.Add(Me.edEanno4)
		Me.pnErario.Controls.Add(Me.edEanno3)
		Me.pnErario.Controls.Add(Me.edEanno2)
		Me.pnErario.Controls.Add(Me.edEanno1)
		Me.pnErario.Controls.Add(Me.edEanno0)
		Me.pnErario.Controls.Add(Me.edErate5)
		Me.pnErario.Controls.Add(Me.edErate4)
		Me.pnErario.Controls.Add(Me.edErate3)
		Me.pnErario.Controls.Add(Me.edErate2)
		Me.pnErario.Controls.Add(Me.edErate1)
		Me.pnErario.Controls.Add(Me.edErate0)
		Me.pnErario.Controls.Add(Me.edEtrib5)
		Me.pnErario.Controls.Add(Me.edEtrib4)
		Me.pnErario.Controls.Add(Me.edEtrib3)
		Me.pnErario.Controls.Add(Me.edEtrib2)
		Me.pnErario.Controls.Add(Me.edEtrib1)
		Me.pnErario.Controls.Add(Me.edEtrib0)
		Me.pnErario.Controls.Add(Me.lbSezioneErario)
		Me.pnErario.Cursor = System.Windows.Forms.Cursors.Default
		Me.pnErario.Location = New System.Drawing.Point(0, 0)
		Me.pnErario.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
		Me.pnErario.LookAndFeel.UseDefaultLookAndFeel = False
		Me.pnErario.Name = "pnErario"
		Me.pnErario.NTSActiveTrasparency = True
		Me.pnErario.Size = New System.Drawing.Size(1119, 620)
		Me.pnErario.TabIndex = 137
		Me.pnErario.Text = "NtsErario"
		Me.lbIsaldo1.BackColor = System.Drawing.Color.Transparent
		Me.lbIsaldo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbIsaldo1.Location = New System.Drawing.Point(755, 359)
		Me.lbIsaldo1.Name = "lbIsaldo1"
		Me.lbIsaldo1.NTSDbField = ""
		Me.lbIsaldo1.Size = New System.Drawing.Size(56, 13)
		Me.lbIsaldo1.TabIndex = 215
		Me.lbIsaldo1.Text = "SALDO"
		Me.lbIsaldo1.Tooltip = ""
		Me.lbIsaldo1.UseMnemonic = False
		Me.lbIsaldo.BackColor = System.Drawing.Color.Transparent
		Me.lbIsaldo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbIsaldo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbIsaldo.Location = New System.Drawing.Point(755, 382)
		Me.lbIsaldo.Name = "lbIsaldo"
		Me.lbIsaldo.NTSDbField = ""
		Me.lbIsaldo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbIsaldo.Size = New System.Drawing.Size(124, 20)
		Me.lbIsaldo.TabIndex = 214
		Me.lbIsaldo.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lbIsaldo.Tooltip = ""
		Me.lbIsaldo.UseMnemonic = False
		Me.lbItotale.BackColor = System.Drawing.Color.Transparent
		Me.lbItotale.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbItotale.Location = New System.Drawing.Point(423, 383)
		Me.lbItotale.Name = "lbItotale"
		Me.lbItotale.NTSDbField = ""
		Me.lbItotale.Size = New System.Drawing.Size(68, 13)
		Me.lbItotale.TabIndex = 213
		Me.lbItotale.Text = "TOTALE"
		Me.lbItotale.Tooltip = ""
		Me.lbItotale.UseMnemonic = False
		Me.lbItotcred.BackColor = System.Drawing.Color.Transparent
		Me.lbItotcred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbItotcred.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbItotcred.Location = New System.Drawing.Point(627, 382)
		Me.lbItotcred.Name = "lbItotcred"
		Me.lbItotcred.NTSDbField = ""
		Me.lbItotcred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbItotcred.Size = New System.Drawing.Size(124, 20)
		Me.lbItotcred.TabIndex = 212
		Me.lbItotcred.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lbItotcred.Tooltip = ""
		Me.lbItotcred.UseMnemonic = False
		Me.lbItotdeb.BackColor = System.Drawing.Color.Transparent
		Me.lbItotdeb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbItotdeb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbItotdeb.Location = New System.Drawing.Point(497, 382)
		Me.lbItotdeb.Name = "lbItotdeb"
		Me.lbItotdeb.NTSDbField = ""
		Me.lbItotdeb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbItotdeb.Size = New System.Drawing.Size(124, 20)
		Me.lbItotdeb.TabIndex = 211
		Me.lbItotdeb.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lbItotdeb.Tooltip = ""
		Me.lbItotdeb.UseMnemonic = False
		Me.lbInote.BackColor = System.Drawing.Color.Transparent
		Me.lbInote.Location = New System.Drawing.Point(885, 261)
		Me.lbInote.Name = "lbInote"
		Me.lbInote.NTSDbField = ""
		Me.lbInote.Size = New System.Drawing.Size(224, 38)
		Me.lbInote.TabIndex = 210
		Me.lbInote.Text = "Note"
		Me.lbInote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbInote.Tooltip = ""
		Me.lbInote.UseMnemonic = False
		Me.edInote3.Cursor = System.Windows.Forms.Cursors.Default
		Me.edInote3.Enabled = False
		Me.edInote3.Location = New System.Drawing.Point(885, 359)
		Me.edInote3.Name = "edInote3"
		Me.edInote3.NTSDbField = ""
		Me.edInote3.NTSForzaVisZoom = False
		Me.edInote3.NTSOldValue = ""
		Me.edInote3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edInote3.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edInote3.Properties.AutoHeight = False
		Me.edInote3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edInote3.Properties.MaxLength = 65536
		Me.edInote3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edInote3.Size = New System.Drawing.Size(227, 20)
		Me.edInote3.TabIndex = 209
		Me.edInote2.Cursor = System.Windows.Forms.Cursors.Default
		Me.edInote2.Enabled = False
		Me.edInote2.Location = New System.Drawing.Point(885, 339)
		Me.edInote2.Name = "edInote2"
		Me.edInote2.NTSDbField = ""
		Me.edInote2.NTSForzaVisZoom = False
		Me.edInote2.NTSOldValue = ""
		Me.edInote2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edInote2.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edInote2.Properties.AutoHeight = False
		Me.edInote2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edInote2.Properties.MaxLength = 65536
		Me.edInote2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edInote2.Size = New System.Drawing.Size(227, 20)
		Me.edInote2.TabIndex = 208
		Me.edInote1.Cursor = System.Windows.Forms.Cursors.Default
		Me.edInote1.Enabled = False
		Me.edInote1.Location = New System.Drawing.Point(885, 319)
		Me.edInote1.Name = "edInote1"
		Me.edInote1.NTSDbField = ""
		Me.edInote1.NTSForzaVisZoom = False
		Me.edInote1.NTSOldValue = ""
		Me.edInote1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edInote1.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edInote1.Properties.AutoHeight = False
		Me.edInote1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edInote1.Properties.MaxLength = 65536
		Me.edInote1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edInote1.Size = New System.Drawing.Size(227, 20)
		Me.edInote1.TabIndex = 207
		Me.edInote0.Cursor = System.Windows.Forms.Cursors.Default
		Me.edInote0.Enabled = False
		Me.edInote0.Location = New System.Drawing.Point(885, 299)
		Me.edInote0.Name = "edInote0"
		Me.edInote0.NTSDbField = ""
		Me.edInote0.NTSForzaVisZoom = False
		Me.edInote0.NTSOldValue = ""
		Me.edInote0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edInote0.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edInote0.Properties.AutoHeight = False
		Me.edInote0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edInote0.Properties.MaxLength = 65536
		Me.edInote0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edInote0.Size = New System.Drawing.Size(227, 20)
		Me.edInote0.TabIndex = 206
		Me.lbIprogr.BackColor = System.Drawing.Color.Transparent
		Me.lbIprogr.Location = New System.Drawing.Point(814, 261)
		Me.lbIprogr.Name = "lbIprogr"
		Me.lbIprogr.NTSDbField = ""
		Me.lbIprogr.Size = New System.Drawing.Size(65, 38)
		Me.lbIprogr.TabIndex = 205
		Me.lbIprogr.Text = "progr."
		Me.lbIprogr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbIprogr.Tooltip = ""
		Me.lbIprogr.UseMnemonic = False
		Me.lbIprogr3.BackColor = System.Drawing.Color.Transparent
		Me.lbIprogr3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbIprogr3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbIprogr3.Location = New System.Drawing.Point(817, 359)
		Me.lbIprogr3.Name = "lbIprogr3"
		Me.lbIprogr3.NTSDbField = ""
		Me.lbIprogr3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbIprogr3.Size = New System.Drawing.Size(62, 20)
		Me.lbIprogr3.TabIndex = 204
		Me.lbIprogr3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lbIprogr3.Tooltip = ""
		Me.lbIprogr3.UseMnemonic = False
		Me.lbIprogr2.BackColor = System.Drawing.Color.Transparent
		Me.lbIprogr2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbIprogr2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbIprogr2.Location = New System.Drawing.Point(817, 339)
		Me.lbIprogr2.Name = "lbIprogr2"
		Me.lbIprogr2.NTSDbField = ""
		Me.lbIprogr2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbIprogr2.Size = New System.Drawing.Size(62, 20)
		Me.lbIprogr2.TabIndex = 203
		Me.lbIprogr2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lbIprogr2.Tooltip = ""
		Me.lbIprogr2.UseMnemonic = False
		Me.lbIprogr1.BackColor = System.Drawing.Color.Transparent
		Me.lbIprogr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbIprogr1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbIprogr1.Location = New System.Drawing.Point(817, 319)
		Me.lbIprogr1.Name = "lbIprogr1"
		Me.lbIprogr1.NTSDbField = ""
		Me.lbIprogr1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbIprogr1.Size = New System.Drawing.Size(62, 20)
		Me.lbIprogr1.TabIndex = 202
		Me.lbIprogr1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lbIprogr1.Tooltip = ""
		Me.lbIprogr1.UseMnemonic = False
		Me.lbIprogr0.BackColor = System.Drawing.Color.Transparent
		Me.lbIprogr0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbIprogr0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbIprogr0.Location = New System.Drawing.Point(817, 299)
		Me.lbIprogr0.Name = "lbIprogr0"
		Me.lbIprogr0.NTSDbField = ""
		Me.lbIprogr0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbIprogr0.Size = New System.Drawing.Size(62, 20)
		Me.lbIprogr0.TabIndex = 201
		Me.lbIprogr0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lbIprogr0.Tooltip = ""
		Me.lbIprogr0.UseMnemonic = False
		Me.lbIcred.BackColor = System.Drawing.Color.Transparent
		Me.lbIcred.Location = New System.Drawing.Point(618, 258)
		Me.lbIcred.Name = "lbIcred"
		Me.lbIcred.NTSDbField = ""
		Me.lbIcred.Size = New System.Drawing.Size(143, 38)
		Me.lbIcred.TabIndex = 200
		Me.lbIcred.Text = "Importi a credito compensati"
		Me.lbIcred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbIcred.Tooltip = ""
		Me.lbIcred.UseMnemonic = False
		Me.edIcred3.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIcred3.Enabled = False
		Me.edIcred3.Location = New System.Drawing.Point(628, 359)
		Me.edIcred3.Name = "edIcred3"
		Me.edIcred3.NTSDbField = ""
		Me.edIcred3.NTSFormat = "0"
		Me.edIcred3.NTSForzaVisZoom = False
		Me.edIcred3.NTSOldValue = ""
		Me.edIcred3.Properties.Appearance.Options.UseTextOptions = True
		Me.edIcred3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIcred3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIcred3.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIcred3.Properties.AutoHeight = False
		Me.edIcred3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edIcred3.Properties.MaxLength = 65536
		Me.edIcred3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edIcred3.Size = New System.Drawing.Size(124, 20)
		Me.edIcred3.TabIndex = 197
		Me.edIcred2.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIcred2.Enabled = False
		Me.edIcred2.Location = New System.Drawing.Point(628, 339)
		Me.edIcred2.Name = "edIcred2"
		Me.edIcred2.NTSDbField = ""
		Me.edIcred2.NTSFormat = "0"
		Me.edIcred2.NTSForzaVisZoom = False
		Me.edIcred2.NTSOldValue = ""
		Me.edIcred2.Properties.Appearance.Options.UseTextOptions = True
		Me.edIcred2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIcred2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIcred2.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIcred2.Properties.AutoHeight = False
		Me.edIcred2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edIcred2.Properties.MaxLength = 65536
		Me.edIcred2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edIcred2.Size = New System.Drawing.Size(124, 20)
		Me.edIcred2.TabIndex = 196
		Me.edIcred1.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIcred1.Enabled = False
		Me.edIcred1.Location = New System.Drawing.Point(628, 319)
		Me.edIcred1.Name = "edIcred1"
		Me.edIcred1.NTSDbField = ""
		Me.edIcred1.NTSFormat = "0"
		Me.edIcred1.NTSForzaVisZoom = False
		Me.edIcred1.NTSOldValue = ""
		Me.edIcred1.Properties.Appearance.Options.UseTextOptions = True
		Me.edIcred1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIcred1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIcred1.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIcred1.Properties.AutoHeight = False
		Me.edIcred1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edIcred1.Properties.MaxLength = 65536
		Me.edIcred1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edIcred1.Size = New System.Drawing.Size(124, 20)
		Me.edIcred1.TabIndex = 195
		Me.edIcred0.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIcred0.Enabled = False
		Me.edIcred0.Location = New System.Drawing.Point(628, 299)
		Me.edIcred0.Name = "edIcred0"
		Me.edIcred0.NTSDbField = ""
		Me.edIcred0.NTSFormat = "0"
		Me.edIcred0.NTSForzaVisZoom = False
		Me.edIcred0.NTSOldValue = ""
		Me.edIcred0.Properties.Appearance.Options.UseTextOptions = True
		Me.edIcred0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIcred0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIcred0.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIcred0.Properties.AutoHeight = False
		Me.edIcred0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edIcred0.Properties.MaxLength = 65536
		Me.edIcred0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edIcred0.Size = New System.Drawing.Size(124, 20)
		Me.edIcred0.TabIndex = 194
		Me.lbIdeb.BackColor = System.Drawing.Color.Transparent
		Me.lbIdeb.Location = New System.Drawing.Point(494, 258)
		Me.lbIdeb.Name = "lbIdeb"
		Me.lbIdeb.NTSDbField = ""
		Me.lbIdeb.Size = New System.Drawing.Size(127, 38)
		Me.lbIdeb.TabIndex = 193
		Me.lbIdeb.Text = "Importi a debito versati"
		Me.lbIdeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbIdeb.Tooltip = ""
		Me.lbIdeb.UseMnemonic = False
		Me.edIdeb3.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIdeb3.Enabled = False
		Me.edIdeb3.Location = New System.Drawing.Point(497, 359)
		Me.edIdeb3.Name = "edIdeb3"
		Me.edIdeb3.NTSDbField = ""
		Me.edIdeb3.NTSFormat = "0"
		Me.edIdeb3.NTSForzaVisZoom = False
		Me.edIdeb3.NTSOldValue = ""
		Me.edIdeb3.Properties.Appearance.Options.UseTextOptions = True
		Me.edIdeb3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIdeb3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIdeb3.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIdeb3.Properties.AutoHeight = False
		Me.edIdeb3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edIdeb3.Properties.MaxLength = 65536
		Me.edIdeb3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edIdeb3.Size = New System.Drawing.Size(124, 20)
		Me.edIdeb3.TabIndex = 192
		Me.edIdeb2.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIdeb2.Enabled = False
		Me.edIdeb2.Location = New System.Drawing.Point(497, 339)
		Me.edIdeb2.Name = "edIdeb2"
		Me.edIdeb2.NTSDbField = ""
		Me.edIdeb2.NTSFormat = "0"
		Me.edIdeb2.NTSForzaVisZoom = False
		Me.edIdeb2.NTSOldValue = ""
		Me.edIdeb2.Properties.Appearance.Options.UseTextOptions = True
		Me.edIdeb2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIdeb2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIdeb2.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIdeb2.Properties.AutoHeight = False
		Me.edIdeb2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edIdeb2.Properties.MaxLength = 65536
		Me.edIdeb2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edIdeb2.Size = New System.Drawing.Size(124, 20)
		Me.edIdeb2.TabIndex = 191
		Me.edIdeb1.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIdeb1.Enabled = False
		Me.edIdeb1.Location = New System.Drawing.Point(497, 319)
		Me.edIdeb1.Name = "edIdeb1"
		Me.edIdeb1.NTSDbField = ""
		Me.edIdeb1.NTSFormat = "0"
		Me.edIdeb1.NTSForzaVisZoom = False
		Me.edIdeb1.NTSOldValue = ""
		Me.edIdeb1.Properties.Appearance.Options.UseTextOptions = True
		Me.edIdeb1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIdeb1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIdeb1.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIdeb1.Properties.AutoHeight = False
		Me.edIdeb1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edIdeb1.Properties.MaxLength = 65536
		Me.edIdeb1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edIdeb1.Size = New System.Drawing.Size(124, 20)
		Me.edIdeb1.TabIndex = 190
		Me.edIdeb0.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIdeb0.Enabled = False
		Me.edIdeb0.Location = New System.Drawing.Point(497, 299)
		Me.edIdeb0.Name = "edIdeb0"
		Me.edIdeb0.NTSDbField = ""
		Me.edIdeb0.NTSFormat = "0"
		Me.edIdeb0.NTSForzaVisZoom = False
		Me.edIdeb0.NTSOldValue = ""
		Me.edIdeb0.Properties.Appearance.Options.UseTextOptions = True
		Me.edIdeb0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIdeb0.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIdeb0.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIdeb0.Properties.AutoHeight = False
		Me.edIdeb0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edIdeb0.Properties.MaxLength = 65536
		Me.edIdeb0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edIdeb0.Size = New System.Drawing.Size(124, 20)
		Me.edIdeb0.TabIndex = 189
		Me.edIannoA3.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIannoA3.Enabled = False
		Me.edIannoA3.Location = New System.Drawing.Point(410, 359)
		Me.edIannoA3.Name = "edIannoA3"
		Me.edIannoA3.NTSDbField = ""
		Me.edIannoA3.NTSFormat = "0"
		Me.edIannoA3.NTSForzaVisZoom = False
		Me.edIannoA3.NTSOldValue = ""
		Me.edIannoA3.Properties.Appearance.Options.UseTextOptions = True
		Me.edIannoA3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIannoA3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIannoA3.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIannoA3.Properties.AutoHeight = False
		Me.edIannoA3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.edIannoA3.Properties.MaxLength = 65536
		Me.edIannoA3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.edIannoA3.Size = New System.Drawing.Size(81, 20)
		Me.edIannoA3.TabIndex = 188
		Me.edIannoA2.Cursor = System.Windows.Forms.Cursors.Default
		Me.edIannoA2.Enabled = False
		Me.edIannoA2.Location = New System.Drawing.Point(410, 339)
		Me.edIannoA2.Name = "edIannoA2"
		Me.edIannoA2.NTSDbField = ""
		Me.edIannoA2.NTSFormat = "0"
		Me.edIannoA2.NTSForzaVisZoom = False
		Me.edIannoA2.NTSOldValue = ""
		Me.edIannoA2.Properties.Appearance.Options.UseTextOptions = True
		Me.edIannoA2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.edIannoA2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.edIannoA2.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.edIannoA2.Properties.AutoHeight = False
		Me.edIannoA2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
	End Sub

#End Region

End Class
