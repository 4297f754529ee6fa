Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnHorizTank = New System.Windows.Forms.Button()
        Me.btnVertTank = New System.Windows.Forms.Button()
        Me.btnRectTank = New System.Windows.Forms.Button()
        Me.btnVolConvert = New System.Windows.Forms.Button()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.pnlHorizTank = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.imgHorizTank = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnHorizCalculate = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtHorizLiquidHeight = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.comboHorizMeasurement = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtHorizLength = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtHorizDiameter = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlVertTank = New System.Windows.Forms.Panel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.imgVertTank = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.btnVertCalculate = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtVertLiquidHeight = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.comboVertMeasurement = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtVertHeight = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtVertDiameter = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.pnlRectTank = New System.Windows.Forms.Panel()
        Me.txtRectHeight = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.imgRectTank = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.btnRectCalculate = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtRectLiquidHeight = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.comboRectMeasurement = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtRectWidth = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtRectLength = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.pnlVolConvert = New System.Windows.Forms.Panel()
        Me.lblConvertResultType = New System.Windows.Forms.Label()
        Me.lblConvertResult = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lstConvertTo = New System.Windows.Forms.ListBox()
        Me.lstConvertFrom = New System.Windows.Forms.ListBox()
        Me.btnConvertCalculate = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtInputVolume = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlAbout = New System.Windows.Forms.Panel()
        Me.linkAboutVisitWebsite = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.linkWebsite = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblVertRemBBL = New VolumeCalculator.FadeLabel()
        Me.lblVertRemGus = New VolumeCalculator.FadeLabel()
        Me.lblVertRemGuk = New VolumeCalculator.FadeLabel()
        Me.lblVertCapBBL = New VolumeCalculator.FadeLabel()
        Me.lblVertCapGus = New VolumeCalculator.FadeLabel()
        Me.lblVertCapGuk = New VolumeCalculator.FadeLabel()
        Me.lblVertRemCuft = New VolumeCalculator.FadeLabel()
        Me.lblVertRemMeter = New VolumeCalculator.FadeLabel()
        Me.lblVertRemLitre = New VolumeCalculator.FadeLabel()
        Me.lblVertCapCuft = New VolumeCalculator.FadeLabel()
        Me.lblVertCapMeter = New VolumeCalculator.FadeLabel()
        Me.lblVertCapLitre = New VolumeCalculator.FadeLabel()
        Me.lblRectRemBBL = New VolumeCalculator.FadeLabel()
        Me.lblRectRemGus = New VolumeCalculator.FadeLabel()
        Me.lblRectRemGuk = New VolumeCalculator.FadeLabel()
        Me.lblRectCapBBL = New VolumeCalculator.FadeLabel()
        Me.lblRectCapGus = New VolumeCalculator.FadeLabel()
        Me.lblRectCapGuk = New VolumeCalculator.FadeLabel()
        Me.lblRectRemCuft = New VolumeCalculator.FadeLabel()
        Me.lblRectRemMeter = New VolumeCalculator.FadeLabel()
        Me.lblRectRemLitre = New VolumeCalculator.FadeLabel()
        Me.lblRectCapCuft = New VolumeCalculator.FadeLabel()
        Me.lblRectCapMeter = New VolumeCalculator.FadeLabel()
        Me.lblRectCapLitre = New VolumeCalculator.FadeLabel()
        Me.lblHorizRemBBL = New VolumeCalculator.FadeLabel()
        Me.lblHorizRemGus = New VolumeCalculator.FadeLabel()
        Me.lblHorizRemGuk = New VolumeCalculator.FadeLabel()
        Me.lblHorizCapBBL = New VolumeCalculator.FadeLabel()
        Me.lblHorizCapGus = New VolumeCalculator.FadeLabel()
        Me.lblHorizCapGuk = New VolumeCalculator.FadeLabel()
        Me.lblHorizRemCuft = New VolumeCalculator.FadeLabel()
        Me.lblHorizRemMeter = New VolumeCalculator.FadeLabel()
        Me.lblHorizRemLitre = New VolumeCalculator.FadeLabel()
        Me.lblHorizCapCuft = New VolumeCalculator.FadeLabel()
        Me.lblHorizCapMeter = New VolumeCalculator.FadeLabel()
        Me.lblHorizCapLitre = New VolumeCalculator.FadeLabel()
        Me.pnlHorizTank.SuspendLayout()
        CType(Me.imgHorizTank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVertTank.SuspendLayout()
        CType(Me.imgVertTank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRectTank.SuspendLayout()
        CType(Me.imgRectTank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVolConvert.SuspendLayout()
        Me.pnlAbout.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnHorizTank
        '
        Me.btnHorizTank.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnHorizTank.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHorizTank.FlatAppearance.BorderSize = 0
        Me.btnHorizTank.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHorizTank.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorizTank.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnHorizTank.Location = New System.Drawing.Point(9, 80)
        Me.btnHorizTank.Name = "btnHorizTank"
        Me.btnHorizTank.Size = New System.Drawing.Size(189, 40)
        Me.btnHorizTank.TabIndex = 1
        Me.btnHorizTank.Text = "Horizontal Cylindrical Tanks"
        Me.btnHorizTank.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHorizTank.UseVisualStyleBackColor = False
        '
        'btnVertTank
        '
        Me.btnVertTank.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnVertTank.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVertTank.FlatAppearance.BorderSize = 0
        Me.btnVertTank.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVertTank.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVertTank.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnVertTank.Location = New System.Drawing.Point(199, 80)
        Me.btnVertTank.Name = "btnVertTank"
        Me.btnVertTank.Size = New System.Drawing.Size(173, 40)
        Me.btnVertTank.TabIndex = 2
        Me.btnVertTank.Text = "Vertical Cylindrical Tanks"
        Me.btnVertTank.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVertTank.UseVisualStyleBackColor = False
        '
        'btnRectTank
        '
        Me.btnRectTank.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRectTank.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRectTank.FlatAppearance.BorderSize = 0
        Me.btnRectTank.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRectTank.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRectTank.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRectTank.Location = New System.Drawing.Point(373, 80)
        Me.btnRectTank.Name = "btnRectTank"
        Me.btnRectTank.Size = New System.Drawing.Size(134, 40)
        Me.btnRectTank.TabIndex = 3
        Me.btnRectTank.Text = "Rectangular Tanks"
        Me.btnRectTank.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRectTank.UseVisualStyleBackColor = False
        '
        'btnVolConvert
        '
        Me.btnVolConvert.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnVolConvert.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVolConvert.FlatAppearance.BorderSize = 0
        Me.btnVolConvert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVolConvert.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVolConvert.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnVolConvert.Location = New System.Drawing.Point(508, 80)
        Me.btnVolConvert.Name = "btnVolConvert"
        Me.btnVolConvert.Size = New System.Drawing.Size(128, 40)
        Me.btnVolConvert.TabIndex = 4
        Me.btnVolConvert.Text = "Volume Converter"
        Me.btnVolConvert.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVolConvert.UseVisualStyleBackColor = False
        '
        'btnAbout
        '
        Me.btnAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAbout.FlatAppearance.BorderSize = 0
        Me.btnAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbout.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbout.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAbout.Location = New System.Drawing.Point(637, 80)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(138, 40)
        Me.btnAbout.TabIndex = 5
        Me.btnAbout.Text = "About Brightwater Storage"
        Me.btnAbout.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAbout.UseVisualStyleBackColor = False
        '
        'pnlHorizTank
        '
        Me.pnlHorizTank.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnlHorizTank.Controls.Add(Me.Label68)
        Me.pnlHorizTank.Controls.Add(Me.imgHorizTank)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizRemBBL)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizRemGus)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizRemGuk)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizCapBBL)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizCapGus)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizCapGuk)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizRemCuft)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizRemMeter)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizRemLitre)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizCapCuft)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizCapMeter)
        Me.pnlHorizTank.Controls.Add(Me.lblHorizCapLitre)
        Me.pnlHorizTank.Controls.Add(Me.Label22)
        Me.pnlHorizTank.Controls.Add(Me.Label23)
        Me.pnlHorizTank.Controls.Add(Me.Label24)
        Me.pnlHorizTank.Controls.Add(Me.Label21)
        Me.pnlHorizTank.Controls.Add(Me.Label20)
        Me.pnlHorizTank.Controls.Add(Me.Label19)
        Me.pnlHorizTank.Controls.Add(Me.Label16)
        Me.pnlHorizTank.Controls.Add(Me.Label17)
        Me.pnlHorizTank.Controls.Add(Me.Label18)
        Me.pnlHorizTank.Controls.Add(Me.Label15)
        Me.pnlHorizTank.Controls.Add(Me.Label14)
        Me.pnlHorizTank.Controls.Add(Me.Label13)
        Me.pnlHorizTank.Controls.Add(Me.Label1)
        Me.pnlHorizTank.Controls.Add(Me.btnHorizCalculate)
        Me.pnlHorizTank.Controls.Add(Me.Label12)
        Me.pnlHorizTank.Controls.Add(Me.Label11)
        Me.pnlHorizTank.Controls.Add(Me.txtHorizLiquidHeight)
        Me.pnlHorizTank.Controls.Add(Me.Label10)
        Me.pnlHorizTank.Controls.Add(Me.comboHorizMeasurement)
        Me.pnlHorizTank.Controls.Add(Me.Label9)
        Me.pnlHorizTank.Controls.Add(Me.txtHorizLength)
        Me.pnlHorizTank.Controls.Add(Me.Label8)
        Me.pnlHorizTank.Controls.Add(Me.txtHorizDiameter)
        Me.pnlHorizTank.Controls.Add(Me.Label7)
        Me.pnlHorizTank.Controls.Add(Me.Label6)
        Me.pnlHorizTank.Location = New System.Drawing.Point(9, 120)
        Me.pnlHorizTank.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlHorizTank.Name = "pnlHorizTank"
        Me.pnlHorizTank.Size = New System.Drawing.Size(872, 388)
        Me.pnlHorizTank.TabIndex = 6
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(404, 169)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(419, 13)
        Me.Label68.TabIndex = 40
        Me.Label68.Text = "Capacity based upon a tank with flat ends (no allowance has been made for dish end" & _
    "s)."
        '
        'imgHorizTank
        '
        Me.imgHorizTank.BackgroundImage = My.Resources.Resources.horizTankEmpty
        Me.imgHorizTank.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.imgHorizTank.Location = New System.Drawing.Point(23, 21)
        Me.imgHorizTank.Name = "imgHorizTank"
        Me.imgHorizTank.Size = New System.Drawing.Size(340, 188)
        Me.imgHorizTank.TabIndex = 39
        Me.imgHorizTank.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(450, 353)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 15)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "BBL"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(450, 327)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 15)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "Gallons (US)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(450, 301)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 15)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Gallons (UK)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(20, 353)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 15)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "Cu.ft"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(20, 327)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 15)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "Meters Cubed"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(20, 301)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 15)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "Litres"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(726, 271)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(97, 16)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Tank Contents"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(594, 271)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 16)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Tank Capacity"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(450, 271)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(94, 16)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Measurement"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(296, 271)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 16)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Tank Contents"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(164, 271)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 16)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Tank Capacity"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 271)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 16)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Measurement"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(247, 18)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Calculation Results (Approximate)"
        '
        'btnHorizCalculate
        '
        Me.btnHorizCalculate.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorizCalculate.ForeColor = System.Drawing.Color.Black
        Me.btnHorizCalculate.Location = New System.Drawing.Point(546, 188)
        Me.btnHorizCalculate.Name = "btnHorizCalculate"
        Me.btnHorizCalculate.Size = New System.Drawing.Size(144, 40)
        Me.btnHorizCalculate.TabIndex = 13
        Me.btnHorizCalculate.Text = "Calculate"
        Me.btnHorizCalculate.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(625, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 14)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Optional:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(625, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(211, 42)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Enter liquid height to work out approximate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tank contents." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Same measu" & _
    "rement required throughout)."
        '
        'txtHorizLiquidHeight
        '
        Me.txtHorizLiquidHeight.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHorizLiquidHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtHorizLiquidHeight.Location = New System.Drawing.Point(761, 123)
        Me.txtHorizLiquidHeight.MaxLength = 6
        Me.txtHorizLiquidHeight.Name = "txtHorizLiquidHeight"
        Me.txtHorizLiquidHeight.Size = New System.Drawing.Size(64, 25)
        Me.txtHorizLiquidHeight.TabIndex = 10
        Me.txtHorizLiquidHeight.Text = "0"
        Me.txtHorizLiquidHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHorizLiquidHeight.WordWrap = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(625, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Liquid Height"
        '
        'comboHorizMeasurement
        '
        Me.comboHorizMeasurement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboHorizMeasurement.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboHorizMeasurement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.comboHorizMeasurement.FormattingEnabled = True
        Me.comboHorizMeasurement.ItemHeight = 16
        Me.comboHorizMeasurement.Items.AddRange(New Object() {"Millimeters", "Inches"})
        Me.comboHorizMeasurement.Location = New System.Drawing.Point(480, 123)
        Me.comboHorizMeasurement.Name = "comboHorizMeasurement"
        Me.comboHorizMeasurement.Size = New System.Drawing.Size(121, 24)
        Me.comboHorizMeasurement.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(387, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Measurement"
        '
        'txtHorizLength
        '
        Me.txtHorizLength.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHorizLength.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtHorizLength.Location = New System.Drawing.Point(480, 92)
        Me.txtHorizLength.MaxLength = 6
        Me.txtHorizLength.Name = "txtHorizLength"
        Me.txtHorizLength.Size = New System.Drawing.Size(64, 25)
        Me.txtHorizLength.TabIndex = 5
        Me.txtHorizLength.Text = "0"
        Me.txtHorizLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHorizLength.WordWrap = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(387, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 16)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Length"
        '
        'txtHorizDiameter
        '
        Me.txtHorizDiameter.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHorizDiameter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtHorizDiameter.Location = New System.Drawing.Point(480, 61)
        Me.txtHorizDiameter.MaxLength = 6
        Me.txtHorizDiameter.Name = "txtHorizDiameter"
        Me.txtHorizDiameter.Size = New System.Drawing.Size(64, 25)
        Me.txtHorizDiameter.TabIndex = 3
        Me.txtHorizDiameter.Text = "0"
        Me.txtHorizDiameter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHorizDiameter.WordWrap = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(387, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Diameter"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(376, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(343, 19)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Enter horizontal cylindrical tank dimensions"
        '
        'pnlVertTank
        '
        Me.pnlVertTank.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnlVertTank.Controls.Add(Me.Label69)
        Me.pnlVertTank.Controls.Add(Me.imgVertTank)
        Me.pnlVertTank.Controls.Add(Me.lblVertRemBBL)
        Me.pnlVertTank.Controls.Add(Me.lblVertRemGus)
        Me.pnlVertTank.Controls.Add(Me.lblVertRemGuk)
        Me.pnlVertTank.Controls.Add(Me.lblVertCapBBL)
        Me.pnlVertTank.Controls.Add(Me.lblVertCapGus)
        Me.pnlVertTank.Controls.Add(Me.lblVertCapGuk)
        Me.pnlVertTank.Controls.Add(Me.lblVertRemCuft)
        Me.pnlVertTank.Controls.Add(Me.lblVertRemMeter)
        Me.pnlVertTank.Controls.Add(Me.lblVertRemLitre)
        Me.pnlVertTank.Controls.Add(Me.lblVertCapCuft)
        Me.pnlVertTank.Controls.Add(Me.lblVertCapMeter)
        Me.pnlVertTank.Controls.Add(Me.lblVertCapLitre)
        Me.pnlVertTank.Controls.Add(Me.Label2)
        Me.pnlVertTank.Controls.Add(Me.Label25)
        Me.pnlVertTank.Controls.Add(Me.Label26)
        Me.pnlVertTank.Controls.Add(Me.Label27)
        Me.pnlVertTank.Controls.Add(Me.Label28)
        Me.pnlVertTank.Controls.Add(Me.Label29)
        Me.pnlVertTank.Controls.Add(Me.Label30)
        Me.pnlVertTank.Controls.Add(Me.Label31)
        Me.pnlVertTank.Controls.Add(Me.Label32)
        Me.pnlVertTank.Controls.Add(Me.Label33)
        Me.pnlVertTank.Controls.Add(Me.Label34)
        Me.pnlVertTank.Controls.Add(Me.Label35)
        Me.pnlVertTank.Controls.Add(Me.Label36)
        Me.pnlVertTank.Controls.Add(Me.btnVertCalculate)
        Me.pnlVertTank.Controls.Add(Me.Label37)
        Me.pnlVertTank.Controls.Add(Me.Label38)
        Me.pnlVertTank.Controls.Add(Me.txtVertLiquidHeight)
        Me.pnlVertTank.Controls.Add(Me.Label39)
        Me.pnlVertTank.Controls.Add(Me.comboVertMeasurement)
        Me.pnlVertTank.Controls.Add(Me.Label40)
        Me.pnlVertTank.Controls.Add(Me.txtVertHeight)
        Me.pnlVertTank.Controls.Add(Me.Label41)
        Me.pnlVertTank.Controls.Add(Me.txtVertDiameter)
        Me.pnlVertTank.Controls.Add(Me.Label42)
        Me.pnlVertTank.Controls.Add(Me.Label43)
        Me.pnlVertTank.Location = New System.Drawing.Point(9, 120)
        Me.pnlVertTank.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlVertTank.Name = "pnlVertTank"
        Me.pnlVertTank.Size = New System.Drawing.Size(872, 388)
        Me.pnlVertTank.TabIndex = 7
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(528, 169)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(186, 13)
        Me.Label69.TabIndex = 78
        Me.Label69.Text = "Capacity based upon flat bottom tank."
        '
        'imgVertTank
        '
        Me.imgVertTank.BackgroundImage = My.Resources.Resources.vertTankEmpty
        Me.imgVertTank.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.imgVertTank.Location = New System.Drawing.Point(23, 6)
        Me.imgVertTank.Name = "imgVertTank"
        Me.imgVertTank.Size = New System.Drawing.Size(340, 216)
        Me.imgVertTank.TabIndex = 77
        Me.imgVertTank.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(450, 353)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 15)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "BBL"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(450, 327)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 15)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "Gallons (US)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(450, 301)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 15)
        Me.Label26.TabIndex = 62
        Me.Label26.Text = "Gallons (UK)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(20, 353)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 15)
        Me.Label27.TabIndex = 61
        Me.Label27.Text = "Cu.ft"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(20, 327)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 15)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "Meters Cubed"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(20, 301)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 15)
        Me.Label29.TabIndex = 59
        Me.Label29.Text = "Litres"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(726, 271)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(97, 16)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "Tank Contents"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(594, 271)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 16)
        Me.Label31.TabIndex = 57
        Me.Label31.Text = "Tank Capacity"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(450, 271)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 16)
        Me.Label32.TabIndex = 56
        Me.Label32.Text = "Measurement"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(296, 271)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(97, 16)
        Me.Label33.TabIndex = 55
        Me.Label33.Text = "Tank Contents"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(164, 271)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(97, 16)
        Me.Label34.TabIndex = 54
        Me.Label34.Text = "Tank Capacity"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(20, 271)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(94, 16)
        Me.Label35.TabIndex = 53
        Me.Label35.Text = "Measurement"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(20, 240)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(247, 18)
        Me.Label36.TabIndex = 52
        Me.Label36.Text = "Calculation Results (Approximate)"
        '
        'btnVertCalculate
        '
        Me.btnVertCalculate.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVertCalculate.ForeColor = System.Drawing.Color.Black
        Me.btnVertCalculate.Location = New System.Drawing.Point(546, 188)
        Me.btnVertCalculate.Name = "btnVertCalculate"
        Me.btnVertCalculate.Size = New System.Drawing.Size(144, 40)
        Me.btnVertCalculate.TabIndex = 51
        Me.btnVertCalculate.Text = "Calculate"
        Me.btnVertCalculate.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(625, 59)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 14)
        Me.Label37.TabIndex = 50
        Me.Label37.Text = "Optional:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(625, 73)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(211, 42)
        Me.Label38.TabIndex = 49
        Me.Label38.Text = "Enter liquid height to work out approximate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tank contents." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Same measu" & _
    "rement required throughout)."
        '
        'txtVertLiquidHeight
        '
        Me.txtVertLiquidHeight.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVertLiquidHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtVertLiquidHeight.Location = New System.Drawing.Point(761, 123)
        Me.txtVertLiquidHeight.MaxLength = 6
        Me.txtVertLiquidHeight.Name = "txtVertLiquidHeight"
        Me.txtVertLiquidHeight.Size = New System.Drawing.Size(64, 25)
        Me.txtVertLiquidHeight.TabIndex = 48
        Me.txtVertLiquidHeight.Text = "0"
        Me.txtVertLiquidHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVertLiquidHeight.WordWrap = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(625, 127)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(83, 16)
        Me.Label39.TabIndex = 47
        Me.Label39.Text = "Liquid Height"
        '
        'comboVertMeasurement
        '
        Me.comboVertMeasurement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboVertMeasurement.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboVertMeasurement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.comboVertMeasurement.FormattingEnabled = True
        Me.comboVertMeasurement.ItemHeight = 16
        Me.comboVertMeasurement.Items.AddRange(New Object() {"Millimeters", "Inches"})
        Me.comboVertMeasurement.Location = New System.Drawing.Point(480, 123)
        Me.comboVertMeasurement.Name = "comboVertMeasurement"
        Me.comboVertMeasurement.Size = New System.Drawing.Size(121, 24)
        Me.comboVertMeasurement.TabIndex = 46
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(387, 127)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(87, 16)
        Me.Label40.TabIndex = 45
        Me.Label40.Text = "Measurement"
        '
        'txtVertHeight
        '
        Me.txtVertHeight.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVertHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtVertHeight.Location = New System.Drawing.Point(480, 92)
        Me.txtVertHeight.MaxLength = 6
        Me.txtVertHeight.Name = "txtVertHeight"
        Me.txtVertHeight.Size = New System.Drawing.Size(64, 25)
        Me.txtVertHeight.TabIndex = 44
        Me.txtVertHeight.Text = "0"
        Me.txtVertHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVertHeight.WordWrap = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(387, 96)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 16)
        Me.Label41.TabIndex = 43
        Me.Label41.Text = "Height"
        '
        'txtVertDiameter
        '
        Me.txtVertDiameter.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVertDiameter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtVertDiameter.Location = New System.Drawing.Point(480, 61)
        Me.txtVertDiameter.MaxLength = 6
        Me.txtVertDiameter.Name = "txtVertDiameter"
        Me.txtVertDiameter.Size = New System.Drawing.Size(64, 25)
        Me.txtVertDiameter.TabIndex = 42
        Me.txtVertDiameter.Text = "0"
        Me.txtVertDiameter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVertDiameter.WordWrap = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(387, 65)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(60, 16)
        Me.Label42.TabIndex = 41
        Me.Label42.Text = "Diameter"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(376, 21)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(321, 19)
        Me.Label43.TabIndex = 40
        Me.Label43.Text = "Enter vertical cylindrical tank dimensions"
        '
        'pnlRectTank
        '
        Me.pnlRectTank.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnlRectTank.Controls.Add(Me.txtRectHeight)
        Me.pnlRectTank.Controls.Add(Me.Label63)
        Me.pnlRectTank.Controls.Add(Me.imgRectTank)
        Me.pnlRectTank.Controls.Add(Me.lblRectRemBBL)
        Me.pnlRectTank.Controls.Add(Me.lblRectRemGus)
        Me.pnlRectTank.Controls.Add(Me.lblRectRemGuk)
        Me.pnlRectTank.Controls.Add(Me.lblRectCapBBL)
        Me.pnlRectTank.Controls.Add(Me.lblRectCapGus)
        Me.pnlRectTank.Controls.Add(Me.lblRectCapGuk)
        Me.pnlRectTank.Controls.Add(Me.lblRectRemCuft)
        Me.pnlRectTank.Controls.Add(Me.lblRectRemMeter)
        Me.pnlRectTank.Controls.Add(Me.lblRectRemLitre)
        Me.pnlRectTank.Controls.Add(Me.lblRectCapCuft)
        Me.pnlRectTank.Controls.Add(Me.lblRectCapMeter)
        Me.pnlRectTank.Controls.Add(Me.lblRectCapLitre)
        Me.pnlRectTank.Controls.Add(Me.Label3)
        Me.pnlRectTank.Controls.Add(Me.Label44)
        Me.pnlRectTank.Controls.Add(Me.Label45)
        Me.pnlRectTank.Controls.Add(Me.Label46)
        Me.pnlRectTank.Controls.Add(Me.Label47)
        Me.pnlRectTank.Controls.Add(Me.Label48)
        Me.pnlRectTank.Controls.Add(Me.Label49)
        Me.pnlRectTank.Controls.Add(Me.Label50)
        Me.pnlRectTank.Controls.Add(Me.Label51)
        Me.pnlRectTank.Controls.Add(Me.Label52)
        Me.pnlRectTank.Controls.Add(Me.Label53)
        Me.pnlRectTank.Controls.Add(Me.Label54)
        Me.pnlRectTank.Controls.Add(Me.Label55)
        Me.pnlRectTank.Controls.Add(Me.btnRectCalculate)
        Me.pnlRectTank.Controls.Add(Me.Label56)
        Me.pnlRectTank.Controls.Add(Me.Label57)
        Me.pnlRectTank.Controls.Add(Me.txtRectLiquidHeight)
        Me.pnlRectTank.Controls.Add(Me.Label58)
        Me.pnlRectTank.Controls.Add(Me.comboRectMeasurement)
        Me.pnlRectTank.Controls.Add(Me.Label59)
        Me.pnlRectTank.Controls.Add(Me.txtRectWidth)
        Me.pnlRectTank.Controls.Add(Me.Label60)
        Me.pnlRectTank.Controls.Add(Me.txtRectLength)
        Me.pnlRectTank.Controls.Add(Me.Label61)
        Me.pnlRectTank.Controls.Add(Me.Label62)
        Me.pnlRectTank.Location = New System.Drawing.Point(9, 120)
        Me.pnlRectTank.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlRectTank.Name = "pnlRectTank"
        Me.pnlRectTank.Size = New System.Drawing.Size(872, 388)
        Me.pnlRectTank.TabIndex = 8
        '
        'txtRectHeight
        '
        Me.txtRectHeight.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRectHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtRectHeight.Location = New System.Drawing.Point(480, 123)
        Me.txtRectHeight.MaxLength = 6
        Me.txtRectHeight.Name = "txtRectHeight"
        Me.txtRectHeight.Size = New System.Drawing.Size(64, 25)
        Me.txtRectHeight.TabIndex = 83
        Me.txtRectHeight.Text = "0"
        Me.txtRectHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRectHeight.WordWrap = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(387, 127)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(45, 16)
        Me.Label63.TabIndex = 116
        Me.Label63.Text = "Height"
        '
        'imgRectTank
        '
        Me.imgRectTank.BackgroundImage = My.Resources.Resources.rectTankEmpty
        Me.imgRectTank.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.imgRectTank.Location = New System.Drawing.Point(23, 6)
        Me.imgRectTank.Name = "imgRectTank"
        Me.imgRectTank.Size = New System.Drawing.Size(340, 216)
        Me.imgRectTank.TabIndex = 115
        Me.imgRectTank.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(450, 353)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 15)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "BBL"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(450, 327)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(78, 15)
        Me.Label44.TabIndex = 101
        Me.Label44.Text = "Gallons (US)"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(450, 301)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(78, 15)
        Me.Label45.TabIndex = 100
        Me.Label45.Text = "Gallons (UK)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(20, 353)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(32, 15)
        Me.Label46.TabIndex = 99
        Me.Label46.Text = "Cu.ft"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(20, 327)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(84, 15)
        Me.Label47.TabIndex = 98
        Me.Label47.Text = "Meters Cubed"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(20, 301)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 15)
        Me.Label48.TabIndex = 97
        Me.Label48.Text = "Litres"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(726, 271)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(97, 16)
        Me.Label49.TabIndex = 96
        Me.Label49.Text = "Tank Contents"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(594, 271)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(97, 16)
        Me.Label50.TabIndex = 95
        Me.Label50.Text = "Tank Capacity"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(450, 271)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(94, 16)
        Me.Label51.TabIndex = 94
        Me.Label51.Text = "Measurement"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(296, 271)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(97, 16)
        Me.Label52.TabIndex = 93
        Me.Label52.Text = "Tank Contents"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(164, 271)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(97, 16)
        Me.Label53.TabIndex = 92
        Me.Label53.Text = "Tank Capacity"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(20, 271)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(94, 16)
        Me.Label54.TabIndex = 91
        Me.Label54.Text = "Measurement"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(20, 240)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(247, 18)
        Me.Label55.TabIndex = 90
        Me.Label55.Text = "Calculation Results (Approximate)"
        '
        'btnRectCalculate
        '
        Me.btnRectCalculate.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRectCalculate.ForeColor = System.Drawing.Color.Black
        Me.btnRectCalculate.Location = New System.Drawing.Point(546, 188)
        Me.btnRectCalculate.Name = "btnRectCalculate"
        Me.btnRectCalculate.Size = New System.Drawing.Size(144, 40)
        Me.btnRectCalculate.TabIndex = 89
        Me.btnRectCalculate.Text = "Calculate"
        Me.btnRectCalculate.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(625, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(55, 14)
        Me.Label56.TabIndex = 88
        Me.Label56.Text = "Optional:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(625, 73)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(211, 42)
        Me.Label57.TabIndex = 87
        Me.Label57.Text = "Enter liquid height to work out approximate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tank contents." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Same measu" & _
    "rement required throughout)."
        '
        'txtRectLiquidHeight
        '
        Me.txtRectLiquidHeight.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRectLiquidHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtRectLiquidHeight.Location = New System.Drawing.Point(761, 123)
        Me.txtRectLiquidHeight.MaxLength = 6
        Me.txtRectLiquidHeight.Name = "txtRectLiquidHeight"
        Me.txtRectLiquidHeight.Size = New System.Drawing.Size(64, 25)
        Me.txtRectLiquidHeight.TabIndex = 86
        Me.txtRectLiquidHeight.Text = "0"
        Me.txtRectLiquidHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRectLiquidHeight.WordWrap = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(625, 127)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(83, 16)
        Me.Label58.TabIndex = 85
        Me.Label58.Text = "Liquid Height"
        '
        'comboRectMeasurement
        '
        Me.comboRectMeasurement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboRectMeasurement.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboRectMeasurement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.comboRectMeasurement.FormattingEnabled = True
        Me.comboRectMeasurement.ItemHeight = 16
        Me.comboRectMeasurement.Items.AddRange(New Object() {"Millimeters", "Inches"})
        Me.comboRectMeasurement.Location = New System.Drawing.Point(480, 154)
        Me.comboRectMeasurement.Name = "comboRectMeasurement"
        Me.comboRectMeasurement.Size = New System.Drawing.Size(121, 24)
        Me.comboRectMeasurement.TabIndex = 84
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(387, 158)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(87, 16)
        Me.Label59.TabIndex = 83
        Me.Label59.Text = "Measurement"
        '
        'txtRectWidth
        '
        Me.txtRectWidth.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRectWidth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtRectWidth.Location = New System.Drawing.Point(480, 92)
        Me.txtRectWidth.MaxLength = 6
        Me.txtRectWidth.Name = "txtRectWidth"
        Me.txtRectWidth.Size = New System.Drawing.Size(64, 25)
        Me.txtRectWidth.TabIndex = 82
        Me.txtRectWidth.Text = "0"
        Me.txtRectWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRectWidth.WordWrap = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(387, 96)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(42, 16)
        Me.Label60.TabIndex = 81
        Me.Label60.Text = "Width"
        '
        'txtRectLength
        '
        Me.txtRectLength.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRectLength.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtRectLength.Location = New System.Drawing.Point(480, 61)
        Me.txtRectLength.MaxLength = 6
        Me.txtRectLength.Name = "txtRectLength"
        Me.txtRectLength.Size = New System.Drawing.Size(64, 25)
        Me.txtRectLength.TabIndex = 80
        Me.txtRectLength.Text = "0"
        Me.txtRectLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRectLength.WordWrap = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(387, 65)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(47, 16)
        Me.Label61.TabIndex = 79
        Me.Label61.Text = "Length"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(376, 21)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(271, 19)
        Me.Label62.TabIndex = 78
        Me.Label62.Text = "Enter rectangular tank dimensions"
        '
        'pnlVolConvert
        '
        Me.pnlVolConvert.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnlVolConvert.Controls.Add(Me.lblConvertResultType)
        Me.pnlVolConvert.Controls.Add(Me.lblConvertResult)
        Me.pnlVolConvert.Controls.Add(Me.Label66)
        Me.pnlVolConvert.Controls.Add(Me.lstConvertTo)
        Me.pnlVolConvert.Controls.Add(Me.lstConvertFrom)
        Me.pnlVolConvert.Controls.Add(Me.btnConvertCalculate)
        Me.pnlVolConvert.Controls.Add(Me.Label65)
        Me.pnlVolConvert.Controls.Add(Me.Label64)
        Me.pnlVolConvert.Controls.Add(Me.txtInputVolume)
        Me.pnlVolConvert.Controls.Add(Me.Label4)
        Me.pnlVolConvert.Location = New System.Drawing.Point(9, 120)
        Me.pnlVolConvert.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlVolConvert.Name = "pnlVolConvert"
        Me.pnlVolConvert.Size = New System.Drawing.Size(872, 388)
        Me.pnlVolConvert.TabIndex = 9
        '
        'lblConvertResultType
        '
        Me.lblConvertResultType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertResultType.ForeColor = System.Drawing.Color.Silver
        Me.lblConvertResultType.Location = New System.Drawing.Point(660, 132)
        Me.lblConvertResultType.Name = "lblConvertResultType"
        Me.lblConvertResultType.Size = New System.Drawing.Size(144, 23)
        Me.lblConvertResultType.TabIndex = 95
        Me.lblConvertResultType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConvertResult
        '
        Me.lblConvertResult.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertResult.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblConvertResult.Location = New System.Drawing.Point(660, 115)
        Me.lblConvertResult.Name = "lblConvertResult"
        Me.lblConvertResult.Size = New System.Drawing.Size(144, 23)
        Me.lblConvertResult.TabIndex = 94
        Me.lblConvertResult.Text = "0"
        Me.lblConvertResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(657, 96)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(47, 16)
        Me.Label66.TabIndex = 93
        Me.Label66.Text = "Result"
        '
        'lstConvertTo
        '
        Me.lstConvertTo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstConvertTo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConvertTo.ForeColor = System.Drawing.Color.Black
        Me.lstConvertTo.FormattingEnabled = True
        Me.lstConvertTo.ItemHeight = 18
        Me.lstConvertTo.Items.AddRange(New Object() {"Litres", "Meters Cubed", "Gallons (UK)", "Gallons (US)", "BBL", "Cu.ft"})
        Me.lstConvertTo.Location = New System.Drawing.Point(445, 46)
        Me.lstConvertTo.Name = "lstConvertTo"
        Me.lstConvertTo.Size = New System.Drawing.Size(175, 112)
        Me.lstConvertTo.TabIndex = 92
        '
        'lstConvertFrom
        '
        Me.lstConvertFrom.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstConvertFrom.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConvertFrom.ForeColor = System.Drawing.Color.Black
        Me.lstConvertFrom.FormattingEnabled = True
        Me.lstConvertFrom.ItemHeight = 18
        Me.lstConvertFrom.Items.AddRange(New Object() {"Litres", "Meters Cubed", "Gallons (UK)", "Gallons (US)", "BBL", "Cu.ft"})
        Me.lstConvertFrom.Location = New System.Drawing.Point(228, 46)
        Me.lstConvertFrom.Name = "lstConvertFrom"
        Me.lstConvertFrom.Size = New System.Drawing.Size(175, 112)
        Me.lstConvertFrom.TabIndex = 91
        '
        'btnConvertCalculate
        '
        Me.btnConvertCalculate.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvertCalculate.ForeColor = System.Drawing.Color.Black
        Me.btnConvertCalculate.Location = New System.Drawing.Point(660, 38)
        Me.btnConvertCalculate.Name = "btnConvertCalculate"
        Me.btnConvertCalculate.Size = New System.Drawing.Size(144, 40)
        Me.btnConvertCalculate.TabIndex = 90
        Me.btnConvertCalculate.Text = "Calculate"
        Me.btnConvertCalculate.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(442, 21)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(88, 18)
        Me.Label65.TabIndex = 84
        Me.Label65.Text = "Convert To"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(225, 21)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(106, 18)
        Me.Label64.TabIndex = 83
        Me.Label64.Text = "Convert From"
        '
        'txtInputVolume
        '
        Me.txtInputVolume.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputVolume.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtInputVolume.Location = New System.Drawing.Point(118, 46)
        Me.txtInputVolume.MaxLength = 6
        Me.txtInputVolume.Name = "txtInputVolume"
        Me.txtInputVolume.Size = New System.Drawing.Size(64, 25)
        Me.txtInputVolume.TabIndex = 82
        Me.txtInputVolume.Text = "0"
        Me.txtInputVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtInputVolume.WordWrap = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 16)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Input Volume"
        '
        'pnlAbout
        '
        Me.pnlAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnlAbout.Controls.Add(Me.linkAboutVisitWebsite)
        Me.pnlAbout.Controls.Add(Me.PictureBox3)
        Me.pnlAbout.Controls.Add(Me.PictureBox2)
        Me.pnlAbout.Controls.Add(Me.Label5)
        Me.pnlAbout.Location = New System.Drawing.Point(9, 120)
        Me.pnlAbout.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlAbout.Name = "pnlAbout"
        Me.pnlAbout.Size = New System.Drawing.Size(872, 388)
        Me.pnlAbout.TabIndex = 10
        '
        'linkAboutVisitWebsite
        '
        Me.linkAboutVisitWebsite.AutoSize = True
        Me.linkAboutVisitWebsite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linkAboutVisitWebsite.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkAboutVisitWebsite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.linkAboutVisitWebsite.Location = New System.Drawing.Point(682, 337)
        Me.linkAboutVisitWebsite.Name = "linkAboutVisitWebsite"
        Me.linkAboutVisitWebsite.Size = New System.Drawing.Size(185, 27)
        Me.linkAboutVisitWebsite.TabIndex = 3
        Me.linkAboutVisitWebsite.Text = "visit our website"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.strapline
        Me.PictureBox3.Location = New System.Drawing.Point(277, 341)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(404, 25)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Image = My.Resources.Resources.about_tankPhotos
        Me.PictureBox2.InitialImage = My.Resources.Resources.about_tankPhotos
        Me.PictureBox2.Location = New System.Drawing.Point(6, 86)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(863, 204)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(287, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(340, 66)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Industrial Storage Tanks" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hire - New - Used"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(12, 517)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(869, 49)
        Me.Label67.TabIndex = 11
        Me.Label67.Text = "Brightwater Storage, Unit 4 Example Park, Sample Road, Exampletown, AB1 2CD, UK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel:" & _
    " +44 (0)1632 960000  |  Fax: +44 (0)1632 960001  |  Email: info@brightwater.example"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'linkWebsite
        '
        Me.linkWebsite.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.linkWebsite.AutoSize = True
        Me.linkWebsite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linkWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkWebsite.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.linkWebsite.Location = New System.Drawing.Point(379, 568)
        Me.linkWebsite.Name = "linkWebsite"
        Me.linkWebsite.Size = New System.Drawing.Size(185, 18)
        Me.linkWebsite.TabIndex = 13
        Me.linkWebsite.TabStop = True
        Me.linkWebsite.Text = "www.brightwater.example"
        Me.linkWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.regalLogoWhite2
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(369, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(162, 62)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'lblVertRemBBL
        '
        Me.lblVertRemBBL.AutoSize = True
        Me.lblVertRemBBL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertRemBBL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertRemBBL.Location = New System.Drawing.Point(762, 352)
        Me.lblVertRemBBL.Name = "lblVertRemBBL"
        Me.lblVertRemBBL.Size = New System.Drawing.Size(26, 16)
        Me.lblVertRemBBL.TabIndex = 76
        Me.lblVertRemBBL.Text = "0.0"
        Me.lblVertRemBBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertRemGus
        '
        Me.lblVertRemGus.AutoSize = True
        Me.lblVertRemGus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertRemGus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertRemGus.Location = New System.Drawing.Point(762, 326)
        Me.lblVertRemGus.Name = "lblVertRemGus"
        Me.lblVertRemGus.Size = New System.Drawing.Size(15, 16)
        Me.lblVertRemGus.TabIndex = 75
        Me.lblVertRemGus.Text = "0"
        Me.lblVertRemGus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertRemGuk
        '
        Me.lblVertRemGuk.AutoSize = True
        Me.lblVertRemGuk.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertRemGuk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertRemGuk.Location = New System.Drawing.Point(762, 300)
        Me.lblVertRemGuk.Name = "lblVertRemGuk"
        Me.lblVertRemGuk.Size = New System.Drawing.Size(15, 16)
        Me.lblVertRemGuk.TabIndex = 74
        Me.lblVertRemGuk.Text = "0"
        Me.lblVertRemGuk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertCapBBL
        '
        Me.lblVertCapBBL.AutoSize = True
        Me.lblVertCapBBL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertCapBBL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertCapBBL.Location = New System.Drawing.Point(624, 352)
        Me.lblVertCapBBL.Name = "lblVertCapBBL"
        Me.lblVertCapBBL.Size = New System.Drawing.Size(26, 16)
        Me.lblVertCapBBL.TabIndex = 73
        Me.lblVertCapBBL.Text = "0.0"
        Me.lblVertCapBBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertCapGus
        '
        Me.lblVertCapGus.AutoSize = True
        Me.lblVertCapGus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertCapGus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertCapGus.Location = New System.Drawing.Point(624, 327)
        Me.lblVertCapGus.Name = "lblVertCapGus"
        Me.lblVertCapGus.Size = New System.Drawing.Size(15, 16)
        Me.lblVertCapGus.TabIndex = 72
        Me.lblVertCapGus.Text = "0"
        Me.lblVertCapGus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertCapGuk
        '
        Me.lblVertCapGuk.AutoSize = True
        Me.lblVertCapGuk.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertCapGuk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertCapGuk.Location = New System.Drawing.Point(624, 300)
        Me.lblVertCapGuk.Name = "lblVertCapGuk"
        Me.lblVertCapGuk.Size = New System.Drawing.Size(15, 16)
        Me.lblVertCapGuk.TabIndex = 71
        Me.lblVertCapGuk.Text = "0"
        Me.lblVertCapGuk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertRemCuft
        '
        Me.lblVertRemCuft.AutoSize = True
        Me.lblVertRemCuft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertRemCuft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertRemCuft.Location = New System.Drawing.Point(332, 352)
        Me.lblVertRemCuft.Name = "lblVertRemCuft"
        Me.lblVertRemCuft.Size = New System.Drawing.Size(15, 16)
        Me.lblVertRemCuft.TabIndex = 70
        Me.lblVertRemCuft.Text = "0"
        Me.lblVertRemCuft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertRemMeter
        '
        Me.lblVertRemMeter.AutoSize = True
        Me.lblVertRemMeter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertRemMeter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertRemMeter.Location = New System.Drawing.Point(332, 327)
        Me.lblVertRemMeter.Name = "lblVertRemMeter"
        Me.lblVertRemMeter.Size = New System.Drawing.Size(26, 16)
        Me.lblVertRemMeter.TabIndex = 69
        Me.lblVertRemMeter.Text = "0.0"
        Me.lblVertRemMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertRemLitre
        '
        Me.lblVertRemLitre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertRemLitre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertRemLitre.Location = New System.Drawing.Point(332, 300)
        Me.lblVertRemLitre.Name = "lblVertRemLitre"
        Me.lblVertRemLitre.Size = New System.Drawing.Size(90, 16)
        Me.lblVertRemLitre.TabIndex = 68
        Me.lblVertRemLitre.Text = "0"
        Me.lblVertRemLitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertCapCuft
        '
        Me.lblVertCapCuft.AutoSize = True
        Me.lblVertCapCuft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertCapCuft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertCapCuft.Location = New System.Drawing.Point(195, 352)
        Me.lblVertCapCuft.Name = "lblVertCapCuft"
        Me.lblVertCapCuft.Size = New System.Drawing.Size(15, 16)
        Me.lblVertCapCuft.TabIndex = 67
        Me.lblVertCapCuft.Text = "0"
        Me.lblVertCapCuft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertCapMeter
        '
        Me.lblVertCapMeter.AutoSize = True
        Me.lblVertCapMeter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertCapMeter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertCapMeter.Location = New System.Drawing.Point(195, 326)
        Me.lblVertCapMeter.Name = "lblVertCapMeter"
        Me.lblVertCapMeter.Size = New System.Drawing.Size(26, 16)
        Me.lblVertCapMeter.TabIndex = 66
        Me.lblVertCapMeter.Text = "0.0"
        Me.lblVertCapMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertCapLitre
        '
        Me.lblVertCapLitre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertCapLitre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVertCapLitre.Location = New System.Drawing.Point(195, 300)
        Me.lblVertCapLitre.Name = "lblVertCapLitre"
        Me.lblVertCapLitre.Size = New System.Drawing.Size(90, 16)
        Me.lblVertCapLitre.TabIndex = 65
        Me.lblVertCapLitre.Text = "0"
        Me.lblVertCapLitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectRemBBL
        '
        Me.lblRectRemBBL.AutoSize = True
        Me.lblRectRemBBL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectRemBBL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectRemBBL.Location = New System.Drawing.Point(762, 352)
        Me.lblRectRemBBL.Name = "lblRectRemBBL"
        Me.lblRectRemBBL.Size = New System.Drawing.Size(26, 16)
        Me.lblRectRemBBL.TabIndex = 114
        Me.lblRectRemBBL.Text = "0.0"
        Me.lblRectRemBBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectRemGus
        '
        Me.lblRectRemGus.AutoSize = True
        Me.lblRectRemGus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectRemGus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectRemGus.Location = New System.Drawing.Point(762, 326)
        Me.lblRectRemGus.Name = "lblRectRemGus"
        Me.lblRectRemGus.Size = New System.Drawing.Size(15, 16)
        Me.lblRectRemGus.TabIndex = 113
        Me.lblRectRemGus.Text = "0"
        Me.lblRectRemGus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectRemGuk
        '
        Me.lblRectRemGuk.AutoSize = True
        Me.lblRectRemGuk.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectRemGuk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectRemGuk.Location = New System.Drawing.Point(762, 300)
        Me.lblRectRemGuk.Name = "lblRectRemGuk"
        Me.lblRectRemGuk.Size = New System.Drawing.Size(15, 16)
        Me.lblRectRemGuk.TabIndex = 112
        Me.lblRectRemGuk.Text = "0"
        Me.lblRectRemGuk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectCapBBL
        '
        Me.lblRectCapBBL.AutoSize = True
        Me.lblRectCapBBL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectCapBBL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectCapBBL.Location = New System.Drawing.Point(624, 352)
        Me.lblRectCapBBL.Name = "lblRectCapBBL"
        Me.lblRectCapBBL.Size = New System.Drawing.Size(26, 16)
        Me.lblRectCapBBL.TabIndex = 111
        Me.lblRectCapBBL.Text = "0.0"
        Me.lblRectCapBBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectCapGus
        '
        Me.lblRectCapGus.AutoSize = True
        Me.lblRectCapGus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectCapGus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectCapGus.Location = New System.Drawing.Point(624, 327)
        Me.lblRectCapGus.Name = "lblRectCapGus"
        Me.lblRectCapGus.Size = New System.Drawing.Size(15, 16)
        Me.lblRectCapGus.TabIndex = 110
        Me.lblRectCapGus.Text = "0"
        Me.lblRectCapGus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectCapGuk
        '
        Me.lblRectCapGuk.AutoSize = True
        Me.lblRectCapGuk.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectCapGuk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectCapGuk.Location = New System.Drawing.Point(624, 300)
        Me.lblRectCapGuk.Name = "lblRectCapGuk"
        Me.lblRectCapGuk.Size = New System.Drawing.Size(15, 16)
        Me.lblRectCapGuk.TabIndex = 109
        Me.lblRectCapGuk.Text = "0"
        Me.lblRectCapGuk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectRemCuft
        '
        Me.lblRectRemCuft.AutoSize = True
        Me.lblRectRemCuft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectRemCuft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectRemCuft.Location = New System.Drawing.Point(332, 352)
        Me.lblRectRemCuft.Name = "lblRectRemCuft"
        Me.lblRectRemCuft.Size = New System.Drawing.Size(15, 16)
        Me.lblRectRemCuft.TabIndex = 108
        Me.lblRectRemCuft.Text = "0"
        Me.lblRectRemCuft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectRemMeter
        '
        Me.lblRectRemMeter.AutoSize = True
        Me.lblRectRemMeter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectRemMeter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectRemMeter.Location = New System.Drawing.Point(332, 327)
        Me.lblRectRemMeter.Name = "lblRectRemMeter"
        Me.lblRectRemMeter.Size = New System.Drawing.Size(26, 16)
        Me.lblRectRemMeter.TabIndex = 107
        Me.lblRectRemMeter.Text = "0.0"
        Me.lblRectRemMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectRemLitre
        '
        Me.lblRectRemLitre.AutoSize = True
        Me.lblRectRemLitre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectRemLitre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectRemLitre.Location = New System.Drawing.Point(332, 300)
        Me.lblRectRemLitre.Name = "lblRectRemLitre"
        Me.lblRectRemLitre.Size = New System.Drawing.Size(15, 16)
        Me.lblRectRemLitre.TabIndex = 106
        Me.lblRectRemLitre.Text = "0"
        Me.lblRectRemLitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectCapCuft
        '
        Me.lblRectCapCuft.AutoSize = True
        Me.lblRectCapCuft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectCapCuft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectCapCuft.Location = New System.Drawing.Point(195, 352)
        Me.lblRectCapCuft.Name = "lblRectCapCuft"
        Me.lblRectCapCuft.Size = New System.Drawing.Size(15, 16)
        Me.lblRectCapCuft.TabIndex = 105
        Me.lblRectCapCuft.Text = "0"
        Me.lblRectCapCuft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectCapMeter
        '
        Me.lblRectCapMeter.AutoSize = True
        Me.lblRectCapMeter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectCapMeter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectCapMeter.Location = New System.Drawing.Point(195, 326)
        Me.lblRectCapMeter.Name = "lblRectCapMeter"
        Me.lblRectCapMeter.Size = New System.Drawing.Size(26, 16)
        Me.lblRectCapMeter.TabIndex = 104
        Me.lblRectCapMeter.Text = "0.0"
        Me.lblRectCapMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRectCapLitre
        '
        Me.lblRectCapLitre.AutoSize = True
        Me.lblRectCapLitre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRectCapLitre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRectCapLitre.Location = New System.Drawing.Point(195, 300)
        Me.lblRectCapLitre.Name = "lblRectCapLitre"
        Me.lblRectCapLitre.Size = New System.Drawing.Size(15, 16)
        Me.lblRectCapLitre.TabIndex = 103
        Me.lblRectCapLitre.Text = "0"
        Me.lblRectCapLitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizRemBBL
        '
        Me.lblHorizRemBBL.AutoSize = True
        Me.lblHorizRemBBL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizRemBBL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizRemBBL.Location = New System.Drawing.Point(762, 352)
        Me.lblHorizRemBBL.Name = "lblHorizRemBBL"
        Me.lblHorizRemBBL.Size = New System.Drawing.Size(26, 16)
        Me.lblHorizRemBBL.TabIndex = 38
        Me.lblHorizRemBBL.Text = "0.0"
        Me.lblHorizRemBBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizRemGus
        '
        Me.lblHorizRemGus.AutoSize = True
        Me.lblHorizRemGus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizRemGus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizRemGus.Location = New System.Drawing.Point(762, 326)
        Me.lblHorizRemGus.Name = "lblHorizRemGus"
        Me.lblHorizRemGus.Size = New System.Drawing.Size(15, 16)
        Me.lblHorizRemGus.TabIndex = 37
        Me.lblHorizRemGus.Text = "0"
        Me.lblHorizRemGus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizRemGuk
        '
        Me.lblHorizRemGuk.AutoSize = True
        Me.lblHorizRemGuk.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizRemGuk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizRemGuk.Location = New System.Drawing.Point(762, 300)
        Me.lblHorizRemGuk.Name = "lblHorizRemGuk"
        Me.lblHorizRemGuk.Size = New System.Drawing.Size(15, 16)
        Me.lblHorizRemGuk.TabIndex = 36
        Me.lblHorizRemGuk.Text = "0"
        Me.lblHorizRemGuk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizCapBBL
        '
        Me.lblHorizCapBBL.AutoSize = True
        Me.lblHorizCapBBL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizCapBBL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizCapBBL.Location = New System.Drawing.Point(624, 352)
        Me.lblHorizCapBBL.Name = "lblHorizCapBBL"
        Me.lblHorizCapBBL.Size = New System.Drawing.Size(26, 16)
        Me.lblHorizCapBBL.TabIndex = 35
        Me.lblHorizCapBBL.Text = "0.0"
        Me.lblHorizCapBBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizCapGus
        '
        Me.lblHorizCapGus.AutoSize = True
        Me.lblHorizCapGus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizCapGus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizCapGus.Location = New System.Drawing.Point(624, 327)
        Me.lblHorizCapGus.Name = "lblHorizCapGus"
        Me.lblHorizCapGus.Size = New System.Drawing.Size(15, 16)
        Me.lblHorizCapGus.TabIndex = 34
        Me.lblHorizCapGus.Text = "0"
        Me.lblHorizCapGus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizCapGuk
        '
        Me.lblHorizCapGuk.AutoSize = True
        Me.lblHorizCapGuk.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizCapGuk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizCapGuk.Location = New System.Drawing.Point(624, 300)
        Me.lblHorizCapGuk.Name = "lblHorizCapGuk"
        Me.lblHorizCapGuk.Size = New System.Drawing.Size(15, 16)
        Me.lblHorizCapGuk.TabIndex = 33
        Me.lblHorizCapGuk.Text = "0"
        Me.lblHorizCapGuk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizRemCuft
        '
        Me.lblHorizRemCuft.AutoSize = True
        Me.lblHorizRemCuft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizRemCuft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizRemCuft.Location = New System.Drawing.Point(332, 352)
        Me.lblHorizRemCuft.Name = "lblHorizRemCuft"
        Me.lblHorizRemCuft.Size = New System.Drawing.Size(15, 16)
        Me.lblHorizRemCuft.TabIndex = 32
        Me.lblHorizRemCuft.Text = "0"
        Me.lblHorizRemCuft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizRemMeter
        '
        Me.lblHorizRemMeter.AutoSize = True
        Me.lblHorizRemMeter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizRemMeter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizRemMeter.Location = New System.Drawing.Point(332, 327)
        Me.lblHorizRemMeter.Name = "lblHorizRemMeter"
        Me.lblHorizRemMeter.Size = New System.Drawing.Size(26, 16)
        Me.lblHorizRemMeter.TabIndex = 31
        Me.lblHorizRemMeter.Text = "0.0"
        Me.lblHorizRemMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizRemLitre
        '
        Me.lblHorizRemLitre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizRemLitre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizRemLitre.Location = New System.Drawing.Point(332, 300)
        Me.lblHorizRemLitre.Name = "lblHorizRemLitre"
        Me.lblHorizRemLitre.Size = New System.Drawing.Size(90, 16)
        Me.lblHorizRemLitre.TabIndex = 30
        Me.lblHorizRemLitre.Text = "0"
        Me.lblHorizRemLitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizCapCuft
        '
        Me.lblHorizCapCuft.AutoSize = True
        Me.lblHorizCapCuft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizCapCuft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizCapCuft.Location = New System.Drawing.Point(195, 352)
        Me.lblHorizCapCuft.Name = "lblHorizCapCuft"
        Me.lblHorizCapCuft.Size = New System.Drawing.Size(15, 16)
        Me.lblHorizCapCuft.TabIndex = 29
        Me.lblHorizCapCuft.Text = "0"
        Me.lblHorizCapCuft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizCapMeter
        '
        Me.lblHorizCapMeter.AutoSize = True
        Me.lblHorizCapMeter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizCapMeter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizCapMeter.Location = New System.Drawing.Point(195, 326)
        Me.lblHorizCapMeter.Name = "lblHorizCapMeter"
        Me.lblHorizCapMeter.Size = New System.Drawing.Size(26, 16)
        Me.lblHorizCapMeter.TabIndex = 28
        Me.lblHorizCapMeter.Text = "0.0"
        Me.lblHorizCapMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHorizCapLitre
        '
        Me.lblHorizCapLitre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizCapLitre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHorizCapLitre.Location = New System.Drawing.Point(195, 300)
        Me.lblHorizCapLitre.Name = "lblHorizCapLitre"
        Me.lblHorizCapLitre.Size = New System.Drawing.Size(90, 16)
        Me.lblHorizCapLitre.TabIndex = 27
        Me.lblHorizCapLitre.Text = "0"
        Me.lblHorizCapLitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(890, 598)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.linkWebsite)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.pnlAbout)
        Me.Controls.Add(Me.pnlVertTank)
        Me.Controls.Add(Me.pnlRectTank)
        Me.Controls.Add(Me.pnlHorizTank)
        Me.Controls.Add(Me.pnlVolConvert)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.btnVolConvert)
        Me.Controls.Add(Me.btnRectTank)
        Me.Controls.Add(Me.btnVertTank)
        Me.Controls.Add(Me.btnHorizTank)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Brightwater Storage - Tank Volume Calculator - Tel: 01632 960000 for all of your Tank" & _
    " requirements and accessories"
        Me.pnlHorizTank.ResumeLayout(False)
        Me.pnlHorizTank.PerformLayout()
        CType(Me.imgHorizTank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVertTank.ResumeLayout(False)
        Me.pnlVertTank.PerformLayout()
        CType(Me.imgVertTank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRectTank.ResumeLayout(False)
        Me.pnlRectTank.PerformLayout()
        CType(Me.imgRectTank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVolConvert.ResumeLayout(False)
        Me.pnlVolConvert.PerformLayout()
        Me.pnlAbout.ResumeLayout(False)
        Me.pnlAbout.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
