Partial Public Class FRMF4CRCO
    Inherits FRM__CHIL

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents pnPulsanti As SytaVan.NTSPanel
    Public WithEvents cmdOK As SytaVan.NTSButton
    Public WithEvents lbCrediva As SytaVan.NTSLabel
    Public WithEvents lbDesCrediva As SytaVan.NTSLabel
    Public WithEvents lbCrednew As SytaVan.NTSLabel
    Public WithEvents lbDesCrednew As SytaVan.NTSLabel
    Public WithEvents lbTotcred As SytaVan.NTSLabel
    Public WithEvents lbDesTotcred As SytaVan.NTSLabel
    Public WithEvents lbUsiva As SytaVan.NTSLabel
    Public WithEvents lbDesUsiva As SytaVan.NTSLabel
    Public WithEvents lbUsf24 As SytaVan.NTSLabel
    Public WithEvents lbDesUsf24 As SytaVan.NTSLabel
    Public WithEvents lbUsnow As SytaVan.NTSLabel
    Public WithEvents lbDesUsnow As SytaVan.NTSLabel
    Public WithEvents lbResiduo As SytaVan.NTSLabel
    Public WithEvents lbDesResiduo As SytaVan.NTSLabel
    Public WithEvents lbCredestr As SytaVan.NTSLabel
    Public WithEvents lbDesCredestr As SytaVan.NTSLabel
    Public WithEvents lbLine1 As SytaVan.NTSLabel
    Public WithEvents NtsLabel1 As SytaVan.NTSLabel
    'NOTA: la procedura che segue è richiesta da Windows Form Designer
    'Non modificarla utilizzando l'editor del codice.
    Private Sub InitializeComponent()
        Me.pnPulsanti = New SytaVan.NTSPanel()
        Me.cmdOK = New SytaVan.NTSButton()
        Me.lbCrediva = New SytaVan.NTSLabel()
        Me.lbDesCrediva = New SytaVan.NTSLabel()
        Me.lbCrednew = New SytaVan.NTSLabel()
        Me.lbDesCrednew = New SytaVan.NTSLabel()
        Me.lbTotcred = New SytaVan.NTSLabel()
        Me.lbDesTotcred = New SytaVan.NTSLabel()
        Me.lbUsiva = New SytaVan.NTSLabel()
        Me.lbDesUsiva = New SytaVan.NTSLabel()
        Me.lbUsf24 = New SytaVan.NTSLabel()
        Me.lbDesUsf24 = New SytaVan.NTSLabel()
        Me.lbUsnow = New SytaVan.NTSLabel()
        Me.lbDesUsnow = New SytaVan.NTSLabel()
        Me.lbResiduo = New SytaVan.NTSLabel()
        Me.lbDesResiduo = New SytaVan.NTSLabel()
        Me.lbCredestr = New SytaVan.NTSLabel()
        Me.lbDesCredestr = New SytaVan.NTSLabel()
        Me.lbLine1 = New SytaVan.NTSLabel()
        Me.NtsLabel1 = New SytaVan.NTSLabel()
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPulsanti.SuspendLayout()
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
        Me.pnPulsanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPulsanti.Location = New System.Drawing.Point(575, 23)
        Me.pnPulsanti.Name = "pnPulsanti"
        Me.pnPulsanti.NTSActiveTrasparency = True
        Me.pnPulsanti.Size = New System.Drawing.Size(130, 35)
        Me.pnPulsanti.TabIndex = 518
        Me.pnPulsanti.Text = "NtsPanel1"
        '
        'cmdOK
        '
        Me.cmdOK.ImagePath = ""
        Me.cmdOK.ImageText = ""
        Me.cmdOK.Location = New System.Drawing.Point(0, 0)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.NTSContextMenu = Nothing
        Me.cmdOK.Size = New System.Drawing.Size(129, 26)
        Me.cmdOK.TabIndex = 12
        Me.cmdOK.Text = "Conferma"
        '
        'lbCrediva
        '
        Me.lbCrediva.BackColor = System.Drawing.Color.Transparent
        Me.lbCrediva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbCrediva.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCrediva.Location = New System.Drawing.Point(446, 23)
        Me.lbCrediva.Name = "lbCrediva"
        Me.lbCrediva.NTSDbField = ""
        Me.lbCrediva.Size = New System.Drawing.Size(95, 20)
        Me.lbCrediva.TabIndex = 520
        Me.lbCrediva.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbCrediva.Tooltip = ""
        Me.lbCrediva.UseMnemonic = False
        '
        'lbDesCrediva
        '
        Me.lbDesCrediva.AutoSize = True
        Me.lbDesCrediva.BackColor = System.Drawing.Color.Transparent
        Me.lbDesCrediva.Location = New System.Drawing.Point(28, 24)
        Me.lbDesCrediva.Name = "lbDesCrediva"
        Me.lbDesCrediva.NTSDbField = ""
        Me.lbDesCrediva.Size = New System.Drawing.Size(139, 13)
        Me.lbDesCrediva.TabIndex = 519
        Me.lbDesCrediva.Text = "Credito compensabile anno "
        Me.lbDesCrediva.Tooltip = ""
        Me.lbDesCrediva.UseMnemonic = False
        '
        'lbCrednew
        '
        Me.lbCrednew.BackColor = System.Drawing.Color.Transparent
        Me.lbCrednew.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbCrednew.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCrednew.Location = New System.Drawing.Point(446, 44)
        Me.lbCrednew.Name = "lbCrednew"
        Me.lbCrednew.NTSDbField = ""
        Me.lbCrednew.Size = New System.Drawing.Size(95, 20)
        Me.lbCrednew.TabIndex = 522
        Me.lbCrednew.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbCrednew.Tooltip = ""
        Me.lbCrednew.UseMnemonic = False
        '
        'lbDesCrednew
        '
        Me.lbDesCrednew.AutoSize = True
        Me.lbDesCrednew.BackColor = System.Drawing.Color.Transparent
        Me.lbDesCrednew.Location = New System.Drawing.Point(28, 45)
        Me.lbDesCrednew.Name = "lbDesCrednew"
        Me.lbDesCrednew.NTSDbField = ""
        Me.lbDesCrednew.Size = New System.Drawing.Size(225, 13)
        Me.lbDesCrednew.TabIndex = 521
        Me.lbDesCrednew.Text = "Credito dell'anno trasformato in compensabile"
        Me.lbDesCrednew.Tooltip = ""
        Me.lbDesCrednew.UseMnemonic = False
        '
        'lbTotcred
        '
        Me.lbTotcred.BackColor = System.Drawing.Color.Transparent
        Me.lbTotcred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTotcred.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTotcred.Location = New System.Drawing.Point(446, 86)
        Me.lbTotcred.Name = "lbTotcred"
        Me.lbTotcred.NTSDbField = ""
        Me.lbTotcred.Size = New System.Drawing.Size(95, 20)
        Me.lbTotcred.TabIndex = 524
        Me.lbTotcred.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbTotcred.Tooltip = ""
        Me.lbTotcred.UseMnemonic = False
        '
        'lbDesTotcred
        '
        Me.lbDesTotcred.AutoSize = True
        Me.lbDesTotcred.BackColor = System.Drawing.Color.Transparent
        Me.lbDesTotcred.Location = New System.Drawing.Point(28, 86)
        Me.lbDesTotcred.Name = "lbDesTotcred"
        Me.lbDesTotcred.NTSDbField = ""
        Me.lbDesTotcred.Size = New System.Drawing.Size(140, 13)
        Me.lbDesTotcred.TabIndex = 523
        Me.lbDesTotcred.Text = "Totale credito compensabile"
        Me.lbDesTotcred.Tooltip = ""
        Me.lbDesTotcred.UseMnemonic = False
        '
        'lbUsiva
        '
        Me.lbUsiva.BackColor = System.Drawing.Color.Transparent
        Me.lbUsiva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbUsiva.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUsiva.Location = New System.Drawing.Point(446, 106)
        Me.lbUsiva.Name = "lbUsiva"
        Me.lbUsiva.NTSDbField = ""
        Me.lbUsiva.Size = New System.Drawing.Size(95, 20)
        Me.lbUsiva.TabIndex = 526
        Me.lbUsiva.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbUsiva.Tooltip = ""
        Me.lbUsiva.UseMnemonic = False
        '
        'lbDesUsiva
        '
        Me.lbDesUsiva.AutoSize = True
        Me.lbDesUsiva.BackColor = System.Drawing.Color.Transparent
        Me.lbDesUsiva.Location = New System.Drawing.Point(28, 106)
        Me.lbDesUsiva.Name = "lbDesUsiva"
        Me.lbDesUsiva.NTSDbField = ""
        Me.lbDesUsiva.Size = New System.Drawing.Size(170, 13)
        Me.lbDesUsiva.TabIndex = 525
        Me.lbDesUsiva.Text = "Credito compensabile usato in IVA"
        Me.lbDesUsiva.Tooltip = ""
        Me.lbDesUsiva.UseMnemonic = False
        '
        'lbUsf24
        '
        Me.lbUsf24.BackColor = System.Drawing.Color.Transparent
        Me.lbUsf24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbUsf24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUsf24.Location = New System.Drawing.Point(446, 127)
        Me.lbUsf24.Name = "lbUsf24"
        Me.lbUsf24.NTSDbField = ""
        Me.lbUsf24.Size = New System.Drawing.Size(95, 20)
        Me.lbUsf24.TabIndex = 528
        Me.lbUsf24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbUsf24.Tooltip = ""
        Me.lbUsf24.UseMnemonic = False
        '
        'lbDesUsf24
        '
        Me.lbDesUsf24.AutoSize = True
        Me.lbDesUsf24.BackColor = System.Drawing.Color.Transparent
        Me.lbDesUsf24.Location = New System.Drawing.Point(28, 127)
        Me.lbDesUsf24.Name = "lbDesUsf24"
        Me.lbDesUsf24.NTSDbField = ""
        Me.lbDesUsf24.Size = New System.Drawing.Size(395, 13)
        Me.lbDesUsf24.TabIndex = 527
        Me.lbDesUsf24.Text = "Credito compensabile usato in F24 (letto dalle deleghe precedenti - Tributo 6099)" & _
            ""
        Me.lbDesUsf24.Tooltip = ""
        Me.lbDesUsf24.UseMnemonic = False
        '
        'lbUsnow
        '
        Me.lbUsnow.BackColor = System.Drawing.Color.Transparent
        Me.lbUsnow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbUsnow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUsnow.Location = New System.Drawing.Point(446, 147)
        Me.lbUsnow.Name = "lbUsnow"
        Me.lbUsnow.NTSDbField = ""
        Me.lbUsnow.Size = New System.Drawing.Size(95, 20)
        Me.lbUsnow.TabIndex = 530
        Me.lbUsnow.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbUsnow.Tooltip = ""
        Me.lbUsnow.UseMnemonic = False
        '
        'lbDesUsnow
        '
        Me.lbDesUsnow.AutoSize = True
        Me.lbDesUsnow.BackColor = System.Drawing.Color.Transparent
        Me.lbDesUsnow.Location = New System.Drawing.Point(28, 147)
        Me.lbDesUsnow.Name = "lbDesUsnow"
        Me.lbDesUsnow.NTSDbField = ""
        Me.lbDesUsnow.Size = New System.Drawing.Size(221, 13)
        Me.lbDesUsnow.TabIndex = 529
        Me.lbDesUsnow.Text = "Credito compensabile usato in questa delega"
        Me.lbDesUsnow.Tooltip = ""
        Me.lbDesUsnow.UseMnemonic = False
        '
        'lbResiduo
        '
        Me.lbResiduo.BackColor = System.Drawing.Color.Transparent
        Me.lbResiduo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbResiduo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbResiduo.Location = New System.Drawing.Point(446, 185)
        Me.lbResiduo.Name = "lbResiduo"
        Me.lbResiduo.NTSDbField = ""
        Me.lbResiduo.Size = New System.Drawing.Size(95, 20)
        Me.lbResiduo.TabIndex = 532
        Me.lbResiduo.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbResiduo.Tooltip = ""
        Me.lbResiduo.UseMnemonic = False
        '
        'lbDesResiduo
        '
        Me.lbDesResiduo.AutoSize = True
        Me.lbDesResiduo.BackColor = System.Drawing.Color.Transparent
        Me.lbDesResiduo.Location = New System.Drawing.Point(28, 185)
        Me.lbDesResiduo.Name = "lbDesResiduo"
        Me.lbDesResiduo.NTSDbField = ""
        Me.lbDesResiduo.Size = New System.Drawing.Size(147, 13)
        Me.lbDesResiduo.TabIndex = 531
        Me.lbDesResiduo.Text = "Credito compensabile residuo"
        Me.lbDesResiduo.Tooltip = ""
        Me.lbDesResiduo.UseMnemonic = False
        '
        'lbCredestr
        '
        Me.lbCredestr.BackColor = System.Drawing.Color.Transparent
        Me.lbCredestr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbCredestr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCredestr.Location = New System.Drawing.Point(446, 226)
        Me.lbCredestr.Name = "lbCredestr"
        Me.lbCredestr.NTSDbField = ""
        Me.lbCredestr.Size = New System.Drawing.Size(95, 20)
        Me.lbCredestr.TabIndex = 534
        Me.lbCredestr.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbCredestr.Tooltip = ""
        Me.lbCredestr.UseMnemonic = False
        '
        'lbDesCredestr
        '
        Me.lbDesCredestr.AutoSize = True
        Me.lbDesCredestr.BackColor = System.Drawing.Color.Transparent
        Me.lbDesCredestr.Location = New System.Drawing.Point(28, 226)
        Me.lbDesCredestr.Name = "lbDesCredestr"
        Me.lbDesCredestr.NTSDbField = ""
        Me.lbDesCredestr.Size = New System.Drawing.Size(355, 13)
        Me.lbDesCredestr.TabIndex = 533
        Me.lbDesCredestr.Text = "Credito compensabile da IVA in F24 - Credito compensabile da F24 in IVA"
        Me.lbDesCredestr.Tooltip = ""
        Me.lbDesCredestr.UseMnemonic = False
        '
        'lbLine1
        '
        Me.lbLine1.BackColor = System.Drawing.Color.Transparent
        Me.lbLine1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbLine1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLine1.Location = New System.Drawing.Point(446, 74)
        Me.lbLine1.Name = "lbLine1"
        Me.lbLine1.NTSDbField = ""
        Me.lbLine1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbLine1.Size = New System.Drawing.Size(95, 2)
        Me.lbLine1.TabIndex = 535
        Me.lbLine1.Tooltip = ""
        Me.lbLine1.UseMnemonic = False
        '
        'NtsLabel1
        '
        Me.NtsLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NtsLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NtsLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NtsLabel1.Location = New System.Drawing.Point(446, 175)
        Me.NtsLabel1.Name = "NtsLabel1"
        Me.NtsLabel1.NTSDbField = ""
        Me.NtsLabel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NtsLabel1.Size = New System.Drawing.Size(95, 2)
        Me.NtsLabel1.TabIndex = 536
        Me.NtsLabel1.Tooltip = ""
        Me.NtsLabel1.UseMnemonic = False
        '
        'FRMF4CRCO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(726, 277)
        Me.Controls.Add(Me.NtsLabel1)
        Me.Controls.Add(Me.lbLine1)
        Me.Controls.Add(Me.lbCredestr)
        Me.Controls.Add(Me.lbDesCredestr)
        Me.Controls.Add(Me.lbResiduo)
        Me.Controls.Add(Me.lbDesResiduo)
        Me.Controls.Add(Me.lbUsnow)
        Me.Controls.Add(Me.lbDesUsnow)
        Me.Controls.Add(Me.lbUsf24)
        Me.Controls.Add(Me.lbDesUsf24)
        Me.Controls.Add(Me.lbUsiva)
        Me.Controls.Add(Me.lbDesUsiva)
        Me.Controls.Add(Me.lbTotcred)
        Me.Controls.Add(Me.lbDesTotcred)
        Me.Controls.Add(Me.lbCrednew)
        Me.Controls.Add(Me.lbDesCrednew)
        Me.Controls.Add(Me.lbCrediva)
        Me.Controls.Add(Me.lbDesCrediva)
        Me.Controls.Add(Me.pnPulsanti)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMF4CRCO"
        Me.Text = "SITUAZIONE CREDITO COMPENSABILE"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPulsanti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPulsanti.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
