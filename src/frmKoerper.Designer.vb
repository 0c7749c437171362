Partial Class frmKoerper
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKoerper))
        Me.txtZH = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblRgR = New System.Windows.Forms.Label()
        Me.txtZGR = New System.Windows.Forms.TextBox()
        Me.cbZKoerper = New System.Windows.Forms.ComboBox()
        Me.txtZKR = New System.Windows.Forms.TextBox()
        Me.lblZEgR = New System.Windows.Forms.Label()
        Me.lblZEkR = New System.Windows.Forms.Label()
        Me.cbZEinheit = New System.Windows.Forms.ComboBox()
        Me.btZStart = New System.Windows.Forms.Button()
        Me.btZC = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblZEAd = New System.Windows.Forms.Label()
        Me.lblZEAg = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtZAd = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtZAg = New System.Windows.Forms.TextBox()
        Me.lblZEAo = New System.Windows.Forms.Label()
        Me.lblZEAm = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtZAo = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtZAm = New System.Windows.Forms.TextBox()
        Me.lblZEV = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtZV = New System.Windows.Forms.TextBox()
        Me.lblCR = New System.Windows.Forms.Label()
        Me.lblPEV = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPV = New System.Windows.Forms.TextBox()
        Me.lblPEAo = New System.Windows.Forms.Label()
        Me.lblPEAm = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPAO = New System.Windows.Forms.TextBox()
        Me.txtPAM = New System.Windows.Forms.TextBox()
        Me.lblPEAd = New System.Windows.Forms.Label()
        Me.lblPEAg = New System.Windows.Forms.Label()
        Me.txtPAD = New System.Windows.Forms.TextBox()
        Me.txtPAG = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btPC = New System.Windows.Forms.Button()
        Me.btPStart = New System.Windows.Forms.Button()
        Me.cbPEinheit = New System.Windows.Forms.ComboBox()
        Me.lblPEKB = New System.Windows.Forms.Label()
        Me.lblPEGB = New System.Windows.Forms.Label()
        Me.lblPEKL = New System.Windows.Forms.Label()
        Me.lblPEGL = New System.Windows.Forms.Label()
        Me.lblPBKB = New System.Windows.Forms.Label()
        Me.txtPKB = New System.Windows.Forms.TextBox()
        Me.lblPBKL = New System.Windows.Forms.Label()
        Me.txtPKL = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPGB = New System.Windows.Forms.TextBox()
        Me.cbPKoerper = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtPGL = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtPH = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblPBAd = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblKEV = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtKV = New System.Windows.Forms.TextBox()
        Me.lblKEAo = New System.Windows.Forms.Label()
        Me.lblKEAm = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtKAo = New System.Windows.Forms.TextBox()
        Me.txtKAm = New System.Windows.Forms.TextBox()
        Me.lblKEAd = New System.Windows.Forms.Label()
        Me.lblKEAg = New System.Windows.Forms.Label()
        Me.txtKAd = New System.Windows.Forms.TextBox()
        Me.txtKAg = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.btKC = New System.Windows.Forms.Button()
        Me.btKStart = New System.Windows.Forms.Button()
        Me.cbKEinheit = New System.Windows.Forms.ComboBox()
        Me.lblKEKR = New System.Windows.Forms.Label()
        Me.lblKEGR = New System.Windows.Forms.Label()
        Me.lblKBKR = New System.Windows.Forms.Label()
        Me.txtKKR = New System.Windows.Forms.TextBox()
        Me.cbKKoerper = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtKGR = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtKH = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblKBAd = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblUEV = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtUV = New System.Windows.Forms.TextBox()
        Me.lblUEAo = New System.Windows.Forms.Label()
        Me.lblUEAm = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtUAo = New System.Windows.Forms.TextBox()
        Me.txtUAm = New System.Windows.Forms.TextBox()
        Me.lblUEAd = New System.Windows.Forms.Label()
        Me.lblUEAg = New System.Windows.Forms.Label()
        Me.txtUAd = New System.Windows.Forms.TextBox()
        Me.txtUAg = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.btUC = New System.Windows.Forms.Button()
        Me.btUStart = New System.Windows.Forms.Button()
        Me.cbUEinheit = New System.Windows.Forms.ComboBox()
        Me.lblUEKR = New System.Windows.Forms.Label()
        Me.lblUEGR = New System.Windows.Forms.Label()
        Me.lblUBKR = New System.Windows.Forms.Label()
        Me.txtUKR = New System.Windows.Forms.TextBox()
        Me.cbUKoerper = New System.Windows.Forms.ComboBox()
        Me.lblUBGR = New System.Windows.Forms.Label()
        Me.txtUGR = New System.Windows.Forms.TextBox()
        Me.lblUBH = New System.Windows.Forms.Label()
        Me.txtUH = New System.Windows.Forms.TextBox()
        Me.lblUBAg = New System.Windows.Forms.Label()
        Me.lblUBAd = New System.Windows.Forms.Label()
        Me.lblUBAm = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.lblQEV = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtQV = New System.Windows.Forms.TextBox()
        Me.lblQEAo = New System.Windows.Forms.Label()
        Me.lblQEAm = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtQAo = New System.Windows.Forms.TextBox()
        Me.txtQAm = New System.Windows.Forms.TextBox()
        Me.lblQEAd = New System.Windows.Forms.Label()
        Me.lblQEAg = New System.Windows.Forms.Label()
        Me.txtQAd = New System.Windows.Forms.TextBox()
        Me.txtQAg = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.btQC = New System.Windows.Forms.Button()
        Me.btQStart = New System.Windows.Forms.Button()
        Me.cbQEinheit = New System.Windows.Forms.ComboBox()
        Me.lblQEc = New System.Windows.Forms.Label()
        Me.lblQEb = New System.Windows.Forms.Label()
        Me.lblQBc = New System.Windows.Forms.Label()
        Me.txtQC = New System.Windows.Forms.TextBox()
        Me.cbQKoerper = New System.Windows.Forms.ComboBox()
        Me.lblQBb = New System.Windows.Forms.Label()
        Me.txtQB = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.txtQA = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.pbKreiszylinder = New System.Windows.Forms.PictureBox()
        Me.pbHohlzylinder = New System.Windows.Forms.PictureBox()
        Me.pbPyramidenstumpf = New System.Windows.Forms.PictureBox()
        Me.pbPyramide = New System.Windows.Forms.PictureBox()
        Me.pbKegelstumpf = New System.Windows.Forms.PictureBox()
        Me.pbKreiskegel = New System.Windows.Forms.PictureBox()
        Me.pbKugelabschnitt = New System.Windows.Forms.PictureBox()
        Me.pbKugelausschnitt = New System.Windows.Forms.PictureBox()
        Me.pbKugelschicht = New System.Windows.Forms.PictureBox()
        Me.pbKugelschale = New System.Windows.Forms.PictureBox()
        Me.pbKugel = New System.Windows.Forms.PictureBox()
        Me.pbQuader = New System.Windows.Forms.PictureBox()
        Me.pbWuerfel = New System.Windows.Forms.PictureBox()
        Me.lblQERDe = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtQRDe = New System.Windows.Forms.TextBox()
        Me.lblPESHHB = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPSHHB = New System.Windows.Forms.TextBox()
        Me.lblPESHHL = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPSHHL = New System.Windows.Forms.TextBox()
        Me.lblKEMLS = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtKMLS = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblUEalpha = New System.Windows.Forms.Label()
        Me.lblUBalpha = New System.Windows.Forms.Label()
        Me.txtUalpha = New System.Windows.Forms.TextBox()
        Me.pbKugelkeil = New System.Windows.Forms.PictureBox()
        Me.pbKugelring = New System.Windows.Forms.PictureBox()
        Me.pbToroid = New System.Windows.Forms.PictureBox()
        Me.lblUEKZweieck = New System.Windows.Forms.Label()
        Me.lblUBKZweieck = New System.Windows.Forms.Label()
        Me.txtUKZweieck = New System.Windows.Forms.TextBox()
        Me.txtUSeitenflaecheAs = New System.Windows.Forms.TextBox()
        Me.lblUESeitenflaecheAs = New System.Windows.Forms.Label()
        Me.lblUBSeitenflaecheAs = New System.Windows.Forms.Label()
        Me.txtUInnenzylinderAz = New System.Windows.Forms.TextBox()
        Me.lblUEInnenzylinder = New System.Windows.Forms.Label()
        Me.lblUBInnenzylinder = New System.Windows.Forms.Label()
        Me.lblUEr1 = New System.Windows.Forms.Label()
        Me.lblUBr1 = New System.Windows.Forms.Label()
        Me.txtUr1 = New System.Windows.Forms.TextBox()
        Me.lblUEr2 = New System.Windows.Forms.Label()
        Me.lblUBr2 = New System.Windows.Forms.Label()
        Me.txtUr2 = New System.Windows.Forms.TextBox()
        Me.lblZEIAi = New System.Windows.Forms.Label()
        Me.txtZIAi = New System.Windows.Forms.TextBox()
        Me.lblZBIAi = New System.Windows.Forms.Label()
        Me.btHelp = New System.Windows.Forms.Button()
        Me.txtUAi = New System.Windows.Forms.TextBox()
        Me.lblUEAi = New System.Windows.Forms.Label()
        Me.lblUBAi = New System.Windows.Forms.Label()
        Me.cbUHgR = New System.Windows.Forms.CheckBox()
        Me.lblZRkR = New System.Windows.Forms.Label()
        Me.cbUr1 = New System.Windows.Forms.CheckBox()
        Me.cbUGR = New System.Windows.Forms.CheckBox()
        Me.cbUH = New System.Windows.Forms.CheckBox()
        Me.cbUAlpha = New System.Windows.Forms.CheckBox()
        Me.cbUr2 = New System.Windows.Forms.CheckBox()
        Me.cbUKR = New System.Windows.Forms.CheckBox()
        Me.lblImax = New System.Windows.Forms.Label()
        Me.btInfo = New System.Windows.Forms.Button()
        CType(Me.pbKreiszylinder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHohlzylinder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbPyramidenstumpf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbPyramide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKegelstumpf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKreiskegel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKugelabschnitt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKugelausschnitt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKugelschicht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKugelschale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKugel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbQuader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbWuerfel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKugelkeil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbKugelring, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbToroid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtZH
        '
        Me.txtZH.Location = New System.Drawing.Point(98, 50)
        Me.txtZH.Name = "txtZH"
        Me.txtZH.Size = New System.Drawing.Size(67, 20)
        Me.txtZH.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Höhe h :"
        '
        'lblRgR
        '
        Me.lblRgR.AutoSize = True
        Me.lblRgR.Location = New System.Drawing.Point(9, 79)
        Me.lblRgR.Name = "lblRgR"
        Me.lblRgR.Size = New System.Drawing.Size(54, 13)
        Me.lblRgR.TabIndex = 4
        Me.lblRgR.Text = "Radius R:"
        '
        'txtZGR
        '
        Me.txtZGR.Location = New System.Drawing.Point(98, 76)
        Me.txtZGR.Name = "txtZGR"
        Me.txtZGR.Size = New System.Drawing.Size(67, 20)
        Me.txtZGR.TabIndex = 3
        '
        'cbZKoerper
        '
        Me.cbZKoerper.FormattingEnabled = True
        Me.cbZKoerper.Items.AddRange(New Object() {"Kreiszylinder", "Hohlzylinder"})
        Me.cbZKoerper.Location = New System.Drawing.Point(12, 8)
        Me.cbZKoerper.Name = "cbZKoerper"
        Me.cbZKoerper.Size = New System.Drawing.Size(170, 21)
        Me.cbZKoerper.TabIndex = 5
        Me.cbZKoerper.Text = "Kreiszylinder"
        '
        'txtZKR
        '
        Me.txtZKR.Location = New System.Drawing.Point(98, 102)
        Me.txtZKR.Name = "txtZKR"
        Me.txtZKR.Size = New System.Drawing.Size(67, 20)
        Me.txtZKR.TabIndex = 8
        Me.txtZKR.Visible = False
        '
        'lblZEgR
        '
        Me.lblZEgR.AutoSize = True
        Me.lblZEgR.Location = New System.Drawing.Point(168, 79)
        Me.lblZEgR.Name = "lblZEgR"
        Me.lblZEgR.Size = New System.Drawing.Size(21, 13)
        Me.lblZEgR.TabIndex = 12
        Me.lblZEgR.Text = "cm"
        '
        'lblZEkR
        '
        Me.lblZEkR.AutoSize = True
        Me.lblZEkR.Location = New System.Drawing.Point(168, 105)
        Me.lblZEkR.Name = "lblZEkR"
        Me.lblZEkR.Size = New System.Drawing.Size(21, 13)
        Me.lblZEkR.TabIndex = 13
        Me.lblZEkR.Text = "cm"
        Me.lblZEkR.Visible = False
        '
        'cbZEinheit
        '
        Me.cbZEinheit.FormattingEnabled = True
        Me.cbZEinheit.Items.AddRange(New Object() {"mm", "cm", "dm", "m", "km"})
        Me.cbZEinheit.Location = New System.Drawing.Point(168, 50)
        Me.cbZEinheit.Name = "cbZEinheit"
        Me.cbZEinheit.Size = New System.Drawing.Size(43, 21)
        Me.cbZEinheit.TabIndex = 16
        Me.cbZEinheit.Text = "cm"
        '
        'btZStart
        '
        Me.btZStart.BackColor = System.Drawing.Color.Lime
        Me.btZStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btZStart.Location = New System.Drawing.Point(98, 154)
        Me.btZStart.Name = "btZStart"
        Me.btZStart.Size = New System.Drawing.Size(67, 26)
        Me.btZStart.TabIndex = 17
        Me.btZStart.Text = "Start"
        Me.btZStart.UseVisualStyleBackColor = False
        Me.btZStart.Visible = False
        '
        'btZC
        '
        Me.btZC.BackColor = System.Drawing.Color.Red
        Me.btZC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btZC.Location = New System.Drawing.Point(183, 5)
        Me.btZC.Name = "btZC"
        Me.btZC.Size = New System.Drawing.Size(27, 26)
        Me.btZC.TabIndex = 18
        Me.btZC.Text = "C"
        Me.btZC.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 14)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Berechnete Größen:"
        '
        'lblZEAd
        '
        Me.lblZEAd.AutoSize = True
        Me.lblZEAd.Location = New System.Drawing.Point(168, 232)
        Me.lblZEAd.Name = "lblZEAd"
        Me.lblZEAd.Size = New System.Drawing.Size(24, 13)
        Me.lblZEAd.TabIndex = 25
        Me.lblZEAd.Text = "cm²"
        '
        'lblZEAg
        '
        Me.lblZEAg.AutoSize = True
        Me.lblZEAg.Location = New System.Drawing.Point(168, 205)
        Me.lblZEAg.Name = "lblZEAg"
        Me.lblZEAg.Size = New System.Drawing.Size(24, 13)
        Me.lblZEAg.TabIndex = 24
        Me.lblZEAg.Text = "cm²"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Deckkfläche Ad:"
        '
        'txtZAd
        '
        Me.txtZAd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZAd.Location = New System.Drawing.Point(98, 228)
        Me.txtZAd.Name = "txtZAd"
        Me.txtZAd.Size = New System.Drawing.Size(67, 20)
        Me.txtZAd.TabIndex = 22
        Me.txtZAd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 205)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Grundfläche Ag:"
        '
        'txtZAg
        '
        Me.txtZAg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZAg.Location = New System.Drawing.Point(98, 202)
        Me.txtZAg.Name = "txtZAg"
        Me.txtZAg.Size = New System.Drawing.Size(67, 20)
        Me.txtZAg.TabIndex = 20
        Me.txtZAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZEAo
        '
        Me.lblZEAo.AutoSize = True
        Me.lblZEAo.Location = New System.Drawing.Point(168, 310)
        Me.lblZEAo.Name = "lblZEAo"
        Me.lblZEAo.Size = New System.Drawing.Size(24, 13)
        Me.lblZEAo.TabIndex = 31
        Me.lblZEAo.Text = "cm²"
        '
        'lblZEAm
        '
        Me.lblZEAm.AutoSize = True
        Me.lblZEAm.Location = New System.Drawing.Point(168, 283)
        Me.lblZEAm.Name = "lblZEAm"
        Me.lblZEAm.Size = New System.Drawing.Size(24, 13)
        Me.lblZEAm.TabIndex = 30
        Me.lblZEAm.Text = "cm²"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 310)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Oberfläche Ao:"
        '
        'txtZAo
        '
        Me.txtZAo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZAo.Location = New System.Drawing.Point(98, 306)
        Me.txtZAo.Name = "txtZAo"
        Me.txtZAo.Size = New System.Drawing.Size(67, 20)
        Me.txtZAo.TabIndex = 28
        Me.txtZAo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 283)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Mantelfläche Am:"
        '
        'txtZAm
        '
        Me.txtZAm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZAm.Location = New System.Drawing.Point(98, 280)
        Me.txtZAm.Name = "txtZAm"
        Me.txtZAm.Size = New System.Drawing.Size(67, 20)
        Me.txtZAm.TabIndex = 26
        Me.txtZAm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZEV
        '
        Me.lblZEV.AutoSize = True
        Me.lblZEV.Location = New System.Drawing.Point(168, 336)
        Me.lblZEV.Name = "lblZEV"
        Me.lblZEV.Size = New System.Drawing.Size(24, 13)
        Me.lblZEV.TabIndex = 34
        Me.lblZEV.Text = "cm³"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 336)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 13)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Volumen V:"
        '
        'txtZV
        '
        Me.txtZV.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZV.Location = New System.Drawing.Point(98, 332)
        Me.txtZV.Name = "txtZV"
        Me.txtZV.Size = New System.Drawing.Size(67, 20)
        Me.txtZV.TabIndex = 32
        Me.txtZV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCR
        '
        Me.lblCR.AutoSize = True
        Me.lblCR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCR.Location = New System.Drawing.Point(990, 569)
        Me.lblCR.Name = "lblCR"
        Me.lblCR.Size = New System.Drawing.Size(88, 14)
        Me.lblCR.TabIndex = 35
        Me.lblCR.Text = "© N0CALL 2018"
        '
        'lblPEV
        '
        Me.lblPEV.AutoSize = True
        Me.lblPEV.Location = New System.Drawing.Point(379, 310)
        Me.lblPEV.Name = "lblPEV"
        Me.lblPEV.Size = New System.Drawing.Size(24, 13)
        Me.lblPEV.TabIndex = 69
        Me.lblPEV.Text = "cm³"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(220, 310)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Volumen V:"
        '
        'txtPV
        '
        Me.txtPV.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPV.Location = New System.Drawing.Point(309, 306)
        Me.txtPV.Name = "txtPV"
        Me.txtPV.Size = New System.Drawing.Size(67, 20)
        Me.txtPV.TabIndex = 67
        Me.txtPV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPEAo
        '
        Me.lblPEAo.AutoSize = True
        Me.lblPEAo.Location = New System.Drawing.Point(379, 284)
        Me.lblPEAo.Name = "lblPEAo"
        Me.lblPEAo.Size = New System.Drawing.Size(24, 13)
        Me.lblPEAo.TabIndex = 66
        Me.lblPEAo.Text = "cm²"
        '
        'lblPEAm
        '
        Me.lblPEAm.AutoSize = True
        Me.lblPEAm.Location = New System.Drawing.Point(379, 257)
        Me.lblPEAm.Name = "lblPEAm"
        Me.lblPEAm.Size = New System.Drawing.Size(24, 13)
        Me.lblPEAm.TabIndex = 65
        Me.lblPEAm.Text = "cm²"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(220, 284)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "Oberfläche Ao:"
        '
        'txtPAO
        '
        Me.txtPAO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPAO.Location = New System.Drawing.Point(309, 280)
        Me.txtPAO.Name = "txtPAO"
        Me.txtPAO.Size = New System.Drawing.Size(67, 20)
        Me.txtPAO.TabIndex = 63
        Me.txtPAO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPAM
        '
        Me.txtPAM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPAM.Location = New System.Drawing.Point(309, 254)
        Me.txtPAM.Name = "txtPAM"
        Me.txtPAM.Size = New System.Drawing.Size(67, 20)
        Me.txtPAM.TabIndex = 61
        Me.txtPAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPEAd
        '
        Me.lblPEAd.AutoSize = True
        Me.lblPEAd.Location = New System.Drawing.Point(379, 232)
        Me.lblPEAd.Name = "lblPEAd"
        Me.lblPEAd.Size = New System.Drawing.Size(24, 13)
        Me.lblPEAd.TabIndex = 60
        Me.lblPEAd.Text = "cm²"
        Me.lblPEAd.Visible = False
        '
        'lblPEAg
        '
        Me.lblPEAg.AutoSize = True
        Me.lblPEAg.Location = New System.Drawing.Point(379, 205)
        Me.lblPEAg.Name = "lblPEAg"
        Me.lblPEAg.Size = New System.Drawing.Size(24, 13)
        Me.lblPEAg.TabIndex = 59
        Me.lblPEAg.Text = "cm²"
        '
        'txtPAD
        '
        Me.txtPAD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPAD.Location = New System.Drawing.Point(309, 228)
        Me.txtPAD.Name = "txtPAD"
        Me.txtPAD.Size = New System.Drawing.Size(67, 20)
        Me.txtPAD.TabIndex = 57
        Me.txtPAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPAD.Visible = False
        '
        'txtPAG
        '
        Me.txtPAG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPAG.Location = New System.Drawing.Point(309, 202)
        Me.txtPAG.Name = "txtPAG"
        Me.txtPAG.Size = New System.Drawing.Size(67, 20)
        Me.txtPAG.TabIndex = 55
        Me.txtPAG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(220, 183)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(118, 14)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "Berechnete Größen:"
        '
        'btPC
        '
        Me.btPC.BackColor = System.Drawing.Color.Red
        Me.btPC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPC.Location = New System.Drawing.Point(393, 5)
        Me.btPC.Name = "btPC"
        Me.btPC.Size = New System.Drawing.Size(27, 26)
        Me.btPC.TabIndex = 53
        Me.btPC.Text = "C"
        Me.btPC.UseVisualStyleBackColor = False
        '
        'btPStart
        '
        Me.btPStart.BackColor = System.Drawing.Color.Lime
        Me.btPStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPStart.Location = New System.Drawing.Point(308, 154)
        Me.btPStart.Name = "btPStart"
        Me.btPStart.Size = New System.Drawing.Size(67, 26)
        Me.btPStart.TabIndex = 52
        Me.btPStart.Text = "Start"
        Me.btPStart.UseVisualStyleBackColor = False
        Me.btPStart.Visible = False
        '
        'cbPEinheit
        '
        Me.cbPEinheit.FormattingEnabled = True
        Me.cbPEinheit.Items.AddRange(New Object() {"mm", "cm", "dm", "m", "km"})
        Me.cbPEinheit.Location = New System.Drawing.Point(379, 50)
        Me.cbPEinheit.Name = "cbPEinheit"
        Me.cbPEinheit.Size = New System.Drawing.Size(43, 21)
        Me.cbPEinheit.TabIndex = 51
        Me.cbPEinheit.Text = "cm"
        '
        'lblPEKB
        '
        Me.lblPEKB.AutoSize = True
        Me.lblPEKB.Location = New System.Drawing.Point(379, 158)
        Me.lblPEKB.Name = "lblPEKB"
        Me.lblPEKB.Size = New System.Drawing.Size(21, 13)
        Me.lblPEKB.TabIndex = 50
        Me.lblPEKB.Text = "cm"
        Me.lblPEKB.Visible = False
        '
        'lblPEGB
        '
        Me.lblPEGB.AutoSize = True
        Me.lblPEGB.Location = New System.Drawing.Point(379, 106)
        Me.lblPEGB.Name = "lblPEGB"
        Me.lblPEGB.Size = New System.Drawing.Size(21, 13)
        Me.lblPEGB.TabIndex = 49
        Me.lblPEGB.Text = "cm"
        '
        'lblPEKL
        '
        Me.lblPEKL.AutoSize = True
        Me.lblPEKL.Location = New System.Drawing.Point(379, 131)
        Me.lblPEKL.Name = "lblPEKL"
        Me.lblPEKL.Size = New System.Drawing.Size(21, 13)
        Me.lblPEKL.TabIndex = 48
        Me.lblPEKL.Text = "cm"
        Me.lblPEKL.Visible = False
        '
        'lblPEGL
        '
        Me.lblPEGL.AutoSize = True
        Me.lblPEGL.Location = New System.Drawing.Point(379, 79)
        Me.lblPEGL.Name = "lblPEGL"
        Me.lblPEGL.Size = New System.Drawing.Size(21, 13)
        Me.lblPEGL.TabIndex = 47
        Me.lblPEGL.Text = "cm"
        '
        'lblPBKB
        '
        Me.lblPBKB.AutoSize = True
        Me.lblPBKB.Location = New System.Drawing.Point(220, 158)
        Me.lblPBKB.Name = "lblPBKB"
        Me.lblPBKB.Size = New System.Drawing.Size(46, 13)
        Me.lblPBKB.TabIndex = 46
        Me.lblPBKB.Text = "Breite b:"
        Me.lblPBKB.Visible = False
        '
        'txtPKB
        '
        Me.txtPKB.Location = New System.Drawing.Point(309, 154)
        Me.txtPKB.Name = "txtPKB"
        Me.txtPKB.Size = New System.Drawing.Size(67, 20)
        Me.txtPKB.TabIndex = 45
        Me.txtPKB.Visible = False
        '
        'lblPBKL
        '
        Me.lblPBKL.AutoSize = True
        Me.lblPBKL.Location = New System.Drawing.Point(220, 131)
        Me.lblPBKL.Name = "lblPBKL"
        Me.lblPBKL.Size = New System.Drawing.Size(45, 13)
        Me.lblPBKL.TabIndex = 44
        Me.lblPBKL.Text = "Länge l:"
        Me.lblPBKL.Visible = False
        '
        'txtPKL
        '
        Me.txtPKL.Location = New System.Drawing.Point(309, 128)
        Me.txtPKL.Name = "txtPKL"
        Me.txtPKL.Size = New System.Drawing.Size(67, 20)
        Me.txtPKL.TabIndex = 43
        Me.txtPKL.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(220, 106)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "Breite B:"
        '
        'txtPGB
        '
        Me.txtPGB.Location = New System.Drawing.Point(309, 102)
        Me.txtPGB.Name = "txtPGB"
        Me.txtPGB.Size = New System.Drawing.Size(67, 20)
        Me.txtPGB.TabIndex = 41
        '
        'cbPKoerper
        '
        Me.cbPKoerper.FormattingEnabled = True
        Me.cbPKoerper.Items.AddRange(New Object() {"Pyramide", "Pyramidenstumpf"})
        Me.cbPKoerper.Location = New System.Drawing.Point(223, 8)
        Me.cbPKoerper.Name = "cbPKoerper"
        Me.cbPKoerper.Size = New System.Drawing.Size(170, 21)
        Me.cbPKoerper.TabIndex = 40
        Me.cbPKoerper.Text = "Pyramide"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(220, 79)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Länge L:"
        '
        'txtPGL
        '
        Me.txtPGL.Location = New System.Drawing.Point(309, 76)
        Me.txtPGL.Name = "txtPGL"
        Me.txtPGL.Size = New System.Drawing.Size(67, 20)
        Me.txtPGL.TabIndex = 38
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(220, 53)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 13)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "Höhe h :"
        '
        'txtPH
        '
        Me.txtPH.Location = New System.Drawing.Point(309, 50)
        Me.txtPH.Name = "txtPH"
        Me.txtPH.Size = New System.Drawing.Size(67, 20)
        Me.txtPH.TabIndex = 36
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(220, 205)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 13)
        Me.Label26.TabIndex = 56
        Me.Label26.Text = "Grundfläche Ag:"
        '
        'lblPBAd
        '
        Me.lblPBAd.AutoSize = True
        Me.lblPBAd.Location = New System.Drawing.Point(220, 232)
        Me.lblPBAd.Name = "lblPBAd"
        Me.lblPBAd.Size = New System.Drawing.Size(87, 13)
        Me.lblPBAd.TabIndex = 58
        Me.lblPBAd.Text = "Deckkfläche Ad:"
        Me.lblPBAd.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(220, 257)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(89, 13)
        Me.Label28.TabIndex = 62
        Me.Label28.Text = "Mantelfläche Am:"
        '
        'lblKEV
        '
        Me.lblKEV.AutoSize = True
        Me.lblKEV.Location = New System.Drawing.Point(588, 310)
        Me.lblKEV.Name = "lblKEV"
        Me.lblKEV.Size = New System.Drawing.Size(24, 13)
        Me.lblKEV.TabIndex = 103
        Me.lblKEV.Text = "cm³"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(429, 310)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(61, 13)
        Me.Label30.TabIndex = 102
        Me.Label30.Text = "Volumen V:"
        '
        'txtKV
        '
        Me.txtKV.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKV.Location = New System.Drawing.Point(518, 306)
        Me.txtKV.Name = "txtKV"
        Me.txtKV.Size = New System.Drawing.Size(67, 20)
        Me.txtKV.TabIndex = 101
        Me.txtKV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKEAo
        '
        Me.lblKEAo.AutoSize = True
        Me.lblKEAo.Location = New System.Drawing.Point(588, 284)
        Me.lblKEAo.Name = "lblKEAo"
        Me.lblKEAo.Size = New System.Drawing.Size(24, 13)
        Me.lblKEAo.TabIndex = 100
        Me.lblKEAo.Text = "cm²"
        '
        'lblKEAm
        '
        Me.lblKEAm.AutoSize = True
        Me.lblKEAm.Location = New System.Drawing.Point(588, 257)
        Me.lblKEAm.Name = "lblKEAm"
        Me.lblKEAm.Size = New System.Drawing.Size(24, 13)
        Me.lblKEAm.TabIndex = 99
        Me.lblKEAm.Text = "cm²"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(429, 284)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(78, 13)
        Me.Label33.TabIndex = 98
        Me.Label33.Text = "Oberfläche Ao:"
        '
        'txtKAo
        '
        Me.txtKAo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKAo.Location = New System.Drawing.Point(518, 280)
        Me.txtKAo.Name = "txtKAo"
        Me.txtKAo.Size = New System.Drawing.Size(67, 20)
        Me.txtKAo.TabIndex = 97
        Me.txtKAo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKAm
        '
        Me.txtKAm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKAm.Location = New System.Drawing.Point(518, 254)
        Me.txtKAm.Name = "txtKAm"
        Me.txtKAm.Size = New System.Drawing.Size(67, 20)
        Me.txtKAm.TabIndex = 95
        Me.txtKAm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKEAd
        '
        Me.lblKEAd.AutoSize = True
        Me.lblKEAd.Location = New System.Drawing.Point(588, 232)
        Me.lblKEAd.Name = "lblKEAd"
        Me.lblKEAd.Size = New System.Drawing.Size(24, 13)
        Me.lblKEAd.TabIndex = 94
        Me.lblKEAd.Text = "cm²"
        '
        'lblKEAg
        '
        Me.lblKEAg.AutoSize = True
        Me.lblKEAg.Location = New System.Drawing.Point(588, 205)
        Me.lblKEAg.Name = "lblKEAg"
        Me.lblKEAg.Size = New System.Drawing.Size(24, 13)
        Me.lblKEAg.TabIndex = 93
        Me.lblKEAg.Text = "cm²"
        '
        'txtKAd
        '
        Me.txtKAd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKAd.Location = New System.Drawing.Point(518, 228)
        Me.txtKAd.Name = "txtKAd"
        Me.txtKAd.Size = New System.Drawing.Size(67, 20)
        Me.txtKAd.TabIndex = 91
        Me.txtKAd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKAg
        '
        Me.txtKAg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKAg.Location = New System.Drawing.Point(518, 202)
        Me.txtKAg.Name = "txtKAg"
        Me.txtKAg.Size = New System.Drawing.Size(67, 20)
        Me.txtKAg.TabIndex = 89
        Me.txtKAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(429, 183)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(118, 14)
        Me.Label36.TabIndex = 88
        Me.Label36.Text = "Berechnete Größen:"
        '
        'btKC
        '
        Me.btKC.BackColor = System.Drawing.Color.Red
        Me.btKC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKC.Location = New System.Drawing.Point(602, 5)
        Me.btKC.Name = "btKC"
        Me.btKC.Size = New System.Drawing.Size(27, 26)
        Me.btKC.TabIndex = 87
        Me.btKC.Text = "C"
        Me.btKC.UseVisualStyleBackColor = False
        '
        'btKStart
        '
        Me.btKStart.BackColor = System.Drawing.Color.Lime
        Me.btKStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKStart.Location = New System.Drawing.Point(518, 154)
        Me.btKStart.Name = "btKStart"
        Me.btKStart.Size = New System.Drawing.Size(67, 26)
        Me.btKStart.TabIndex = 86
        Me.btKStart.Text = "Start"
        Me.btKStart.UseVisualStyleBackColor = False
        Me.btKStart.Visible = False
        '
        'cbKEinheit
        '
        Me.cbKEinheit.FormattingEnabled = True
        Me.cbKEinheit.Items.AddRange(New Object() {"mm", "cm", "dm", "m", "km"})
        Me.cbKEinheit.Location = New System.Drawing.Point(588, 50)
        Me.cbKEinheit.Name = "cbKEinheit"
        Me.cbKEinheit.Size = New System.Drawing.Size(43, 21)
        Me.cbKEinheit.TabIndex = 85
        Me.cbKEinheit.Text = "cm"
        '
        'lblKEKR
        '
        Me.lblKEKR.AutoSize = True
        Me.lblKEKR.Location = New System.Drawing.Point(588, 106)
        Me.lblKEKR.Name = "lblKEKR"
        Me.lblKEKR.Size = New System.Drawing.Size(21, 13)
        Me.lblKEKR.TabIndex = 82
        Me.lblKEKR.Text = "cm"
        Me.lblKEKR.Visible = False
        '
        'lblKEGR
        '
        Me.lblKEGR.AutoSize = True
        Me.lblKEGR.Location = New System.Drawing.Point(588, 79)
        Me.lblKEGR.Name = "lblKEGR"
        Me.lblKEGR.Size = New System.Drawing.Size(21, 13)
        Me.lblKEGR.TabIndex = 81
        Me.lblKEGR.Text = "cm"
        '
        'lblKBKR
        '
        Me.lblKBKR.AutoSize = True
        Me.lblKBKR.Location = New System.Drawing.Point(429, 106)
        Me.lblKBKR.Name = "lblKBKR"
        Me.lblKBKR.Size = New System.Drawing.Size(49, 13)
        Me.lblKBKR.TabIndex = 78
        Me.lblKBKR.Text = "Radius r:"
        Me.lblKBKR.Visible = False
        '
        'txtKKR
        '
        Me.txtKKR.Location = New System.Drawing.Point(518, 103)
        Me.txtKKR.Name = "txtKKR"
        Me.txtKKR.Size = New System.Drawing.Size(67, 20)
        Me.txtKKR.TabIndex = 77
        Me.txtKKR.Visible = False
        '
        'cbKKoerper
        '
        Me.cbKKoerper.FormattingEnabled = True
        Me.cbKKoerper.Items.AddRange(New Object() {"Kreiskegel", "Kegelstumpf"})
        Me.cbKKoerper.Location = New System.Drawing.Point(432, 8)
        Me.cbKKoerper.Name = "cbKKoerper"
        Me.cbKKoerper.Size = New System.Drawing.Size(170, 21)
        Me.cbKKoerper.TabIndex = 74
        Me.cbKKoerper.Text = "Kreiskegel"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(429, 79)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(54, 13)
        Me.Label44.TabIndex = 73
        Me.Label44.Text = "Radius R:"
        '
        'txtKGR
        '
        Me.txtKGR.Location = New System.Drawing.Point(518, 76)
        Me.txtKGR.Name = "txtKGR"
        Me.txtKGR.Size = New System.Drawing.Size(67, 20)
        Me.txtKGR.TabIndex = 72
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(429, 53)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 13)
        Me.Label45.TabIndex = 71
        Me.Label45.Text = "Höhe h :"
        '
        'txtKH
        '
        Me.txtKH.Location = New System.Drawing.Point(518, 50)
        Me.txtKH.Name = "txtKH"
        Me.txtKH.Size = New System.Drawing.Size(67, 20)
        Me.txtKH.TabIndex = 70
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(429, 205)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(84, 13)
        Me.Label46.TabIndex = 90
        Me.Label46.Text = "Grundfläche Ag:"
        '
        'lblKBAd
        '
        Me.lblKBAd.AutoSize = True
        Me.lblKBAd.Location = New System.Drawing.Point(429, 232)
        Me.lblKBAd.Name = "lblKBAd"
        Me.lblKBAd.Size = New System.Drawing.Size(87, 13)
        Me.lblKBAd.TabIndex = 92
        Me.lblKBAd.Text = "Deckkfläche Ad:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(429, 257)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(89, 13)
        Me.Label48.TabIndex = 96
        Me.Label48.Text = "Mantelfläche Am:"
        '
        'lblUEV
        '
        Me.lblUEV.AutoSize = True
        Me.lblUEV.Location = New System.Drawing.Point(823, 310)
        Me.lblUEV.Name = "lblUEV"
        Me.lblUEV.Size = New System.Drawing.Size(24, 13)
        Me.lblUEV.TabIndex = 137
        Me.lblUEV.Text = "cm³"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(639, 310)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(61, 13)
        Me.Label50.TabIndex = 136
        Me.Label50.Text = "Volumen V:"
        '
        'txtUV
        '
        Me.txtUV.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUV.Location = New System.Drawing.Point(753, 306)
        Me.txtUV.Name = "txtUV"
        Me.txtUV.Size = New System.Drawing.Size(67, 20)
        Me.txtUV.TabIndex = 135
        Me.txtUV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUEAo
        '
        Me.lblUEAo.AutoSize = True
        Me.lblUEAo.Location = New System.Drawing.Point(823, 284)
        Me.lblUEAo.Name = "lblUEAo"
        Me.lblUEAo.Size = New System.Drawing.Size(24, 13)
        Me.lblUEAo.TabIndex = 134
        Me.lblUEAo.Text = "cm²"
        '
        'lblUEAm
        '
        Me.lblUEAm.AutoSize = True
        Me.lblUEAm.Location = New System.Drawing.Point(823, 257)
        Me.lblUEAm.Name = "lblUEAm"
        Me.lblUEAm.Size = New System.Drawing.Size(24, 13)
        Me.lblUEAm.TabIndex = 133
        Me.lblUEAm.Text = "cm²"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(639, 284)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(78, 13)
        Me.Label53.TabIndex = 132
        Me.Label53.Text = "Oberfläche Ao:"
        '
        'txtUAo
        '
        Me.txtUAo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUAo.Location = New System.Drawing.Point(753, 280)
        Me.txtUAo.Name = "txtUAo"
        Me.txtUAo.Size = New System.Drawing.Size(67, 20)
        Me.txtUAo.TabIndex = 131
        Me.txtUAo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUAm
        '
        Me.txtUAm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUAm.Location = New System.Drawing.Point(753, 254)
        Me.txtUAm.Name = "txtUAm"
        Me.txtUAm.Size = New System.Drawing.Size(67, 20)
        Me.txtUAm.TabIndex = 129
        Me.txtUAm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUEAd
        '
        Me.lblUEAd.AutoSize = True
        Me.lblUEAd.Location = New System.Drawing.Point(823, 232)
        Me.lblUEAd.Name = "lblUEAd"
        Me.lblUEAd.Size = New System.Drawing.Size(24, 13)
        Me.lblUEAd.TabIndex = 128
        Me.lblUEAd.Text = "cm²"
        '
        'lblUEAg
        '
        Me.lblUEAg.AutoSize = True
        Me.lblUEAg.Location = New System.Drawing.Point(823, 205)
        Me.lblUEAg.Name = "lblUEAg"
        Me.lblUEAg.Size = New System.Drawing.Size(24, 13)
        Me.lblUEAg.TabIndex = 127
        Me.lblUEAg.Text = "cm²"
        '
        'txtUAd
        '
        Me.txtUAd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUAd.Location = New System.Drawing.Point(753, 228)
        Me.txtUAd.Name = "txtUAd"
        Me.txtUAd.Size = New System.Drawing.Size(67, 20)
        Me.txtUAd.TabIndex = 125
        Me.txtUAd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUAg
        '
        Me.txtUAg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUAg.Location = New System.Drawing.Point(753, 202)
        Me.txtUAg.Name = "txtUAg"
        Me.txtUAg.Size = New System.Drawing.Size(67, 20)
        Me.txtUAg.TabIndex = 123
        Me.txtUAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(639, 183)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(118, 14)
        Me.Label56.TabIndex = 122
        Me.Label56.Text = "Berechnete Größen:"
        '
        'btUC
        '
        Me.btUC.BackColor = System.Drawing.Color.Red
        Me.btUC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUC.Location = New System.Drawing.Point(839, 5)
        Me.btUC.Name = "btUC"
        Me.btUC.Size = New System.Drawing.Size(27, 26)
        Me.btUC.TabIndex = 121
        Me.btUC.Text = "C"
        Me.btUC.UseVisualStyleBackColor = False
        '
        'btUStart
        '
        Me.btUStart.BackColor = System.Drawing.Color.Lime
        Me.btUStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUStart.Location = New System.Drawing.Point(753, 154)
        Me.btUStart.Name = "btUStart"
        Me.btUStart.Size = New System.Drawing.Size(67, 26)
        Me.btUStart.TabIndex = 120
        Me.btUStart.Text = "Start"
        Me.btUStart.UseVisualStyleBackColor = False
        Me.btUStart.Visible = False
        '
        'cbUEinheit
        '
        Me.cbUEinheit.FormattingEnabled = True
        Me.cbUEinheit.Items.AddRange(New Object() {"mm", "cm", "dm", "m", "km"})
        Me.cbUEinheit.Location = New System.Drawing.Point(823, 50)
        Me.cbUEinheit.Name = "cbUEinheit"
        Me.cbUEinheit.Size = New System.Drawing.Size(43, 21)
        Me.cbUEinheit.TabIndex = 119
        Me.cbUEinheit.Text = "cm"
        '
        'lblUEKR
        '
        Me.lblUEKR.AutoSize = True
        Me.lblUEKR.Location = New System.Drawing.Point(823, 106)
        Me.lblUEKR.Name = "lblUEKR"
        Me.lblUEKR.Size = New System.Drawing.Size(21, 13)
        Me.lblUEKR.TabIndex = 116
        Me.lblUEKR.Text = "cm"
        Me.lblUEKR.Visible = False
        '
        'lblUEGR
        '
        Me.lblUEGR.AutoSize = True
        Me.lblUEGR.Location = New System.Drawing.Point(823, 79)
        Me.lblUEGR.Name = "lblUEGR"
        Me.lblUEGR.Size = New System.Drawing.Size(21, 13)
        Me.lblUEGR.TabIndex = 115
        Me.lblUEGR.Text = "cm"
        '
        'lblUBKR
        '
        Me.lblUBKR.AutoSize = True
        Me.lblUBKR.Location = New System.Drawing.Point(639, 106)
        Me.lblUBKR.Name = "lblUBKR"
        Me.lblUBKR.Size = New System.Drawing.Size(49, 13)
        Me.lblUBKR.TabIndex = 112
        Me.lblUBKR.Text = "Radius r:"
        Me.lblUBKR.Visible = False
        '
        'txtUKR
        '
        Me.txtUKR.Enabled = False
        Me.txtUKR.Location = New System.Drawing.Point(753, 103)
        Me.txtUKR.Name = "txtUKR"
        Me.txtUKR.Size = New System.Drawing.Size(67, 20)
        Me.txtUKR.TabIndex = 111
        Me.txtUKR.Visible = False
        '
        'cbUKoerper
        '
        Me.cbUKoerper.AutoCompleteCustomSource.AddRange(New String() {"Kugel", "Kugelabschnitt (Kugelsegment)", "Kugelausschnitt (Kugelsektor)", "Kugelschicht", "Kugelschale (Hohlkugel)"})
        Me.cbUKoerper.FormattingEnabled = True
        Me.cbUKoerper.Items.AddRange(New Object() {"Kugel", "Kugelsektor (Kugelausschnitt)", "Kugelabschnitt (Kugelsegment)", "Kugelschicht (Kugelscheibe)", "Kugelkeil", "Kugelring", "Kugelschale (Hohlkugel)", "Torus"})
        Me.cbUKoerper.Location = New System.Drawing.Point(642, 8)
        Me.cbUKoerper.Name = "cbUKoerper"
        Me.cbUKoerper.Size = New System.Drawing.Size(197, 21)
        Me.cbUKoerper.TabIndex = 108
        Me.cbUKoerper.Text = "Kugel"
        '
        'lblUBGR
        '
        Me.lblUBGR.AutoSize = True
        Me.lblUBGR.Location = New System.Drawing.Point(639, 79)
        Me.lblUBGR.Name = "lblUBGR"
        Me.lblUBGR.Size = New System.Drawing.Size(54, 13)
        Me.lblUBGR.TabIndex = 107
        Me.lblUBGR.Text = "Radius R:"
        '
        'txtUGR
        '
        Me.txtUGR.Location = New System.Drawing.Point(753, 76)
        Me.txtUGR.Name = "txtUGR"
        Me.txtUGR.Size = New System.Drawing.Size(67, 20)
        Me.txtUGR.TabIndex = 106
        '
        'lblUBH
        '
        Me.lblUBH.AutoSize = True
        Me.lblUBH.Location = New System.Drawing.Point(639, 53)
        Me.lblUBH.Name = "lblUBH"
        Me.lblUBH.Size = New System.Drawing.Size(48, 13)
        Me.lblUBH.TabIndex = 105
        Me.lblUBH.Text = "Höhe h :"
        '
        'txtUH
        '
        Me.txtUH.Enabled = False
        Me.txtUH.Location = New System.Drawing.Point(753, 50)
        Me.txtUH.Name = "txtUH"
        Me.txtUH.Size = New System.Drawing.Size(67, 20)
        Me.txtUH.TabIndex = 104
        '
        'lblUBAg
        '
        Me.lblUBAg.AutoSize = True
        Me.lblUBAg.Location = New System.Drawing.Point(639, 205)
        Me.lblUBAg.Name = "lblUBAg"
        Me.lblUBAg.Size = New System.Drawing.Size(84, 13)
        Me.lblUBAg.TabIndex = 124
        Me.lblUBAg.Text = "Grundfläche Ag:"
        '
        'lblUBAd
        '
        Me.lblUBAd.AutoSize = True
        Me.lblUBAd.Location = New System.Drawing.Point(639, 232)
        Me.lblUBAd.Name = "lblUBAd"
        Me.lblUBAd.Size = New System.Drawing.Size(87, 13)
        Me.lblUBAd.TabIndex = 126
        Me.lblUBAd.Text = "Deckkfläche Ad:"
        '
        'lblUBAm
        '
        Me.lblUBAm.AutoSize = True
        Me.lblUBAm.Location = New System.Drawing.Point(639, 257)
        Me.lblUBAm.Name = "lblUBAm"
        Me.lblUBAm.Size = New System.Drawing.Size(89, 13)
        Me.lblUBAm.TabIndex = 130
        Me.lblUBAm.Text = "Mantelfläche Am:"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(426, -1)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(2, 587)
        Me.Label69.TabIndex = 138
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(635, -1)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(2, 587)
        Me.Label70.TabIndex = 139
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(216, -1)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(2, 587)
        Me.Label71.TabIndex = 140
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(870, -1)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(2, 587)
        Me.Label72.TabIndex = 175
        '
        'lblQEV
        '
        Me.lblQEV.AutoSize = True
        Me.lblQEV.Location = New System.Drawing.Point(1035, 310)
        Me.lblQEV.Name = "lblQEV"
        Me.lblQEV.Size = New System.Drawing.Size(24, 13)
        Me.lblQEV.TabIndex = 174
        Me.lblQEV.Text = "cm³"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(874, 310)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(61, 13)
        Me.Label74.TabIndex = 173
        Me.Label74.Text = "Volumen V:"
        '
        'txtQV
        '
        Me.txtQV.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtQV.Location = New System.Drawing.Point(965, 306)
        Me.txtQV.Name = "txtQV"
        Me.txtQV.Size = New System.Drawing.Size(67, 20)
        Me.txtQV.TabIndex = 172
        Me.txtQV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQEAo
        '
        Me.lblQEAo.AutoSize = True
        Me.lblQEAo.Location = New System.Drawing.Point(1035, 284)
        Me.lblQEAo.Name = "lblQEAo"
        Me.lblQEAo.Size = New System.Drawing.Size(24, 13)
        Me.lblQEAo.TabIndex = 171
        Me.lblQEAo.Text = "cm²"
        '
        'lblQEAm
        '
        Me.lblQEAm.AutoSize = True
        Me.lblQEAm.Location = New System.Drawing.Point(1035, 257)
        Me.lblQEAm.Name = "lblQEAm"
        Me.lblQEAm.Size = New System.Drawing.Size(24, 13)
        Me.lblQEAm.TabIndex = 170
        Me.lblQEAm.Text = "cm²"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(874, 284)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(78, 13)
        Me.Label77.TabIndex = 169
        Me.Label77.Text = "Oberfläche Ao:"
        '
        'txtQAo
        '
        Me.txtQAo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtQAo.Location = New System.Drawing.Point(965, 280)
        Me.txtQAo.Name = "txtQAo"
        Me.txtQAo.Size = New System.Drawing.Size(67, 20)
        Me.txtQAo.TabIndex = 168
        Me.txtQAo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQAm
        '
        Me.txtQAm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtQAm.Location = New System.Drawing.Point(965, 254)
        Me.txtQAm.Name = "txtQAm"
        Me.txtQAm.Size = New System.Drawing.Size(67, 20)
        Me.txtQAm.TabIndex = 166
        Me.txtQAm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQEAd
        '
        Me.lblQEAd.AutoSize = True
        Me.lblQEAd.Location = New System.Drawing.Point(1035, 232)
        Me.lblQEAd.Name = "lblQEAd"
        Me.lblQEAd.Size = New System.Drawing.Size(24, 13)
        Me.lblQEAd.TabIndex = 165
        Me.lblQEAd.Text = "cm²"
        '
        'lblQEAg
        '
        Me.lblQEAg.AutoSize = True
        Me.lblQEAg.Location = New System.Drawing.Point(1035, 205)
        Me.lblQEAg.Name = "lblQEAg"
        Me.lblQEAg.Size = New System.Drawing.Size(24, 13)
        Me.lblQEAg.TabIndex = 164
        Me.lblQEAg.Text = "cm²"
        '
        'txtQAd
        '
        Me.txtQAd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtQAd.Location = New System.Drawing.Point(965, 228)
        Me.txtQAd.Name = "txtQAd"
        Me.txtQAd.Size = New System.Drawing.Size(67, 20)
        Me.txtQAd.TabIndex = 162
        Me.txtQAd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQAg
        '
        Me.txtQAg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtQAg.Location = New System.Drawing.Point(965, 202)
        Me.txtQAg.Name = "txtQAg"
        Me.txtQAg.Size = New System.Drawing.Size(67, 20)
        Me.txtQAg.TabIndex = 160
        Me.txtQAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(874, 183)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(118, 14)
        Me.Label80.TabIndex = 159
        Me.Label80.Text = "Berechnete Größen:"
        '
        'btQC
        '
        Me.btQC.BackColor = System.Drawing.Color.Red
        Me.btQC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btQC.Location = New System.Drawing.Point(1049, 5)
        Me.btQC.Name = "btQC"
        Me.btQC.Size = New System.Drawing.Size(27, 26)
        Me.btQC.TabIndex = 158
        Me.btQC.Text = "C"
        Me.btQC.UseVisualStyleBackColor = False
        '
        'btQStart
        '
        Me.btQStart.BackColor = System.Drawing.Color.Lime
        Me.btQStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btQStart.Location = New System.Drawing.Point(964, 154)
        Me.btQStart.Name = "btQStart"
        Me.btQStart.Size = New System.Drawing.Size(67, 26)
        Me.btQStart.TabIndex = 157
        Me.btQStart.Text = "Start"
        Me.btQStart.UseVisualStyleBackColor = False
        Me.btQStart.Visible = False
        '
        'cbQEinheit
        '
        Me.cbQEinheit.FormattingEnabled = True
        Me.cbQEinheit.Items.AddRange(New Object() {"mm", "cm", "dm", "m", "km"})
        Me.cbQEinheit.Location = New System.Drawing.Point(1035, 50)
        Me.cbQEinheit.Name = "cbQEinheit"
        Me.cbQEinheit.Size = New System.Drawing.Size(43, 21)
        Me.cbQEinheit.TabIndex = 156
        Me.cbQEinheit.Text = "cm"
        '
        'lblQEc
        '
        Me.lblQEc.AutoSize = True
        Me.lblQEc.Location = New System.Drawing.Point(1035, 106)
        Me.lblQEc.Name = "lblQEc"
        Me.lblQEc.Size = New System.Drawing.Size(21, 13)
        Me.lblQEc.TabIndex = 154
        Me.lblQEc.Text = "cm"
        '
        'lblQEb
        '
        Me.lblQEb.AutoSize = True
        Me.lblQEb.Location = New System.Drawing.Point(1035, 79)
        Me.lblQEb.Name = "lblQEb"
        Me.lblQEb.Size = New System.Drawing.Size(21, 13)
        Me.lblQEb.TabIndex = 152
        Me.lblQEb.Text = "cm"
        '
        'lblQBc
        '
        Me.lblQBc.AutoSize = True
        Me.lblQBc.Location = New System.Drawing.Point(874, 106)
        Me.lblQBc.Name = "lblQBc"
        Me.lblQBc.Size = New System.Drawing.Size(47, 13)
        Me.lblQBc.TabIndex = 147
        Me.lblQBc.Text = "Kante c:"
        '
        'txtQC
        '
        Me.txtQC.Location = New System.Drawing.Point(965, 102)
        Me.txtQC.Name = "txtQC"
        Me.txtQC.Size = New System.Drawing.Size(67, 20)
        Me.txtQC.TabIndex = 146
        '
        'cbQKoerper
        '
        Me.cbQKoerper.FormattingEnabled = True
        Me.cbQKoerper.Items.AddRange(New Object() {"Quader", "Würfel"})
        Me.cbQKoerper.Location = New System.Drawing.Point(877, 8)
        Me.cbQKoerper.Name = "cbQKoerper"
        Me.cbQKoerper.Size = New System.Drawing.Size(170, 21)
        Me.cbQKoerper.TabIndex = 145
        Me.cbQKoerper.Text = "Quader"
        '
        'lblQBb
        '
        Me.lblQBb.AutoSize = True
        Me.lblQBb.Location = New System.Drawing.Point(874, 79)
        Me.lblQBb.Name = "lblQBb"
        Me.lblQBb.Size = New System.Drawing.Size(47, 13)
        Me.lblQBb.TabIndex = 144
        Me.lblQBb.Text = "Kante b:"
        '
        'txtQB
        '
        Me.txtQB.Location = New System.Drawing.Point(965, 76)
        Me.txtQB.Name = "txtQB"
        Me.txtQB.Size = New System.Drawing.Size(67, 20)
        Me.txtQB.TabIndex = 143
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(874, 53)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(50, 13)
        Me.Label89.TabIndex = 142
        Me.Label89.Text = "Kante a :"
        '
        'txtQA
        '
        Me.txtQA.Location = New System.Drawing.Point(965, 50)
        Me.txtQA.Name = "txtQA"
        Me.txtQA.Size = New System.Drawing.Size(67, 20)
        Me.txtQA.TabIndex = 141
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(874, 205)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(84, 13)
        Me.Label90.TabIndex = 161
        Me.Label90.Text = "Grundfläche Ag:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(874, 232)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(87, 13)
        Me.Label91.TabIndex = 163
        Me.Label91.Text = "Deckkfläche Ad:"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(874, 257)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(89, 13)
        Me.Label92.TabIndex = 167
        Me.Label92.Text = "Mantelfläche Am:"
        '
        'pbKreiszylinder
        '
        Me.pbKreiszylinder.Image = CType(resources.GetObject("pbKreiszylinder.Image"), System.Drawing.Image)
        Me.pbKreiszylinder.InitialImage = Nothing
        Me.pbKreiszylinder.Location = New System.Drawing.Point(18, 385)
        Me.pbKreiszylinder.Name = "pbKreiszylinder"
        Me.pbKreiszylinder.Size = New System.Drawing.Size(180, 180)
        Me.pbKreiszylinder.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKreiszylinder.TabIndex = 176
        Me.pbKreiszylinder.TabStop = False
        '
        'pbHohlzylinder
        '
        Me.pbHohlzylinder.Image = CType(resources.GetObject("pbHohlzylinder.Image"), System.Drawing.Image)
        Me.pbHohlzylinder.InitialImage = Nothing
        Me.pbHohlzylinder.Location = New System.Drawing.Point(18, 385)
        Me.pbHohlzylinder.Name = "pbHohlzylinder"
        Me.pbHohlzylinder.Size = New System.Drawing.Size(180, 180)
        Me.pbHohlzylinder.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbHohlzylinder.TabIndex = 177
        Me.pbHohlzylinder.TabStop = False
        Me.pbHohlzylinder.Visible = False
        '
        'pbPyramidenstumpf
        '
        Me.pbPyramidenstumpf.Image = CType(resources.GetObject("pbPyramidenstumpf.Image"), System.Drawing.Image)
        Me.pbPyramidenstumpf.InitialImage = Nothing
        Me.pbPyramidenstumpf.Location = New System.Drawing.Point(232, 385)
        Me.pbPyramidenstumpf.Name = "pbPyramidenstumpf"
        Me.pbPyramidenstumpf.Size = New System.Drawing.Size(180, 180)
        Me.pbPyramidenstumpf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbPyramidenstumpf.TabIndex = 180
        Me.pbPyramidenstumpf.TabStop = False
        Me.pbPyramidenstumpf.Visible = False
        '
        'pbPyramide
        '
        Me.pbPyramide.Image = CType(resources.GetObject("pbPyramide.Image"), System.Drawing.Image)
        Me.pbPyramide.InitialImage = Nothing
        Me.pbPyramide.Location = New System.Drawing.Point(232, 385)
        Me.pbPyramide.Name = "pbPyramide"
        Me.pbPyramide.Size = New System.Drawing.Size(180, 180)
        Me.pbPyramide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbPyramide.TabIndex = 179
        Me.pbPyramide.TabStop = False
        '
        'pbKegelstumpf
        '
        Me.pbKegelstumpf.Image = CType(resources.GetObject("pbKegelstumpf.Image"), System.Drawing.Image)
        Me.pbKegelstumpf.InitialImage = Nothing
        Me.pbKegelstumpf.Location = New System.Drawing.Point(442, 385)
        Me.pbKegelstumpf.Name = "pbKegelstumpf"
        Me.pbKegelstumpf.Size = New System.Drawing.Size(180, 180)
        Me.pbKegelstumpf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKegelstumpf.TabIndex = 183
        Me.pbKegelstumpf.TabStop = False
        Me.pbKegelstumpf.Visible = False
        '
        'pbKreiskegel
        '
        Me.pbKreiskegel.Image = CType(resources.GetObject("pbKreiskegel.Image"), System.Drawing.Image)
        Me.pbKreiskegel.InitialImage = Nothing
        Me.pbKreiskegel.Location = New System.Drawing.Point(442, 385)
        Me.pbKreiskegel.Name = "pbKreiskegel"
        Me.pbKreiskegel.Size = New System.Drawing.Size(180, 180)
        Me.pbKreiskegel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKreiskegel.TabIndex = 182
        Me.pbKreiskegel.TabStop = False
        '
        'pbKugelabschnitt
        '
        Me.pbKugelabschnitt.Image = CType(resources.GetObject("pbKugelabschnitt.Image"), System.Drawing.Image)
        Me.pbKugelabschnitt.InitialImage = Nothing
        Me.pbKugelabschnitt.Location = New System.Drawing.Point(664, 385)
        Me.pbKugelabschnitt.Name = "pbKugelabschnitt"
        Me.pbKugelabschnitt.Size = New System.Drawing.Size(180, 180)
        Me.pbKugelabschnitt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKugelabschnitt.TabIndex = 185
        Me.pbKugelabschnitt.TabStop = False
        Me.pbKugelabschnitt.Visible = False
        '
        'pbKugelausschnitt
        '
        Me.pbKugelausschnitt.Image = CType(resources.GetObject("pbKugelausschnitt.Image"), System.Drawing.Image)
        Me.pbKugelausschnitt.InitialImage = Nothing
        Me.pbKugelausschnitt.Location = New System.Drawing.Point(664, 385)
        Me.pbKugelausschnitt.Name = "pbKugelausschnitt"
        Me.pbKugelausschnitt.Size = New System.Drawing.Size(180, 180)
        Me.pbKugelausschnitt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKugelausschnitt.TabIndex = 184
        Me.pbKugelausschnitt.TabStop = False
        Me.pbKugelausschnitt.Visible = False
        '
        'pbKugelschicht
        '
        Me.pbKugelschicht.Image = CType(resources.GetObject("pbKugelschicht.Image"), System.Drawing.Image)
        Me.pbKugelschicht.InitialImage = Nothing
        Me.pbKugelschicht.Location = New System.Drawing.Point(664, 385)
        Me.pbKugelschicht.Name = "pbKugelschicht"
        Me.pbKugelschicht.Size = New System.Drawing.Size(180, 180)
        Me.pbKugelschicht.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKugelschicht.TabIndex = 187
        Me.pbKugelschicht.TabStop = False
        Me.pbKugelschicht.Visible = False
        '
        'pbKugelschale
        '
        Me.pbKugelschale.Image = CType(resources.GetObject("pbKugelschale.Image"), System.Drawing.Image)
        Me.pbKugelschale.InitialImage = Nothing
        Me.pbKugelschale.Location = New System.Drawing.Point(664, 385)
        Me.pbKugelschale.Name = "pbKugelschale"
        Me.pbKugelschale.Size = New System.Drawing.Size(180, 180)
        Me.pbKugelschale.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKugelschale.TabIndex = 186
        Me.pbKugelschale.TabStop = False
        Me.pbKugelschale.Visible = False
        '
        'pbKugel
        '
        Me.pbKugel.Image = CType(resources.GetObject("pbKugel.Image"), System.Drawing.Image)
        Me.pbKugel.InitialImage = Nothing
        Me.pbKugel.Location = New System.Drawing.Point(664, 385)
        Me.pbKugel.Name = "pbKugel"
        Me.pbKugel.Size = New System.Drawing.Size(180, 180)
        Me.pbKugel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKugel.TabIndex = 189
        Me.pbKugel.TabStop = False
        '
        'pbQuader
        '
        Me.pbQuader.Image = CType(resources.GetObject("pbQuader.Image"), System.Drawing.Image)
        Me.pbQuader.InitialImage = Nothing
        Me.pbQuader.Location = New System.Drawing.Point(887, 385)
        Me.pbQuader.Name = "pbQuader"
        Me.pbQuader.Size = New System.Drawing.Size(180, 180)
        Me.pbQuader.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbQuader.TabIndex = 191
        Me.pbQuader.TabStop = False
        '
        'pbWuerfel
        '
        Me.pbWuerfel.Image = CType(resources.GetObject("pbWuerfel.Image"), System.Drawing.Image)
        Me.pbWuerfel.InitialImage = Nothing
        Me.pbWuerfel.Location = New System.Drawing.Point(887, 385)
        Me.pbWuerfel.Name = "pbWuerfel"
        Me.pbWuerfel.Size = New System.Drawing.Size(180, 180)
        Me.pbWuerfel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbWuerfel.TabIndex = 190
        Me.pbWuerfel.TabStop = False
        Me.pbWuerfel.Visible = False
        '
        'lblQERDe
        '
        Me.lblQERDe.AutoSize = True
        Me.lblQERDe.Location = New System.Drawing.Point(1035, 336)
        Me.lblQERDe.Name = "lblQERDe"
        Me.lblQERDe.Size = New System.Drawing.Size(21, 13)
        Me.lblQERDe.TabIndex = 194
        Me.lblQERDe.Text = "cm"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(874, 336)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(93, 13)
        Me.Label83.TabIndex = 193
        Me.Label83.Text = "Raumdiagonale e:"
        '
        'txtQRDe
        '
        Me.txtQRDe.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtQRDe.Location = New System.Drawing.Point(965, 332)
        Me.txtQRDe.Name = "txtQRDe"
        Me.txtQRDe.Size = New System.Drawing.Size(67, 20)
        Me.txtQRDe.TabIndex = 192
        Me.txtQRDe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPESHHB
        '
        Me.lblPESHHB.AutoSize = True
        Me.lblPESHHB.Location = New System.Drawing.Point(379, 337)
        Me.lblPESHHB.Name = "lblPESHHB"
        Me.lblPESHHB.Size = New System.Drawing.Size(21, 13)
        Me.lblPESHHB.TabIndex = 197
        Me.lblPESHHB.Text = "cm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(220, 337)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 196
        Me.Label8.Text = "Seitenhöhe hB:"
        '
        'txtPSHHB
        '
        Me.txtPSHHB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPSHHB.Location = New System.Drawing.Point(309, 333)
        Me.txtPSHHB.Name = "txtPSHHB"
        Me.txtPSHHB.Size = New System.Drawing.Size(67, 20)
        Me.txtPSHHB.TabIndex = 195
        Me.txtPSHHB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPESHHL
        '
        Me.lblPESHHL.AutoSize = True
        Me.lblPESHHL.Location = New System.Drawing.Point(379, 363)
        Me.lblPESHHL.Name = "lblPESHHL"
        Me.lblPESHHL.Size = New System.Drawing.Size(21, 13)
        Me.lblPESHHL.TabIndex = 200
        Me.lblPESHHL.Text = "cm"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(220, 363)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 13)
        Me.Label14.TabIndex = 199
        Me.Label14.Text = "Seitenhöhe hL:"
        '
        'txtPSHHL
        '
        Me.txtPSHHL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPSHHL.Location = New System.Drawing.Point(309, 359)
        Me.txtPSHHL.Name = "txtPSHHL"
        Me.txtPSHHL.Size = New System.Drawing.Size(67, 20)
        Me.txtPSHHL.TabIndex = 198
        Me.txtPSHHL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKEMLS
        '
        Me.lblKEMLS.AutoSize = True
        Me.lblKEMLS.Location = New System.Drawing.Point(588, 338)
        Me.lblKEMLS.Name = "lblKEMLS"
        Me.lblKEMLS.Size = New System.Drawing.Size(21, 13)
        Me.lblKEMLS.TabIndex = 203
        Me.lblKEMLS.Text = "cm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(429, 338)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 13)
        Me.Label17.TabIndex = 202
        Me.Label17.Text = "Mantellinie s:"
        '
        'txtKMLS
        '
        Me.txtKMLS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKMLS.Location = New System.Drawing.Point(518, 334)
        Me.txtKMLS.Name = "txtKMLS"
        Me.txtKMLS.Size = New System.Drawing.Size(67, 20)
        Me.txtKMLS.TabIndex = 201
        Me.txtKMLS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(874, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 14)
        Me.Label4.TabIndex = 208
        Me.Label4.Text = "Gegebene Größen:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(639, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(111, 14)
        Me.Label11.TabIndex = 207
        Me.Label11.Text = "Gegebene Größen:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(429, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 14)
        Me.Label15.TabIndex = 206
        Me.Label15.Text = "Gegebene Größen:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(220, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(111, 14)
        Me.Label18.TabIndex = 205
        Me.Label18.Text = "Gegebene Größen:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(9, 32)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(111, 14)
        Me.Label19.TabIndex = 204
        Me.Label19.Text = "Gegebene Größen:"
        '
        'lblUEalpha
        '
        Me.lblUEalpha.AutoSize = True
        Me.lblUEalpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUEalpha.Location = New System.Drawing.Point(823, 106)
        Me.lblUEalpha.Name = "lblUEalpha"
        Me.lblUEalpha.Size = New System.Drawing.Size(12, 16)
        Me.lblUEalpha.TabIndex = 211
        Me.lblUEalpha.Text = "°"
        Me.lblUEalpha.Visible = False
        '
        'lblUBalpha
        '
        Me.lblUBalpha.AutoSize = True
        Me.lblUBalpha.Location = New System.Drawing.Point(639, 106)
        Me.lblUBalpha.Name = "lblUBalpha"
        Me.lblUBalpha.Size = New System.Drawing.Size(73, 13)
        Me.lblUBalpha.TabIndex = 210
        Me.lblUBalpha.Text = "Winkel Alpha:"
        Me.lblUBalpha.Visible = False
        '
        'txtUalpha
        '
        Me.txtUalpha.BackColor = System.Drawing.SystemColors.Window
        Me.txtUalpha.Enabled = False
        Me.txtUalpha.Location = New System.Drawing.Point(753, 103)
        Me.txtUalpha.Name = "txtUalpha"
        Me.txtUalpha.Size = New System.Drawing.Size(67, 20)
        Me.txtUalpha.TabIndex = 209
        Me.txtUalpha.Visible = False
        '
        'pbKugelkeil
        '
        Me.pbKugelkeil.Image = CType(resources.GetObject("pbKugelkeil.Image"), System.Drawing.Image)
        Me.pbKugelkeil.InitialImage = Nothing
        Me.pbKugelkeil.Location = New System.Drawing.Point(664, 385)
        Me.pbKugelkeil.Name = "pbKugelkeil"
        Me.pbKugelkeil.Size = New System.Drawing.Size(180, 180)
        Me.pbKugelkeil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKugelkeil.TabIndex = 212
        Me.pbKugelkeil.TabStop = False
        Me.pbKugelkeil.Visible = False
        '
        'pbKugelring
        '
        Me.pbKugelring.Image = CType(resources.GetObject("pbKugelring.Image"), System.Drawing.Image)
        Me.pbKugelring.InitialImage = Nothing
        Me.pbKugelring.Location = New System.Drawing.Point(664, 385)
        Me.pbKugelring.Name = "pbKugelring"
        Me.pbKugelring.Size = New System.Drawing.Size(180, 180)
        Me.pbKugelring.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbKugelring.TabIndex = 213
        Me.pbKugelring.TabStop = False
        Me.pbKugelring.Visible = False
        '
        'pbToroid
        '
        Me.pbToroid.Image = CType(resources.GetObject("pbToroid.Image"), System.Drawing.Image)
        Me.pbToroid.InitialImage = Nothing
        Me.pbToroid.Location = New System.Drawing.Point(664, 385)
        Me.pbToroid.Name = "pbToroid"
        Me.pbToroid.Size = New System.Drawing.Size(180, 180)
        Me.pbToroid.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbToroid.TabIndex = 214
        Me.pbToroid.TabStop = False
        Me.pbToroid.Visible = False
        '
        'lblUEKZweieck
        '
        Me.lblUEKZweieck.AutoSize = True
        Me.lblUEKZweieck.Location = New System.Drawing.Point(823, 206)
        Me.lblUEKZweieck.Name = "lblUEKZweieck"
        Me.lblUEKZweieck.Size = New System.Drawing.Size(24, 13)
        Me.lblUEKZweieck.TabIndex = 217
        Me.lblUEKZweieck.Text = "cm²"
        '
        'lblUBKZweieck
        '
        Me.lblUBKZweieck.AutoSize = True
        Me.lblUBKZweieck.Location = New System.Drawing.Point(639, 206)
        Me.lblUBKZweieck.Name = "lblUBKZweieck"
        Me.lblUBKZweieck.Size = New System.Drawing.Size(91, 13)
        Me.lblUBKZweieck.TabIndex = 216
        Me.lblUBKZweieck.Text = "Kugelzweieck Az:"
        '
        'txtUKZweieck
        '
        Me.txtUKZweieck.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUKZweieck.Location = New System.Drawing.Point(753, 202)
        Me.txtUKZweieck.Name = "txtUKZweieck"
        Me.txtUKZweieck.Size = New System.Drawing.Size(67, 20)
        Me.txtUKZweieck.TabIndex = 215
        Me.txtUKZweieck.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUSeitenflaecheAs
        '
        Me.txtUSeitenflaecheAs.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUSeitenflaecheAs.Location = New System.Drawing.Point(753, 228)
        Me.txtUSeitenflaecheAs.Name = "txtUSeitenflaecheAs"
        Me.txtUSeitenflaecheAs.Size = New System.Drawing.Size(67, 20)
        Me.txtUSeitenflaecheAs.TabIndex = 218
        Me.txtUSeitenflaecheAs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUESeitenflaecheAs
        '
        Me.lblUESeitenflaecheAs.AutoSize = True
        Me.lblUESeitenflaecheAs.Location = New System.Drawing.Point(823, 232)
        Me.lblUESeitenflaecheAs.Name = "lblUESeitenflaecheAs"
        Me.lblUESeitenflaecheAs.Size = New System.Drawing.Size(24, 13)
        Me.lblUESeitenflaecheAs.TabIndex = 220
        Me.lblUESeitenflaecheAs.Text = "cm²"
        '
        'lblUBSeitenflaecheAs
        '
        Me.lblUBSeitenflaecheAs.AutoSize = True
        Me.lblUBSeitenflaecheAs.Location = New System.Drawing.Point(639, 232)
        Me.lblUBSeitenflaecheAs.Name = "lblUBSeitenflaecheAs"
        Me.lblUBSeitenflaecheAs.Size = New System.Drawing.Size(84, 13)
        Me.lblUBSeitenflaecheAs.TabIndex = 219
        Me.lblUBSeitenflaecheAs.Text = "Seitenfläche As:"
        '
        'txtUInnenzylinderAz
        '
        Me.txtUInnenzylinderAz.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUInnenzylinderAz.Location = New System.Drawing.Point(753, 228)
        Me.txtUInnenzylinderAz.Name = "txtUInnenzylinderAz"
        Me.txtUInnenzylinderAz.Size = New System.Drawing.Size(67, 20)
        Me.txtUInnenzylinderAz.TabIndex = 221
        Me.txtUInnenzylinderAz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUInnenzylinderAz.Visible = False
        '
        'lblUEInnenzylinder
        '
        Me.lblUEInnenzylinder.AutoSize = True
        Me.lblUEInnenzylinder.Location = New System.Drawing.Point(823, 232)
        Me.lblUEInnenzylinder.Name = "lblUEInnenzylinder"
        Me.lblUEInnenzylinder.Size = New System.Drawing.Size(24, 13)
        Me.lblUEInnenzylinder.TabIndex = 223
        Me.lblUEInnenzylinder.Text = "cm²"
        Me.lblUEInnenzylinder.Visible = False
        '
        'lblUBInnenzylinder
        '
        Me.lblUBInnenzylinder.AutoSize = True
        Me.lblUBInnenzylinder.Location = New System.Drawing.Point(639, 232)
        Me.lblUBInnenzylinder.Name = "lblUBInnenzylinder"
        Me.lblUBInnenzylinder.Size = New System.Drawing.Size(89, 13)
        Me.lblUBInnenzylinder.TabIndex = 222
        Me.lblUBInnenzylinder.Text = "Innenzylinder Aiz:"
        Me.lblUBInnenzylinder.Visible = False
        '
        'lblUEr1
        '
        Me.lblUEr1.AutoSize = True
        Me.lblUEr1.Location = New System.Drawing.Point(823, 107)
        Me.lblUEr1.Name = "lblUEr1"
        Me.lblUEr1.Size = New System.Drawing.Size(21, 13)
        Me.lblUEr1.TabIndex = 226
        Me.lblUEr1.Text = "cm"
        Me.lblUEr1.Visible = False
        '
        'lblUBr1
        '
        Me.lblUBr1.AutoSize = True
        Me.lblUBr1.Location = New System.Drawing.Point(639, 107)
        Me.lblUBr1.Name = "lblUBr1"
        Me.lblUBr1.Size = New System.Drawing.Size(55, 13)
        Me.lblUBr1.TabIndex = 225
        Me.lblUBr1.Text = "Radius r1:"
        Me.lblUBr1.Visible = False
        '
        'txtUr1
        '
        Me.txtUr1.Enabled = False
        Me.txtUr1.Location = New System.Drawing.Point(753, 103)
        Me.txtUr1.Name = "txtUr1"
        Me.txtUr1.Size = New System.Drawing.Size(67, 20)
        Me.txtUr1.TabIndex = 224
        Me.txtUr1.Visible = False
        '
        'lblUEr2
        '
        Me.lblUEr2.AutoSize = True
        Me.lblUEr2.Location = New System.Drawing.Point(823, 133)
        Me.lblUEr2.Name = "lblUEr2"
        Me.lblUEr2.Size = New System.Drawing.Size(21, 13)
        Me.lblUEr2.TabIndex = 229
        Me.lblUEr2.Text = "cm"
        Me.lblUEr2.Visible = False
        '
        'lblUBr2
        '
        Me.lblUBr2.AutoSize = True
        Me.lblUBr2.Location = New System.Drawing.Point(639, 133)
        Me.lblUBr2.Name = "lblUBr2"
        Me.lblUBr2.Size = New System.Drawing.Size(55, 13)
        Me.lblUBr2.TabIndex = 228
        Me.lblUBr2.Text = "Radius r2:"
        Me.lblUBr2.Visible = False
        '
        'txtUr2
        '
        Me.txtUr2.Enabled = False
        Me.txtUr2.Location = New System.Drawing.Point(753, 129)
        Me.txtUr2.Name = "txtUr2"
        Me.txtUr2.Size = New System.Drawing.Size(67, 20)
        Me.txtUr2.TabIndex = 227
        Me.txtUr2.Visible = False
        '
        'lblZEIAi
        '
        Me.lblZEIAi.AutoSize = True
        Me.lblZEIAi.Location = New System.Drawing.Point(168, 257)
        Me.lblZEIAi.Name = "lblZEIAi"
        Me.lblZEIAi.Size = New System.Drawing.Size(24, 13)
        Me.lblZEIAi.TabIndex = 232
        Me.lblZEIAi.Text = "cm²"
        Me.lblZEIAi.Visible = False
        '
        'txtZIAi
        '
        Me.txtZIAi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZIAi.Location = New System.Drawing.Point(98, 254)
        Me.txtZIAi.Name = "txtZIAi"
        Me.txtZIAi.Size = New System.Drawing.Size(67, 20)
        Me.txtZIAi.TabIndex = 230
        Me.txtZIAi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtZIAi.Visible = False
        '
        'lblZBIAi
        '
        Me.lblZBIAi.AutoSize = True
        Me.lblZBIAi.Location = New System.Drawing.Point(9, 257)
        Me.lblZBIAi.Name = "lblZBIAi"
        Me.lblZBIAi.Size = New System.Drawing.Size(84, 13)
        Me.lblZBIAi.TabIndex = 231
        Me.lblZBIAi.Text = "Innenzylinder Ai:"
        Me.lblZBIAi.Visible = False
        '
        'btHelp
        '
        Me.btHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHelp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHelp.Location = New System.Drawing.Point(965, 153)
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(69, 27)
        Me.btHelp.TabIndex = 233
        Me.btHelp.Text = "Hilfe"
        Me.btHelp.UseVisualStyleBackColor = False
        '
        'txtUAi
        '
        Me.txtUAi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUAi.Location = New System.Drawing.Point(753, 228)
        Me.txtUAi.Name = "txtUAi"
        Me.txtUAi.Size = New System.Drawing.Size(67, 20)
        Me.txtUAi.TabIndex = 234
        Me.txtUAi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUAi.Visible = False
        '
        'lblUEAi
        '
        Me.lblUEAi.AutoSize = True
        Me.lblUEAi.Location = New System.Drawing.Point(823, 232)
        Me.lblUEAi.Name = "lblUEAi"
        Me.lblUEAi.Size = New System.Drawing.Size(24, 13)
        Me.lblUEAi.TabIndex = 236
        Me.lblUEAi.Text = "cm²"
        Me.lblUEAi.Visible = False
        '
        'lblUBAi
        '
        Me.lblUBAi.AutoSize = True
        Me.lblUBAi.Location = New System.Drawing.Point(639, 232)
        Me.lblUBAi.Name = "lblUBAi"
        Me.lblUBAi.Size = New System.Drawing.Size(78, 13)
        Me.lblUBAi.TabIndex = 235
        Me.lblUBAi.Text = "Innenfläche Ai:"
        Me.lblUBAi.Visible = False
        '
        'cbUHgR
        '
        Me.cbUHgR.AutoSize = True
        Me.cbUHgR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUHgR.Location = New System.Drawing.Point(685, 52)
        Me.cbUHgR.Name = "cbUHgR"
        Me.cbUHgR.Size = New System.Drawing.Size(46, 17)
        Me.cbUHgR.TabIndex = 237
        Me.cbUHgR.Text = "h>R"
        Me.cbUHgR.UseVisualStyleBackColor = True
        Me.cbUHgR.Visible = False
        '
        'lblZRkR
        '
        Me.lblZRkR.AutoSize = True
        Me.lblZRkR.Location = New System.Drawing.Point(9, 105)
        Me.lblZRkR.Name = "lblZRkR"
        Me.lblZRkR.Size = New System.Drawing.Size(49, 13)
        Me.lblZRkR.TabIndex = 9
        Me.lblZRkR.Text = "Radius r:"
        Me.lblZRkR.Visible = False
        '
        'cbUr1
        '
        Me.cbUr1.AutoSize = True
        Me.cbUr1.Location = New System.Drawing.Point(732, 105)
        Me.cbUr1.Name = "cbUr1"
        Me.cbUr1.Size = New System.Drawing.Size(15, 14)
        Me.cbUr1.TabIndex = 254
        Me.cbUr1.UseVisualStyleBackColor = True
        Me.cbUr1.Visible = False
        '
        'cbUGR
        '
        Me.cbUGR.AutoSize = True
        Me.cbUGR.Location = New System.Drawing.Point(732, 78)
        Me.cbUGR.Name = "cbUGR"
        Me.cbUGR.Size = New System.Drawing.Size(15, 14)
        Me.cbUGR.TabIndex = 253
        Me.cbUGR.UseVisualStyleBackColor = True
        '
        'cbUH
        '
        Me.cbUH.AutoSize = True
        Me.cbUH.Location = New System.Drawing.Point(732, 53)
        Me.cbUH.Name = "cbUH"
        Me.cbUH.Size = New System.Drawing.Size(15, 14)
        Me.cbUH.TabIndex = 252
        Me.cbUH.UseVisualStyleBackColor = True
        Me.cbUH.Visible = False
        '
        'cbUAlpha
        '
        Me.cbUAlpha.AutoSize = True
        Me.cbUAlpha.Location = New System.Drawing.Point(732, 105)
        Me.cbUAlpha.Name = "cbUAlpha"
        Me.cbUAlpha.Size = New System.Drawing.Size(15, 14)
        Me.cbUAlpha.TabIndex = 256
        Me.cbUAlpha.UseVisualStyleBackColor = True
        Me.cbUAlpha.Visible = False
        '
        'cbUr2
        '
        Me.cbUr2.AutoSize = True
        Me.cbUr2.Location = New System.Drawing.Point(732, 131)
        Me.cbUr2.Name = "cbUr2"
        Me.cbUr2.Size = New System.Drawing.Size(15, 14)
        Me.cbUr2.TabIndex = 255
        Me.cbUr2.UseVisualStyleBackColor = True
        Me.cbUr2.Visible = False
        '
        'cbUKR
        '
        Me.cbUKR.AutoSize = True
        Me.cbUKR.Location = New System.Drawing.Point(732, 105)
        Me.cbUKR.Name = "cbUKR"
        Me.cbUKR.Size = New System.Drawing.Size(15, 14)
        Me.cbUKR.TabIndex = 257
        Me.cbUKR.UseVisualStyleBackColor = True
        Me.cbUKR.Visible = False
        '
        'lblImax
        '
        Me.lblImax.Location = New System.Drawing.Point(752, 33)
        Me.lblImax.Name = "lblImax"
        Me.lblImax.Size = New System.Drawing.Size(116, 17)
        Me.lblImax.TabIndex = 258
        '
        'btInfo
        '
        Me.btInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btInfo.Location = New System.Drawing.Point(877, 153)
        Me.btInfo.Name = "btInfo"
        Me.btInfo.Size = New System.Drawing.Size(75, 27)
        Me.btInfo.TabIndex = 259
        Me.btInfo.Text = "Info"
        Me.btInfo.UseVisualStyleBackColor = False
        '
        'frmKoerper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1081, 584)
        Me.Controls.Add(Me.btInfo)
        Me.Controls.Add(Me.lblImax)
        Me.Controls.Add(Me.cbUKR)
        Me.Controls.Add(Me.cbUAlpha)
        Me.Controls.Add(Me.cbUr2)
        Me.Controls.Add(Me.cbUr1)
        Me.Controls.Add(Me.cbUGR)
        Me.Controls.Add(Me.cbUH)
        Me.Controls.Add(Me.txtUAi)
        Me.Controls.Add(Me.lblUEAi)
        Me.Controls.Add(Me.lblUBAi)
        Me.Controls.Add(Me.btHelp)
        Me.Controls.Add(Me.lblZEIAi)
        Me.Controls.Add(Me.txtZIAi)
        Me.Controls.Add(Me.lblZBIAi)
        Me.Controls.Add(Me.lblUEr2)
        Me.Controls.Add(Me.lblUBr2)
        Me.Controls.Add(Me.txtUr2)
        Me.Controls.Add(Me.lblUEr1)
        Me.Controls.Add(Me.lblUBr1)
        Me.Controls.Add(Me.txtUr1)
        Me.Controls.Add(Me.txtUKZweieck)
        Me.Controls.Add(Me.txtUInnenzylinderAz)
        Me.Controls.Add(Me.lblUEInnenzylinder)
        Me.Controls.Add(Me.lblUBInnenzylinder)
        Me.Controls.Add(Me.txtUSeitenflaecheAs)
        Me.Controls.Add(Me.lblUESeitenflaecheAs)
        Me.Controls.Add(Me.lblUBSeitenflaecheAs)
        Me.Controls.Add(Me.lblUEKZweieck)
        Me.Controls.Add(Me.pbToroid)
        Me.Controls.Add(Me.pbKugelring)
        Me.Controls.Add(Me.pbKugelkeil)
        Me.Controls.Add(Me.lblUEalpha)
        Me.Controls.Add(Me.lblUBalpha)
        Me.Controls.Add(Me.txtUalpha)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblKEMLS)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtKMLS)
        Me.Controls.Add(Me.lblPESHHL)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtPSHHL)
        Me.Controls.Add(Me.lblPESHHB)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPSHHB)
        Me.Controls.Add(Me.lblQERDe)
        Me.Controls.Add(Me.txtQRDe)
        Me.Controls.Add(Me.pbQuader)
        Me.Controls.Add(Me.pbWuerfel)
        Me.Controls.Add(Me.pbKugel)
        Me.Controls.Add(Me.pbKugelschicht)
        Me.Controls.Add(Me.pbKugelschale)
        Me.Controls.Add(Me.pbKugelabschnitt)
        Me.Controls.Add(Me.pbKugelausschnitt)
        Me.Controls.Add(Me.pbKegelstumpf)
        Me.Controls.Add(Me.pbKreiskegel)
        Me.Controls.Add(Me.pbPyramidenstumpf)
        Me.Controls.Add(Me.pbPyramide)
        Me.Controls.Add(Me.pbHohlzylinder)
        Me.Controls.Add(Me.pbKreiszylinder)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.lblQEV)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.txtQV)
        Me.Controls.Add(Me.lblQEAo)
        Me.Controls.Add(Me.lblQEAm)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.txtQAo)
        Me.Controls.Add(Me.txtQAm)
        Me.Controls.Add(Me.lblQEAd)
        Me.Controls.Add(Me.lblQEAg)
        Me.Controls.Add(Me.txtQAd)
        Me.Controls.Add(Me.txtQAg)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.btQC)
        Me.Controls.Add(Me.btQStart)
        Me.Controls.Add(Me.cbQEinheit)
        Me.Controls.Add(Me.lblQEc)
        Me.Controls.Add(Me.lblQEb)
        Me.Controls.Add(Me.lblQBc)
        Me.Controls.Add(Me.txtQC)
        Me.Controls.Add(Me.cbQKoerper)
        Me.Controls.Add(Me.lblQBb)
        Me.Controls.Add(Me.txtQB)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.txtQA)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.lblUEV)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.txtUV)
        Me.Controls.Add(Me.lblUEAo)
        Me.Controls.Add(Me.lblUEAm)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.txtUAo)
        Me.Controls.Add(Me.txtUAm)
        Me.Controls.Add(Me.lblUEAd)
        Me.Controls.Add(Me.lblUEAg)
        Me.Controls.Add(Me.txtUAd)
        Me.Controls.Add(Me.txtUAg)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.btUC)
        Me.Controls.Add(Me.btUStart)
        Me.Controls.Add(Me.cbUEinheit)
        Me.Controls.Add(Me.lblUEKR)
        Me.Controls.Add(Me.lblUEGR)
        Me.Controls.Add(Me.lblUBKR)
        Me.Controls.Add(Me.txtUKR)
        Me.Controls.Add(Me.cbUKoerper)
        Me.Controls.Add(Me.lblUBGR)
        Me.Controls.Add(Me.txtUGR)
        Me.Controls.Add(Me.txtUH)
        Me.Controls.Add(Me.lblUBAg)
        Me.Controls.Add(Me.lblUBAd)
        Me.Controls.Add(Me.lblUBAm)
        Me.Controls.Add(Me.lblKEV)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtKV)
        Me.Controls.Add(Me.lblKEAo)
        Me.Controls.Add(Me.lblKEAm)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txtKAo)
        Me.Controls.Add(Me.txtKAm)
        Me.Controls.Add(Me.lblKEAd)
        Me.Controls.Add(Me.lblKEAg)
        Me.Controls.Add(Me.txtKAd)
        Me.Controls.Add(Me.txtKAg)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.btKC)
        Me.Controls.Add(Me.btKStart)
        Me.Controls.Add(Me.cbKEinheit)
        Me.Controls.Add(Me.lblKEKR)
        Me.Controls.Add(Me.lblKEGR)
        Me.Controls.Add(Me.lblKBKR)
        Me.Controls.Add(Me.txtKKR)
        Me.Controls.Add(Me.cbKKoerper)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.txtKGR)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.txtKH)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.lblKBAd)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.lblPEV)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtPV)
        Me.Controls.Add(Me.lblPEAo)
        Me.Controls.Add(Me.lblPEAm)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtPAO)
        Me.Controls.Add(Me.txtPAM)
        Me.Controls.Add(Me.lblPEAd)
        Me.Controls.Add(Me.lblPEAg)
        Me.Controls.Add(Me.txtPAD)
        Me.Controls.Add(Me.txtPAG)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.btPC)
        Me.Controls.Add(Me.btPStart)
        Me.Controls.Add(Me.cbPEinheit)
        Me.Controls.Add(Me.lblPEKB)
        Me.Controls.Add(Me.lblPEGB)
        Me.Controls.Add(Me.lblPEKL)
        Me.Controls.Add(Me.lblPEGL)
        Me.Controls.Add(Me.lblPBKB)
        Me.Controls.Add(Me.txtPKB)
        Me.Controls.Add(Me.lblPBKL)
        Me.Controls.Add(Me.txtPKL)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtPGB)
        Me.Controls.Add(Me.cbPKoerper)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtPGL)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtPH)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lblPBAd)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.lblCR)
        Me.Controls.Add(Me.lblZEV)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtZV)
        Me.Controls.Add(Me.lblZEAo)
        Me.Controls.Add(Me.lblZEAm)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtZAo)
        Me.Controls.Add(Me.txtZAm)
        Me.Controls.Add(Me.lblZEAd)
        Me.Controls.Add(Me.lblZEAg)
        Me.Controls.Add(Me.txtZAd)
        Me.Controls.Add(Me.txtZAg)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btZC)
        Me.Controls.Add(Me.btZStart)
        Me.Controls.Add(Me.cbZEinheit)
        Me.Controls.Add(Me.lblZEkR)
        Me.Controls.Add(Me.lblZEgR)
        Me.Controls.Add(Me.lblZRkR)
        Me.Controls.Add(Me.txtZKR)
        Me.Controls.Add(Me.cbZKoerper)
        Me.Controls.Add(Me.lblRgR)
        Me.Controls.Add(Me.txtZGR)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtZH)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.lblUBKZweieck)
        Me.Controls.Add(Me.cbUHgR)
        Me.Controls.Add(Me.lblUBH)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmKoerper"
        Me.Text = "Körperberechnungen (Zylinder, Pyramide, Kegel, Kugel, Quader)"
        CType(Me.pbKreiszylinder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHohlzylinder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbPyramidenstumpf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbPyramide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKegelstumpf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKreiskegel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKugelabschnitt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKugelausschnitt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKugelschicht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKugelschale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKugel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbQuader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbWuerfel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKugelkeil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbKugelring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbToroid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
