Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.imlIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.PB00 = New System.Windows.Forms.PictureBox()
        Me.imlButtons = New System.Windows.Forms.ImageList(Me.components)
        Me.PB01 = New System.Windows.Forms.PictureBox()
        Me.PB02 = New System.Windows.Forms.PictureBox()
        Me.PB03 = New System.Windows.Forms.PictureBox()
        Me.PB04 = New System.Windows.Forms.PictureBox()
        Me.PB05 = New System.Windows.Forms.PictureBox()
        Me.PB06 = New System.Windows.Forms.PictureBox()
        Me.PB07 = New System.Windows.Forms.PictureBox()
        Me.PB13 = New System.Windows.Forms.PictureBox()
        Me.PB12 = New System.Windows.Forms.PictureBox()
        Me.PB11 = New System.Windows.Forms.PictureBox()
        Me.PB10 = New System.Windows.Forms.PictureBox()
        Me.PB09 = New System.Windows.Forms.PictureBox()
        Me.PB08 = New System.Windows.Forms.PictureBox()
        Me.PB14 = New System.Windows.Forms.PictureBox()
        Me.imlTabs = New System.Windows.Forms.ImageList(Me.components)
        Me.PT0 = New System.Windows.Forms.PictureBox()
        Me.PT1 = New System.Windows.Forms.PictureBox()
        Me.PT2 = New System.Windows.Forms.PictureBox()
        Me.PT3 = New System.Windows.Forms.PictureBox()
        Me.PT4 = New System.Windows.Forms.PictureBox()
        Me.pan00 = New System.Windows.Forms.Panel()
        Me.lblP00 = New System.Windows.Forms.Label()
        Me.lblC00 = New System.Windows.Forms.Label()
        Me.pcNoot0 = New System.Windows.Forms.PictureBox()
        Me.lblN00 = New System.Windows.Forms.Label()
        Me.lblS00 = New System.Windows.Forms.Label()
        Me.PI00 = New System.Windows.Forms.PictureBox()
        Me.pan01 = New System.Windows.Forms.Panel()
        Me.lblP01 = New System.Windows.Forms.Label()
        Me.lblC01 = New System.Windows.Forms.Label()
        Me.pcNoot1 = New System.Windows.Forms.PictureBox()
        Me.lblN01 = New System.Windows.Forms.Label()
        Me.lblS01 = New System.Windows.Forms.Label()
        Me.PI01 = New System.Windows.Forms.PictureBox()
        Me.pan02 = New System.Windows.Forms.Panel()
        Me.lblP02 = New System.Windows.Forms.Label()
        Me.lblC02 = New System.Windows.Forms.Label()
        Me.pcNoot2 = New System.Windows.Forms.PictureBox()
        Me.lblN02 = New System.Windows.Forms.Label()
        Me.lblS02 = New System.Windows.Forms.Label()
        Me.PI02 = New System.Windows.Forms.PictureBox()
        Me.pan03 = New System.Windows.Forms.Panel()
        Me.lblP03 = New System.Windows.Forms.Label()
        Me.lblC03 = New System.Windows.Forms.Label()
        Me.pcNoot3 = New System.Windows.Forms.PictureBox()
        Me.lblN03 = New System.Windows.Forms.Label()
        Me.lblS03 = New System.Windows.Forms.Label()
        Me.PI03 = New System.Windows.Forms.PictureBox()
        Me.pan04 = New System.Windows.Forms.Panel()
        Me.lblP04 = New System.Windows.Forms.Label()
        Me.lblC04 = New System.Windows.Forms.Label()
        Me.pcNoot4 = New System.Windows.Forms.PictureBox()
        Me.lblN04 = New System.Windows.Forms.Label()
        Me.lblS04 = New System.Windows.Forms.Label()
        Me.PI04 = New System.Windows.Forms.PictureBox()
        Me.pan09 = New System.Windows.Forms.Panel()
        Me.lblP09 = New System.Windows.Forms.Label()
        Me.lblC09 = New System.Windows.Forms.Label()
        Me.pcNoot9 = New System.Windows.Forms.PictureBox()
        Me.lblN09 = New System.Windows.Forms.Label()
        Me.lblS09 = New System.Windows.Forms.Label()
        Me.PI09 = New System.Windows.Forms.PictureBox()
        Me.pan08 = New System.Windows.Forms.Panel()
        Me.lblP08 = New System.Windows.Forms.Label()
        Me.lblC08 = New System.Windows.Forms.Label()
        Me.pcNoot8 = New System.Windows.Forms.PictureBox()
        Me.lblN08 = New System.Windows.Forms.Label()
        Me.lblS08 = New System.Windows.Forms.Label()
        Me.PI08 = New System.Windows.Forms.PictureBox()
        Me.pan07 = New System.Windows.Forms.Panel()
        Me.lblP07 = New System.Windows.Forms.Label()
        Me.lblC07 = New System.Windows.Forms.Label()
        Me.pcNoot7 = New System.Windows.Forms.PictureBox()
        Me.lblN07 = New System.Windows.Forms.Label()
        Me.lblS07 = New System.Windows.Forms.Label()
        Me.PI07 = New System.Windows.Forms.PictureBox()
        Me.pan05 = New System.Windows.Forms.Panel()
        Me.lblP05 = New System.Windows.Forms.Label()
        Me.lblC05 = New System.Windows.Forms.Label()
        Me.pcNoot5 = New System.Windows.Forms.PictureBox()
        Me.lblN05 = New System.Windows.Forms.Label()
        Me.lblS05 = New System.Windows.Forms.Label()
        Me.PI05 = New System.Windows.Forms.PictureBox()
        Me.pan06 = New System.Windows.Forms.Panel()
        Me.lblP06 = New System.Windows.Forms.Label()
        Me.lblC06 = New System.Windows.Forms.Label()
        Me.pcNoot6 = New System.Windows.Forms.PictureBox()
        Me.lblN06 = New System.Windows.Forms.Label()
        Me.lblS06 = New System.Windows.Forms.Label()
        Me.PI06 = New System.Windows.Forms.PictureBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.txtData = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Psearch = New System.Windows.Forms.PictureBox()
        Me.panTempo = New System.Windows.Forms.Panel()
        Me.pbScale = New System.Windows.Forms.PictureBox()
        Me.pbHigh = New System.Windows.Forms.PictureBox()
        Me.pbLow = New System.Windows.Forms.PictureBox()
        Me.lblMinMax = New System.Windows.Forms.Label()
        Me.Ptempo = New System.Windows.Forms.PictureBox()
        Me.pbInternet = New System.Windows.Forms.PictureBox()
        Me.Pmeasure = New System.Windows.Forms.PictureBox()
        Me.panMeasure = New System.Windows.Forms.Panel()
        Me.LM8 = New System.Windows.Forms.Label()
        Me.PM8 = New System.Windows.Forms.PictureBox()
        Me.LM7 = New System.Windows.Forms.Label()
        Me.LM6 = New System.Windows.Forms.Label()
        Me.LM5 = New System.Windows.Forms.Label()
        Me.LM4 = New System.Windows.Forms.Label()
        Me.LM3 = New System.Windows.Forms.Label()
        Me.LM2 = New System.Windows.Forms.Label()
        Me.LM1 = New System.Windows.Forms.Label()
        Me.LM0 = New System.Windows.Forms.Label()
        Me.PM6 = New System.Windows.Forms.PictureBox()
        Me.PM5 = New System.Windows.Forms.PictureBox()
        Me.PM4 = New System.Windows.Forms.PictureBox()
        Me.PM3 = New System.Windows.Forms.PictureBox()
        Me.PM2 = New System.Windows.Forms.PictureBox()
        Me.PM1 = New System.Windows.Forms.PictureBox()
        Me.PM0 = New System.Windows.Forms.PictureBox()
        Me.PM7 = New System.Windows.Forms.PictureBox()
        Me.lblActive = New System.Windows.Forms.Label()
        Me.PnootLicht = New System.Windows.Forms.PictureBox()
        Me.PnootDonker = New System.Windows.Forms.PictureBox()
        Me.dgrMain = New System.Windows.Forms.DataGridView()
        Me.lblVALVOLIX = New System.Windows.Forms.Label()
        Me.LB00 = New System.Windows.Forms.Label()
        Me.LB01 = New System.Windows.Forms.Label()
        Me.LB03 = New System.Windows.Forms.Label()
        Me.LB02 = New System.Windows.Forms.Label()
        Me.LB04 = New System.Windows.Forms.Label()
        Me.LB05 = New System.Windows.Forms.Label()
        Me.LB08 = New System.Windows.Forms.Label()
        Me.LB09 = New System.Windows.Forms.Label()
        Me.LB06 = New System.Windows.Forms.Label()
        Me.LB07 = New System.Windows.Forms.Label()
        Me.LB12 = New System.Windows.Forms.Label()
        Me.LB13 = New System.Windows.Forms.Label()
        Me.LB10 = New System.Windows.Forms.Label()
        Me.LB11 = New System.Windows.Forms.Label()
        Me.LB14 = New System.Windows.Forms.Label()
        Me.LT0 = New System.Windows.Forms.Label()
        Me.LT1 = New System.Windows.Forms.Label()
        Me.LT2 = New System.Windows.Forms.Label()
        Me.LT3 = New System.Windows.Forms.Label()
        Me.LT4 = New System.Windows.Forms.Label()
        Me.imlMeasure = New System.Windows.Forms.ImageList(Me.components)
        Me.LB15 = New System.Windows.Forms.Label()
        Me.PB15 = New System.Windows.Forms.PictureBox()
        Me.Numb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Catg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FontFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PT0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PT4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan00.SuspendLayout()
        CType(Me.pcNoot0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan01.SuspendLayout()
        CType(Me.pcNoot1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan02.SuspendLayout()
        CType(Me.pcNoot2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan03.SuspendLayout()
        CType(Me.pcNoot3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan04.SuspendLayout()
        CType(Me.pcNoot4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan09.SuspendLayout()
        CType(Me.pcNoot9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan08.SuspendLayout()
        CType(Me.pcNoot8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan07.SuspendLayout()
        CType(Me.pcNoot7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan05.SuspendLayout()
        CType(Me.pcNoot5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan06.SuspendLayout()
        CType(Me.pcNoot6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Psearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panTempo.SuspendLayout()
        CType(Me.pbScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ptempo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbInternet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pmeasure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panMeasure.SuspendLayout()
        CType(Me.PM8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnootLicht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnootDonker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgrMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(801, 512)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'imlIcons
        '
        Me.imlIcons.ImageStream = CType(resources.GetObject("imlIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imlIcons.Images.SetKeyName(0, "00.png")
        Me.imlIcons.Images.SetKeyName(1, "01.png")
        Me.imlIcons.Images.SetKeyName(2, "02.png")
        Me.imlIcons.Images.SetKeyName(3, "03.png")
        Me.imlIcons.Images.SetKeyName(4, "04.png")
        Me.imlIcons.Images.SetKeyName(5, "05.png")
        Me.imlIcons.Images.SetKeyName(6, "06.png")
        Me.imlIcons.Images.SetKeyName(7, "07.png")
        Me.imlIcons.Images.SetKeyName(8, "08.png")
        Me.imlIcons.Images.SetKeyName(9, "09.png")
        Me.imlIcons.Images.SetKeyName(10, "10.png")
        Me.imlIcons.Images.SetKeyName(11, "11.png")
        Me.imlIcons.Images.SetKeyName(12, "12.png")
        Me.imlIcons.Images.SetKeyName(13, "13.png")
        Me.imlIcons.Images.SetKeyName(14, "14.png")
        '
        'PB00
        '
        Me.PB00.BackColor = System.Drawing.Color.Black
        Me.PB00.ErrorImage = Nothing
        Me.PB00.InitialImage = Nothing
        Me.PB00.Location = New System.Drawing.Point(7, 62)
        Me.PB00.Name = "PB00"
        Me.PB00.Size = New System.Drawing.Size(95, 45)
        Me.PB00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB00.TabIndex = 1
        Me.PB00.TabStop = False
        Me.PB00.Tag = "0"
        '
        'imlButtons
        '
        Me.imlButtons.ImageStream = CType(resources.GetObject("imlButtons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlButtons.TransparentColor = System.Drawing.Color.Transparent
        Me.imlButtons.Images.SetKeyName(0, "Dark.png")
        Me.imlButtons.Images.SetKeyName(1, "White.png")
        Me.imlButtons.Images.SetKeyName(2, "Pink.png")
        '
        'PB01
        '
        Me.PB01.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.PB01.ErrorImage = Nothing
        Me.PB01.InitialImage = Nothing
        Me.PB01.Location = New System.Drawing.Point(106, 62)
        Me.PB01.Name = "PB01"
        Me.PB01.Size = New System.Drawing.Size(95, 45)
        Me.PB01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB01.TabIndex = 2
        Me.PB01.TabStop = False
        Me.PB01.Tag = "1"
        '
        'PB02
        '
        Me.PB02.BackColor = System.Drawing.Color.Black
        Me.PB02.ErrorImage = Nothing
        Me.PB02.InitialImage = Nothing
        Me.PB02.Location = New System.Drawing.Point(7, 111)
        Me.PB02.Name = "PB02"
        Me.PB02.Size = New System.Drawing.Size(95, 45)
        Me.PB02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB02.TabIndex = 3
        Me.PB02.TabStop = False
        Me.PB02.Tag = "2"
        '
        'PB03
        '
        Me.PB03.BackColor = System.Drawing.Color.Black
        Me.PB03.ErrorImage = Nothing
        Me.PB03.InitialImage = Nothing
        Me.PB03.Location = New System.Drawing.Point(106, 111)
        Me.PB03.Name = "PB03"
        Me.PB03.Size = New System.Drawing.Size(95, 45)
        Me.PB03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB03.TabIndex = 4
        Me.PB03.TabStop = False
        Me.PB03.Tag = "3"
        '
        'PB04
        '
        Me.PB04.BackColor = System.Drawing.Color.Black
        Me.PB04.ErrorImage = Nothing
        Me.PB04.InitialImage = Nothing
        Me.PB04.Location = New System.Drawing.Point(7, 160)
        Me.PB04.Name = "PB04"
        Me.PB04.Size = New System.Drawing.Size(95, 45)
        Me.PB04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB04.TabIndex = 5
        Me.PB04.TabStop = False
        Me.PB04.Tag = "4"
        '
        'PB05
        '
        Me.PB05.BackColor = System.Drawing.Color.Black
        Me.PB05.ErrorImage = Nothing
        Me.PB05.InitialImage = Nothing
        Me.PB05.Location = New System.Drawing.Point(106, 160)
        Me.PB05.Name = "PB05"
        Me.PB05.Size = New System.Drawing.Size(95, 45)
        Me.PB05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB05.TabIndex = 6
        Me.PB05.TabStop = False
        Me.PB05.Tag = "5"
        '
        'PB06
        '
        Me.PB06.BackColor = System.Drawing.Color.Black
        Me.PB06.ErrorImage = Nothing
        Me.PB06.InitialImage = Nothing
        Me.PB06.Location = New System.Drawing.Point(7, 209)
        Me.PB06.Name = "PB06"
        Me.PB06.Size = New System.Drawing.Size(95, 45)
        Me.PB06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB06.TabIndex = 7
        Me.PB06.TabStop = False
        Me.PB06.Tag = "6"
        '
        'PB07
        '
        Me.PB07.BackColor = System.Drawing.Color.Black
        Me.PB07.ErrorImage = Nothing
        Me.PB07.InitialImage = Nothing
        Me.PB07.Location = New System.Drawing.Point(106, 209)
        Me.PB07.Name = "PB07"
        Me.PB07.Size = New System.Drawing.Size(95, 45)
        Me.PB07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB07.TabIndex = 8
        Me.PB07.TabStop = False
        Me.PB07.Tag = "7"
        '
        'PB13
        '
        Me.PB13.BackColor = System.Drawing.Color.Black
        Me.PB13.ErrorImage = Nothing
        Me.PB13.InitialImage = Nothing
        Me.PB13.Location = New System.Drawing.Point(106, 356)
        Me.PB13.Name = "PB13"
        Me.PB13.Size = New System.Drawing.Size(95, 45)
        Me.PB13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB13.TabIndex = 14
        Me.PB13.TabStop = False
        Me.PB13.Tag = "13"
        '
        'PB12
        '
        Me.PB12.BackColor = System.Drawing.Color.Black
        Me.PB12.ErrorImage = Nothing
        Me.PB12.InitialImage = Nothing
        Me.PB12.Location = New System.Drawing.Point(7, 356)
        Me.PB12.Name = "PB12"
        Me.PB12.Size = New System.Drawing.Size(95, 45)
        Me.PB12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB12.TabIndex = 13
        Me.PB12.TabStop = False
        Me.PB12.Tag = "12"
        '
        'PB11
        '
        Me.PB11.BackColor = System.Drawing.Color.Black
        Me.PB11.ErrorImage = Nothing
        Me.PB11.InitialImage = Nothing
        Me.PB11.Location = New System.Drawing.Point(106, 307)
        Me.PB11.Name = "PB11"
        Me.PB11.Size = New System.Drawing.Size(95, 45)
        Me.PB11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB11.TabIndex = 12
        Me.PB11.TabStop = False
        Me.PB11.Tag = "11"
        '
        'PB10
        '
        Me.PB10.BackColor = System.Drawing.Color.Black
        Me.PB10.ErrorImage = Nothing
        Me.PB10.InitialImage = Nothing
        Me.PB10.Location = New System.Drawing.Point(7, 307)
        Me.PB10.Name = "PB10"
        Me.PB10.Size = New System.Drawing.Size(95, 45)
        Me.PB10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB10.TabIndex = 11
        Me.PB10.TabStop = False
        Me.PB10.Tag = "10"
        '
        'PB09
        '
        Me.PB09.BackColor = System.Drawing.Color.Black
        Me.PB09.ErrorImage = Nothing
        Me.PB09.InitialImage = Nothing
        Me.PB09.Location = New System.Drawing.Point(106, 258)
        Me.PB09.Name = "PB09"
        Me.PB09.Size = New System.Drawing.Size(95, 45)
        Me.PB09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB09.TabIndex = 10
        Me.PB09.TabStop = False
        Me.PB09.Tag = "9"
        '
        'PB08
        '
        Me.PB08.BackColor = System.Drawing.Color.Black
        Me.PB08.ErrorImage = Nothing
        Me.PB08.InitialImage = Nothing
        Me.PB08.Location = New System.Drawing.Point(7, 258)
        Me.PB08.Name = "PB08"
        Me.PB08.Size = New System.Drawing.Size(95, 45)
        Me.PB08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB08.TabIndex = 9
        Me.PB08.TabStop = False
        Me.PB08.Tag = "8"
        '
        'PB14
        '
        Me.PB14.BackColor = System.Drawing.Color.Black
        Me.PB14.ErrorImage = Nothing
        Me.PB14.InitialImage = Nothing
        Me.PB14.Location = New System.Drawing.Point(7, 405)
        Me.PB14.Name = "PB14"
        Me.PB14.Size = New System.Drawing.Size(95, 45)
        Me.PB14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB14.TabIndex = 15
        Me.PB14.TabStop = False
        Me.PB14.Tag = "14"
        '
        'imlTabs
        '
        Me.imlTabs.ImageStream = CType(resources.GetObject("imlTabs.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlTabs.TransparentColor = System.Drawing.Color.Transparent
        Me.imlTabs.Images.SetKeyName(0, "DarkTab.png")
        Me.imlTabs.Images.SetKeyName(1, "LightTab.png")
        '
        'PT0
        '
        Me.PT0.BackColor = System.Drawing.Color.Black
        Me.PT0.ErrorImage = Nothing
        Me.PT0.InitialImage = Nothing
        Me.PT0.Location = New System.Drawing.Point(212, 405)
        Me.PT0.Name = "PT0"
        Me.PT0.Size = New System.Drawing.Size(72, 45)
        Me.PT0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PT0.TabIndex = 46
        Me.PT0.TabStop = False
        Me.PT0.Tag = "0"
        '
        'PT1
        '
        Me.PT1.BackColor = System.Drawing.Color.Black
        Me.PT1.ErrorImage = Nothing
        Me.PT1.InitialImage = Nothing
        Me.PT1.Location = New System.Drawing.Point(285, 405)
        Me.PT1.Name = "PT1"
        Me.PT1.Size = New System.Drawing.Size(72, 45)
        Me.PT1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PT1.TabIndex = 47
        Me.PT1.TabStop = False
        Me.PT1.Tag = "1"
        '
        'PT2
        '
        Me.PT2.BackColor = System.Drawing.Color.Black
        Me.PT2.ErrorImage = Nothing
        Me.PT2.InitialImage = Nothing
        Me.PT2.Location = New System.Drawing.Point(358, 405)
        Me.PT2.Name = "PT2"
        Me.PT2.Size = New System.Drawing.Size(72, 45)
        Me.PT2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PT2.TabIndex = 48
        Me.PT2.TabStop = False
        Me.PT2.Tag = "2"
        '
        'PT3
        '
        Me.PT3.BackColor = System.Drawing.Color.Black
        Me.PT3.ErrorImage = Nothing
        Me.PT3.InitialImage = Nothing
        Me.PT3.Location = New System.Drawing.Point(431, 405)
        Me.PT3.Name = "PT3"
        Me.PT3.Size = New System.Drawing.Size(72, 45)
        Me.PT3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PT3.TabIndex = 49
        Me.PT3.TabStop = False
        Me.PT3.Tag = "3"
        '
        'PT4
        '
        Me.PT4.BackColor = System.Drawing.Color.Black
        Me.PT4.ErrorImage = Nothing
        Me.PT4.InitialImage = Nothing
        Me.PT4.Location = New System.Drawing.Point(504, 405)
        Me.PT4.Name = "PT4"
        Me.PT4.Size = New System.Drawing.Size(72, 45)
        Me.PT4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PT4.TabIndex = 50
        Me.PT4.TabStop = False
        Me.PT4.Tag = "4"
        '
        'pan00
        '
        Me.pan00.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan00.Controls.Add(Me.lblP00)
        Me.pan00.Controls.Add(Me.lblC00)
        Me.pan00.Controls.Add(Me.pcNoot0)
        Me.pan00.Controls.Add(Me.lblN00)
        Me.pan00.Controls.Add(Me.lblS00)
        Me.pan00.Controls.Add(Me.PI00)
        Me.pan00.Location = New System.Drawing.Point(227, 68)
        Me.pan00.Name = "pan00"
        Me.pan00.Size = New System.Drawing.Size(275, 61)
        Me.pan00.TabIndex = 51
        Me.pan00.Tag = "0"
        '
        'lblP00
        '
        Me.lblP00.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP00.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP00.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP00.Location = New System.Drawing.Point(165, 4)
        Me.lblP00.Name = "lblP00"
        Me.lblP00.Size = New System.Drawing.Size(45, 17)
        Me.lblP00.TabIndex = 71
        Me.lblP00.Tag = "0"
        Me.lblP00.Text = " "
        '
        'lblC00
        '
        Me.lblC00.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC00.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC00.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC00.Location = New System.Drawing.Point(61, 4)
        Me.lblC00.Name = "lblC00"
        Me.lblC00.Size = New System.Drawing.Size(95, 17)
        Me.lblC00.TabIndex = 70
        Me.lblC00.Tag = "0"
        Me.lblC00.Text = " "
        '
        'pcNoot0
        '
        Me.pcNoot0.Image = CType(resources.GetObject("pcNoot0.Image"), System.Drawing.Image)
        Me.pcNoot0.Location = New System.Drawing.Point(219, 4)
        Me.pcNoot0.Name = "pcNoot0"
        Me.pcNoot0.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot0.TabIndex = 53
        Me.pcNoot0.TabStop = False
        '
        'lblN00
        '
        Me.lblN00.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN00.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN00.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN00.Location = New System.Drawing.Point(235, 4)
        Me.lblN00.Name = "lblN00"
        Me.lblN00.Size = New System.Drawing.Size(39, 17)
        Me.lblN00.TabIndex = 39
        Me.lblN00.Text = "125"
        Me.lblN00.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS00
        '
        Me.lblS00.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS00.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS00.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS00.Location = New System.Drawing.Point(48, 21)
        Me.lblS00.Name = "lblS00"
        Me.lblS00.Size = New System.Drawing.Size(224, 25)
        Me.lblS00.TabIndex = 38
        Me.lblS00.Tag = "0"
        Me.lblS00.Text = "SkyPop"
        Me.lblS00.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI00
        '
        Me.PI00.Location = New System.Drawing.Point(3, 14)
        Me.PI00.Name = "PI00"
        Me.PI00.Size = New System.Drawing.Size(39, 36)
        Me.PI00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI00.TabIndex = 37
        Me.PI00.TabStop = False
        '
        'pan01
        '
        Me.pan01.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan01.Controls.Add(Me.lblP01)
        Me.pan01.Controls.Add(Me.lblC01)
        Me.pan01.Controls.Add(Me.pcNoot1)
        Me.pan01.Controls.Add(Me.lblN01)
        Me.pan01.Controls.Add(Me.lblS01)
        Me.pan01.Controls.Add(Me.PI01)
        Me.pan01.Location = New System.Drawing.Point(227, 137)
        Me.pan01.Name = "pan01"
        Me.pan01.Size = New System.Drawing.Size(275, 61)
        Me.pan01.TabIndex = 52
        Me.pan01.Tag = "1"
        '
        'lblP01
        '
        Me.lblP01.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP01.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP01.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP01.Location = New System.Drawing.Point(165, 4)
        Me.lblP01.Name = "lblP01"
        Me.lblP01.Size = New System.Drawing.Size(45, 17)
        Me.lblP01.TabIndex = 72
        Me.lblP01.Tag = "1"
        Me.lblP01.Text = " "
        '
        'lblC01
        '
        Me.lblC01.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC01.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC01.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC01.Location = New System.Drawing.Point(61, 4)
        Me.lblC01.Name = "lblC01"
        Me.lblC01.Size = New System.Drawing.Size(95, 17)
        Me.lblC01.TabIndex = 71
        Me.lblC01.Tag = "1"
        Me.lblC01.Text = " "
        '
        'pcNoot1
        '
        Me.pcNoot1.Image = CType(resources.GetObject("pcNoot1.Image"), System.Drawing.Image)
        Me.pcNoot1.Location = New System.Drawing.Point(219, 5)
        Me.pcNoot1.Name = "pcNoot1"
        Me.pcNoot1.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot1.TabIndex = 54
        Me.pcNoot1.TabStop = False
        '
        'lblN01
        '
        Me.lblN01.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN01.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN01.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN01.Location = New System.Drawing.Point(237, 4)
        Me.lblN01.Name = "lblN01"
        Me.lblN01.Size = New System.Drawing.Size(36, 17)
        Me.lblN01.TabIndex = 40
        Me.lblN01.Text = "108"
        Me.lblN01.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS01
        '
        Me.lblS01.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS01.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS01.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS01.Location = New System.Drawing.Point(48, 22)
        Me.lblS01.Name = "lblS01"
        Me.lblS01.Size = New System.Drawing.Size(223, 25)
        Me.lblS01.TabIndex = 39
        Me.lblS01.Tag = "1"
        Me.lblS01.Text = "KissDancePop"
        Me.lblS01.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI01
        '
        Me.PI01.Location = New System.Drawing.Point(3, 14)
        Me.PI01.Name = "PI01"
        Me.PI01.Size = New System.Drawing.Size(39, 36)
        Me.PI01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI01.TabIndex = 38
        Me.PI01.TabStop = False
        '
        'pan02
        '
        Me.pan02.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan02.Controls.Add(Me.lblP02)
        Me.pan02.Controls.Add(Me.lblC02)
        Me.pan02.Controls.Add(Me.pcNoot2)
        Me.pan02.Controls.Add(Me.lblN02)
        Me.pan02.Controls.Add(Me.lblS02)
        Me.pan02.Controls.Add(Me.PI02)
        Me.pan02.Location = New System.Drawing.Point(227, 204)
        Me.pan02.Name = "pan02"
        Me.pan02.Size = New System.Drawing.Size(275, 61)
        Me.pan02.TabIndex = 54
        Me.pan02.Tag = "2"
        '
        'lblP02
        '
        Me.lblP02.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP02.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP02.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP02.Location = New System.Drawing.Point(165, 4)
        Me.lblP02.Name = "lblP02"
        Me.lblP02.Size = New System.Drawing.Size(45, 17)
        Me.lblP02.TabIndex = 73
        Me.lblP02.Tag = "2"
        Me.lblP02.Text = " "
        '
        'lblC02
        '
        Me.lblC02.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC02.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC02.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC02.Location = New System.Drawing.Point(61, 1)
        Me.lblC02.Name = "lblC02"
        Me.lblC02.Size = New System.Drawing.Size(95, 17)
        Me.lblC02.TabIndex = 71
        Me.lblC02.Tag = "2"
        Me.lblC02.Text = " "
        '
        'pcNoot2
        '
        Me.pcNoot2.Image = CType(resources.GetObject("pcNoot2.Image"), System.Drawing.Image)
        Me.pcNoot2.Location = New System.Drawing.Point(219, 1)
        Me.pcNoot2.Name = "pcNoot2"
        Me.pcNoot2.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot2.TabIndex = 54
        Me.pcNoot2.TabStop = False
        '
        'lblN02
        '
        Me.lblN02.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN02.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN02.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN02.Location = New System.Drawing.Point(238, 0)
        Me.lblN02.Name = "lblN02"
        Me.lblN02.Size = New System.Drawing.Size(36, 18)
        Me.lblN02.TabIndex = 41
        Me.lblN02.Text = "100"
        Me.lblN02.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS02
        '
        Me.lblS02.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS02.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS02.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS02.Location = New System.Drawing.Point(48, 19)
        Me.lblS02.Name = "lblS02"
        Me.lblS02.Size = New System.Drawing.Size(223, 25)
        Me.lblS02.TabIndex = 40
        Me.lblS02.Tag = "2"
        Me.lblS02.Text = "BoyBandPop"
        Me.lblS02.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI02
        '
        Me.PI02.Location = New System.Drawing.Point(3, 12)
        Me.PI02.Name = "PI02"
        Me.PI02.Size = New System.Drawing.Size(39, 36)
        Me.PI02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI02.TabIndex = 39
        Me.PI02.TabStop = False
        '
        'pan03
        '
        Me.pan03.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan03.Controls.Add(Me.lblP03)
        Me.pan03.Controls.Add(Me.lblC03)
        Me.pan03.Controls.Add(Me.pcNoot3)
        Me.pan03.Controls.Add(Me.lblN03)
        Me.pan03.Controls.Add(Me.lblS03)
        Me.pan03.Controls.Add(Me.PI03)
        Me.pan03.Location = New System.Drawing.Point(227, 271)
        Me.pan03.Name = "pan03"
        Me.pan03.Size = New System.Drawing.Size(275, 61)
        Me.pan03.TabIndex = 55
        Me.pan03.Tag = "3"
        '
        'lblP03
        '
        Me.lblP03.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP03.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP03.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP03.Location = New System.Drawing.Point(165, 4)
        Me.lblP03.Name = "lblP03"
        Me.lblP03.Size = New System.Drawing.Size(45, 17)
        Me.lblP03.TabIndex = 74
        Me.lblP03.Tag = "3"
        Me.lblP03.Text = " "
        '
        'lblC03
        '
        Me.lblC03.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC03.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC03.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC03.Location = New System.Drawing.Point(61, 1)
        Me.lblC03.Name = "lblC03"
        Me.lblC03.Size = New System.Drawing.Size(95, 17)
        Me.lblC03.TabIndex = 71
        Me.lblC03.Tag = "3"
        Me.lblC03.Text = " "
        '
        'pcNoot3
        '
        Me.pcNoot3.Image = CType(resources.GetObject("pcNoot3.Image"), System.Drawing.Image)
        Me.pcNoot3.Location = New System.Drawing.Point(219, 3)
        Me.pcNoot3.Name = "pcNoot3"
        Me.pcNoot3.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot3.TabIndex = 55
        Me.pcNoot3.TabStop = False
        '
        'lblN03
        '
        Me.lblN03.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN03.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN03.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN03.Location = New System.Drawing.Point(238, 2)
        Me.lblN03.Name = "lblN03"
        Me.lblN03.Size = New System.Drawing.Size(36, 17)
        Me.lblN03.TabIndex = 42
        Me.lblN03.Text = "95"
        Me.lblN03.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS03
        '
        Me.lblS03.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS03.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS03.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS03.Location = New System.Drawing.Point(48, 18)
        Me.lblS03.Name = "lblS03"
        Me.lblS03.Size = New System.Drawing.Size(223, 25)
        Me.lblS03.TabIndex = 41
        Me.lblS03.Tag = "3"
        Me.lblS03.Text = "CinematicPop"
        Me.lblS03.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI03
        '
        Me.PI03.Location = New System.Drawing.Point(3, 11)
        Me.PI03.Name = "PI03"
        Me.PI03.Size = New System.Drawing.Size(39, 36)
        Me.PI03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI03.TabIndex = 40
        Me.PI03.TabStop = False
        '
        'pan04
        '
        Me.pan04.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan04.Controls.Add(Me.lblP04)
        Me.pan04.Controls.Add(Me.lblC04)
        Me.pan04.Controls.Add(Me.pcNoot4)
        Me.pan04.Controls.Add(Me.lblN04)
        Me.pan04.Controls.Add(Me.lblS04)
        Me.pan04.Controls.Add(Me.PI04)
        Me.pan04.Location = New System.Drawing.Point(227, 339)
        Me.pan04.Name = "pan04"
        Me.pan04.Size = New System.Drawing.Size(275, 61)
        Me.pan04.TabIndex = 54
        Me.pan04.Tag = "4"
        '
        'lblP04
        '
        Me.lblP04.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP04.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP04.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP04.Location = New System.Drawing.Point(165, 4)
        Me.lblP04.Name = "lblP04"
        Me.lblP04.Size = New System.Drawing.Size(45, 17)
        Me.lblP04.TabIndex = 75
        Me.lblP04.Tag = "4"
        Me.lblP04.Text = " "
        '
        'lblC04
        '
        Me.lblC04.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC04.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC04.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC04.Location = New System.Drawing.Point(61, 1)
        Me.lblC04.Name = "lblC04"
        Me.lblC04.Size = New System.Drawing.Size(95, 17)
        Me.lblC04.TabIndex = 71
        Me.lblC04.Tag = "4"
        Me.lblC04.Text = " "
        '
        'pcNoot4
        '
        Me.pcNoot4.Image = CType(resources.GetObject("pcNoot4.Image"), System.Drawing.Image)
        Me.pcNoot4.Location = New System.Drawing.Point(219, 1)
        Me.pcNoot4.Name = "pcNoot4"
        Me.pcNoot4.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot4.TabIndex = 55
        Me.pcNoot4.TabStop = False
        '
        'lblN04
        '
        Me.lblN04.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN04.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN04.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN04.Location = New System.Drawing.Point(238, 0)
        Me.lblN04.Name = "lblN04"
        Me.lblN04.Size = New System.Drawing.Size(36, 17)
        Me.lblN04.TabIndex = 43
        Me.lblN04.Text = "120"
        Me.lblN04.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS04
        '
        Me.lblS04.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS04.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS04.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS04.Location = New System.Drawing.Point(48, 20)
        Me.lblS04.Name = "lblS04"
        Me.lblS04.Size = New System.Drawing.Size(223, 25)
        Me.lblS04.TabIndex = 42
        Me.lblS04.Tag = "4"
        Me.lblS04.Text = "BritishDancePop"
        Me.lblS04.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI04
        '
        Me.PI04.Location = New System.Drawing.Point(3, 13)
        Me.PI04.Name = "PI04"
        Me.PI04.Size = New System.Drawing.Size(39, 36)
        Me.PI04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI04.TabIndex = 41
        Me.PI04.TabStop = False
        '
        'pan09
        '
        Me.pan09.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan09.Controls.Add(Me.lblP09)
        Me.pan09.Controls.Add(Me.lblC09)
        Me.pan09.Controls.Add(Me.pcNoot9)
        Me.pan09.Controls.Add(Me.lblN09)
        Me.pan09.Controls.Add(Me.lblS09)
        Me.pan09.Controls.Add(Me.PI09)
        Me.pan09.Location = New System.Drawing.Point(518, 339)
        Me.pan09.Name = "pan09"
        Me.pan09.Size = New System.Drawing.Size(275, 61)
        Me.pan09.TabIndex = 63
        Me.pan09.Tag = "9"
        '
        'lblP09
        '
        Me.lblP09.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP09.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP09.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP09.Location = New System.Drawing.Point(165, 4)
        Me.lblP09.Name = "lblP09"
        Me.lblP09.Size = New System.Drawing.Size(45, 17)
        Me.lblP09.TabIndex = 80
        Me.lblP09.Tag = "9"
        Me.lblP09.Text = " "
        '
        'lblC09
        '
        Me.lblC09.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC09.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC09.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC09.Location = New System.Drawing.Point(61, 1)
        Me.lblC09.Name = "lblC09"
        Me.lblC09.Size = New System.Drawing.Size(95, 17)
        Me.lblC09.TabIndex = 72
        Me.lblC09.Tag = "9"
        Me.lblC09.Text = " "
        '
        'pcNoot9
        '
        Me.pcNoot9.Image = CType(resources.GetObject("pcNoot9.Image"), System.Drawing.Image)
        Me.pcNoot9.Location = New System.Drawing.Point(221, 2)
        Me.pcNoot9.Name = "pcNoot9"
        Me.pcNoot9.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot9.TabIndex = 55
        Me.pcNoot9.TabStop = False
        '
        'lblN09
        '
        Me.lblN09.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN09.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN09.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN09.Location = New System.Drawing.Point(239, 1)
        Me.lblN09.Name = "lblN09"
        Me.lblN09.Size = New System.Drawing.Size(33, 17)
        Me.lblN09.TabIndex = 43
        Me.lblN09.Text = "79"
        Me.lblN09.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS09
        '
        Me.lblS09.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS09.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS09.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS09.Location = New System.Drawing.Point(47, 19)
        Me.lblS09.Name = "lblS09"
        Me.lblS09.Size = New System.Drawing.Size(225, 25)
        Me.lblS09.TabIndex = 42
        Me.lblS09.Tag = "9"
        Me.lblS09.Text = "EpicDivaBallad"
        Me.lblS09.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI09
        '
        Me.PI09.Location = New System.Drawing.Point(3, 13)
        Me.PI09.Name = "PI09"
        Me.PI09.Size = New System.Drawing.Size(39, 36)
        Me.PI09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI09.TabIndex = 41
        Me.PI09.TabStop = False
        '
        'pan08
        '
        Me.pan08.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan08.Controls.Add(Me.lblP08)
        Me.pan08.Controls.Add(Me.lblC08)
        Me.pan08.Controls.Add(Me.pcNoot8)
        Me.pan08.Controls.Add(Me.lblN08)
        Me.pan08.Controls.Add(Me.lblS08)
        Me.pan08.Controls.Add(Me.PI08)
        Me.pan08.Location = New System.Drawing.Point(518, 271)
        Me.pan08.Name = "pan08"
        Me.pan08.Size = New System.Drawing.Size(275, 61)
        Me.pan08.TabIndex = 65
        Me.pan08.Tag = "8"
        '
        'lblP08
        '
        Me.lblP08.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP08.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP08.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP08.Location = New System.Drawing.Point(165, 4)
        Me.lblP08.Name = "lblP08"
        Me.lblP08.Size = New System.Drawing.Size(45, 17)
        Me.lblP08.TabIndex = 79
        Me.lblP08.Tag = "8"
        Me.lblP08.Text = " "
        '
        'lblC08
        '
        Me.lblC08.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC08.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC08.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC08.Location = New System.Drawing.Point(61, 1)
        Me.lblC08.Name = "lblC08"
        Me.lblC08.Size = New System.Drawing.Size(95, 17)
        Me.lblC08.TabIndex = 72
        Me.lblC08.Tag = "8"
        Me.lblC08.Text = " "
        '
        'pcNoot8
        '
        Me.pcNoot8.Image = CType(resources.GetObject("pcNoot8.Image"), System.Drawing.Image)
        Me.pcNoot8.Location = New System.Drawing.Point(221, 2)
        Me.pcNoot8.Name = "pcNoot8"
        Me.pcNoot8.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot8.TabIndex = 55
        Me.pcNoot8.TabStop = False
        '
        'lblN08
        '
        Me.lblN08.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN08.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN08.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN08.Location = New System.Drawing.Point(239, 2)
        Me.lblN08.Name = "lblN08"
        Me.lblN08.Size = New System.Drawing.Size(33, 17)
        Me.lblN08.TabIndex = 42
        Me.lblN08.Text = "140"
        Me.lblN08.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS08
        '
        Me.lblS08.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS08.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS08.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS08.Location = New System.Drawing.Point(47, 18)
        Me.lblS08.Name = "lblS08"
        Me.lblS08.Size = New System.Drawing.Size(225, 25)
        Me.lblS08.TabIndex = 41
        Me.lblS08.Tag = "8"
        Me.lblS08.Text = "12-8PopBallad"
        Me.lblS08.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI08
        '
        Me.PI08.Location = New System.Drawing.Point(3, 11)
        Me.PI08.Name = "PI08"
        Me.PI08.Size = New System.Drawing.Size(39, 36)
        Me.PI08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI08.TabIndex = 40
        Me.PI08.TabStop = False
        '
        'pan07
        '
        Me.pan07.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan07.Controls.Add(Me.lblP07)
        Me.pan07.Controls.Add(Me.lblC07)
        Me.pan07.Controls.Add(Me.pcNoot7)
        Me.pan07.Controls.Add(Me.lblN07)
        Me.pan07.Controls.Add(Me.lblS07)
        Me.pan07.Controls.Add(Me.PI07)
        Me.pan07.Location = New System.Drawing.Point(518, 204)
        Me.pan07.Name = "pan07"
        Me.pan07.Size = New System.Drawing.Size(275, 61)
        Me.pan07.TabIndex = 64
        Me.pan07.Tag = "7"
        '
        'lblP07
        '
        Me.lblP07.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP07.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP07.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP07.Location = New System.Drawing.Point(165, 4)
        Me.lblP07.Name = "lblP07"
        Me.lblP07.Size = New System.Drawing.Size(45, 17)
        Me.lblP07.TabIndex = 78
        Me.lblP07.Tag = "7"
        Me.lblP07.Text = " "
        '
        'lblC07
        '
        Me.lblC07.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC07.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC07.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC07.Location = New System.Drawing.Point(61, 1)
        Me.lblC07.Name = "lblC07"
        Me.lblC07.Size = New System.Drawing.Size(95, 17)
        Me.lblC07.TabIndex = 72
        Me.lblC07.Tag = "7"
        Me.lblC07.Text = " "
        '
        'pcNoot7
        '
        Me.pcNoot7.Image = CType(resources.GetObject("pcNoot7.Image"), System.Drawing.Image)
        Me.pcNoot7.Location = New System.Drawing.Point(221, 2)
        Me.pcNoot7.Name = "pcNoot7"
        Me.pcNoot7.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot7.TabIndex = 54
        Me.pcNoot7.TabStop = False
        '
        'lblN07
        '
        Me.lblN07.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN07.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN07.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN07.Location = New System.Drawing.Point(227, 0)
        Me.lblN07.Name = "lblN07"
        Me.lblN07.Size = New System.Drawing.Size(45, 18)
        Me.lblN07.TabIndex = 41
        Me.lblN07.Text = "57"
        Me.lblN07.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS07
        '
        Me.lblS07.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS07.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS07.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS07.Location = New System.Drawing.Point(47, 19)
        Me.lblS07.Name = "lblS07"
        Me.lblS07.Size = New System.Drawing.Size(225, 25)
        Me.lblS07.TabIndex = 40
        Me.lblS07.Tag = "7"
        Me.lblS07.Text = "6-8GuitarBallad"
        Me.lblS07.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI07
        '
        Me.PI07.Location = New System.Drawing.Point(3, 12)
        Me.PI07.Name = "PI07"
        Me.PI07.Size = New System.Drawing.Size(39, 36)
        Me.PI07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI07.TabIndex = 39
        Me.PI07.TabStop = False
        '
        'pan05
        '
        Me.pan05.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan05.Controls.Add(Me.lblP05)
        Me.pan05.Controls.Add(Me.lblC05)
        Me.pan05.Controls.Add(Me.pcNoot5)
        Me.pan05.Controls.Add(Me.lblN05)
        Me.pan05.Controls.Add(Me.lblS05)
        Me.pan05.Controls.Add(Me.PI05)
        Me.pan05.Location = New System.Drawing.Point(518, 68)
        Me.pan05.Name = "pan05"
        Me.pan05.Size = New System.Drawing.Size(275, 61)
        Me.pan05.TabIndex = 61
        Me.pan05.Tag = "5"
        '
        'lblP05
        '
        Me.lblP05.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP05.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP05.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP05.Location = New System.Drawing.Point(165, 4)
        Me.lblP05.Name = "lblP05"
        Me.lblP05.Size = New System.Drawing.Size(45, 17)
        Me.lblP05.TabIndex = 76
        Me.lblP05.Tag = "5"
        Me.lblP05.Text = " "
        '
        'lblC05
        '
        Me.lblC05.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC05.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC05.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC05.Location = New System.Drawing.Point(61, 4)
        Me.lblC05.Name = "lblC05"
        Me.lblC05.Size = New System.Drawing.Size(95, 17)
        Me.lblC05.TabIndex = 71
        Me.lblC05.Tag = "5"
        Me.lblC05.Text = " "
        '
        'pcNoot5
        '
        Me.pcNoot5.Image = CType(resources.GetObject("pcNoot5.Image"), System.Drawing.Image)
        Me.pcNoot5.Location = New System.Drawing.Point(221, 5)
        Me.pcNoot5.Name = "pcNoot5"
        Me.pcNoot5.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot5.TabIndex = 53
        Me.pcNoot5.TabStop = False
        '
        'lblN05
        '
        Me.lblN05.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN05.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN05.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN05.Location = New System.Drawing.Point(235, 4)
        Me.lblN05.Name = "lblN05"
        Me.lblN05.Size = New System.Drawing.Size(37, 17)
        Me.lblN05.TabIndex = 39
        Me.lblN05.Text = "70"
        Me.lblN05.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS05
        '
        Me.lblS05.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS05.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS05.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS05.Location = New System.Drawing.Point(47, 21)
        Me.lblS05.Name = "lblS05"
        Me.lblS05.Size = New System.Drawing.Size(225, 25)
        Me.lblS05.TabIndex = 38
        Me.lblS05.Tag = "5"
        Me.lblS05.Text = "SongwriterBallad"
        Me.lblS05.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI05
        '
        Me.PI05.Location = New System.Drawing.Point(3, 14)
        Me.PI05.Name = "PI05"
        Me.PI05.Size = New System.Drawing.Size(39, 36)
        Me.PI05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI05.TabIndex = 37
        Me.PI05.TabStop = False
        '
        'pan06
        '
        Me.pan06.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.pan06.Controls.Add(Me.lblP06)
        Me.pan06.Controls.Add(Me.lblC06)
        Me.pan06.Controls.Add(Me.pcNoot6)
        Me.pan06.Controls.Add(Me.lblN06)
        Me.pan06.Controls.Add(Me.lblS06)
        Me.pan06.Controls.Add(Me.PI06)
        Me.pan06.Location = New System.Drawing.Point(518, 137)
        Me.pan06.Name = "pan06"
        Me.pan06.Size = New System.Drawing.Size(275, 61)
        Me.pan06.TabIndex = 62
        Me.pan06.Tag = "6"
        '
        'lblP06
        '
        Me.lblP06.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblP06.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP06.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblP06.Location = New System.Drawing.Point(165, 4)
        Me.lblP06.Name = "lblP06"
        Me.lblP06.Size = New System.Drawing.Size(45, 17)
        Me.lblP06.TabIndex = 77
        Me.lblP06.Tag = "6"
        Me.lblP06.Text = " "
        '
        'lblC06
        '
        Me.lblC06.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblC06.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC06.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblC06.Location = New System.Drawing.Point(61, 4)
        Me.lblC06.Name = "lblC06"
        Me.lblC06.Size = New System.Drawing.Size(95, 17)
        Me.lblC06.TabIndex = 72
        Me.lblC06.Tag = "6"
        Me.lblC06.Text = " "
        '
        'pcNoot6
        '
        Me.pcNoot6.Image = CType(resources.GetObject("pcNoot6.Image"), System.Drawing.Image)
        Me.pcNoot6.Location = New System.Drawing.Point(221, 5)
        Me.pcNoot6.Name = "pcNoot6"
        Me.pcNoot6.Size = New System.Drawing.Size(20, 16)
        Me.pcNoot6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcNoot6.TabIndex = 54
        Me.pcNoot6.TabStop = False
        '
        'lblN06
        '
        Me.lblN06.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblN06.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN06.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblN06.Location = New System.Drawing.Point(239, 4)
        Me.lblN06.Name = "lblN06"
        Me.lblN06.Size = New System.Drawing.Size(33, 16)
        Me.lblN06.TabIndex = 40
        Me.lblN06.Text = "78"
        Me.lblN06.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblS06
        '
        Me.lblS06.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblS06.Font = New System.Drawing.Font("Verdana", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS06.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblS06.Location = New System.Drawing.Point(47, 22)
        Me.lblS06.Name = "lblS06"
        Me.lblS06.Size = New System.Drawing.Size(225, 25)
        Me.lblS06.TabIndex = 39
        Me.lblS06.Tag = "6"
        Me.lblS06.Text = "UnpluggedBallad"
        Me.lblS06.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PI06
        '
        Me.PI06.Location = New System.Drawing.Point(3, 14)
        Me.PI06.Name = "PI06"
        Me.PI06.Size = New System.Drawing.Size(39, 36)
        Me.PI06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PI06.TabIndex = 38
        Me.PI06.TabStop = False
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblVersion.Font = New System.Drawing.Font("Lithos Pro Regular", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.DimGray
        Me.lblVersion.Location = New System.Drawing.Point(736, 491)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(65, 18)
        Me.lblVersion.TabIndex = 67
        Me.lblVersion.Text = "V1.3.0"
        '
        'txtSearch
        '
        Me.txtSearch.BackColor = System.Drawing.Color.White
        Me.txtSearch.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.txtSearch.Location = New System.Drawing.Point(424, 9)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(230, 37)
        Me.txtSearch.TabIndex = 68
        Me.txtSearch.Visible = False
        '
        'txtData
        '
        Me.txtData.Location = New System.Drawing.Point(1324, 444)
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(228, 20)
        Me.txtData.TabIndex = 69
        Me.txtData.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Psearch
        '
        Me.Psearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Psearch.Image = CType(resources.GetObject("Psearch.Image"), System.Drawing.Image)
        Me.Psearch.Location = New System.Drawing.Point(671, 10)
        Me.Psearch.Name = "Psearch"
        Me.Psearch.Size = New System.Drawing.Size(36, 36)
        Me.Psearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Psearch.TabIndex = 86
        Me.Psearch.TabStop = False
        '
        'panTempo
        '
        Me.panTempo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.panTempo.Controls.Add(Me.pbScale)
        Me.panTempo.Controls.Add(Me.pbHigh)
        Me.panTempo.Controls.Add(Me.pbLow)
        Me.panTempo.Controls.Add(Me.lblMinMax)
        Me.panTempo.Location = New System.Drawing.Point(110, 7)
        Me.panTempo.Name = "panTempo"
        Me.panTempo.Size = New System.Drawing.Size(647, 46)
        Me.panTempo.TabIndex = 91
        Me.panTempo.Visible = False
        '
        'pbScale
        '
        Me.pbScale.Image = CType(resources.GetObject("pbScale.Image"), System.Drawing.Image)
        Me.pbScale.Location = New System.Drawing.Point(3, 15)
        Me.pbScale.Name = "pbScale"
        Me.pbScale.Size = New System.Drawing.Size(529, 14)
        Me.pbScale.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbScale.TabIndex = 94
        Me.pbScale.TabStop = False
        '
        'pbHigh
        '
        Me.pbHigh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.pbHigh.Image = CType(resources.GetObject("pbHigh.Image"), System.Drawing.Image)
        Me.pbHigh.Location = New System.Drawing.Point(494, 33)
        Me.pbHigh.Name = "pbHigh"
        Me.pbHigh.Size = New System.Drawing.Size(25, 16)
        Me.pbHigh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHigh.TabIndex = 93
        Me.pbHigh.TabStop = False
        Me.pbHigh.Tag = "H"
        '
        'pbLow
        '
        Me.pbLow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.pbLow.Image = CType(resources.GetObject("pbLow.Image"), System.Drawing.Image)
        Me.pbLow.Location = New System.Drawing.Point(14, -3)
        Me.pbLow.Name = "pbLow"
        Me.pbLow.Size = New System.Drawing.Size(25, 16)
        Me.pbLow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLow.TabIndex = 92
        Me.pbLow.TabStop = False
        Me.pbLow.Tag = "L"
        '
        'lblMinMax
        '
        Me.lblMinMax.BackColor = System.Drawing.Color.White
        Me.lblMinMax.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinMax.Location = New System.Drawing.Point(545, 7)
        Me.lblMinMax.Name = "lblMinMax"
        Me.lblMinMax.Size = New System.Drawing.Size(94, 29)
        Me.lblMinMax.TabIndex = 91
        Me.lblMinMax.Text = "45 - 236"
        Me.lblMinMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ptempo
        '
        Me.Ptempo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Ptempo.Image = CType(resources.GetObject("Ptempo.Image"), System.Drawing.Image)
        Me.Ptempo.Location = New System.Drawing.Point(755, 11)
        Me.Ptempo.Name = "Ptempo"
        Me.Ptempo.Size = New System.Drawing.Size(36, 36)
        Me.Ptempo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ptempo.TabIndex = 92
        Me.Ptempo.TabStop = False
        '
        'pbInternet
        '
        Me.pbInternet.BackColor = System.Drawing.Color.Black
        Me.pbInternet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbInternet.Image = CType(resources.GetObject("pbInternet.Image"), System.Drawing.Image)
        Me.pbInternet.Location = New System.Drawing.Point(671, 412)
        Me.pbInternet.Name = "pbInternet"
        Me.pbInternet.Size = New System.Drawing.Size(41, 32)
        Me.pbInternet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbInternet.TabIndex = 93
        Me.pbInternet.TabStop = False
        '
        'Pmeasure
        '
        Me.Pmeasure.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Pmeasure.Image = CType(resources.GetObject("Pmeasure.Image"), System.Drawing.Image)
        Me.Pmeasure.Location = New System.Drawing.Point(713, 10)
        Me.Pmeasure.Name = "Pmeasure"
        Me.Pmeasure.Size = New System.Drawing.Size(36, 36)
        Me.Pmeasure.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pmeasure.TabIndex = 94
        Me.Pmeasure.TabStop = False
        '
        'panMeasure
        '
        Me.panMeasure.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.panMeasure.Controls.Add(Me.LM8)
        Me.panMeasure.Controls.Add(Me.PM8)
        Me.panMeasure.Controls.Add(Me.LM7)
        Me.panMeasure.Controls.Add(Me.LM6)
        Me.panMeasure.Controls.Add(Me.LM5)
        Me.panMeasure.Controls.Add(Me.LM4)
        Me.panMeasure.Controls.Add(Me.LM3)
        Me.panMeasure.Controls.Add(Me.LM2)
        Me.panMeasure.Controls.Add(Me.LM1)
        Me.panMeasure.Controls.Add(Me.LM0)
        Me.panMeasure.Controls.Add(Me.PM6)
        Me.panMeasure.Controls.Add(Me.PM5)
        Me.panMeasure.Controls.Add(Me.PM4)
        Me.panMeasure.Controls.Add(Me.PM3)
        Me.panMeasure.Controls.Add(Me.PM2)
        Me.panMeasure.Controls.Add(Me.PM1)
        Me.panMeasure.Controls.Add(Me.PM0)
        Me.panMeasure.Controls.Add(Me.PM7)
        Me.panMeasure.Location = New System.Drawing.Point(117, 0)
        Me.panMeasure.Name = "panMeasure"
        Me.panMeasure.Size = New System.Drawing.Size(544, 53)
        Me.panMeasure.TabIndex = 95
        Me.panMeasure.Visible = False
        '
        'LM8
        '
        Me.LM8.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LM8.ForeColor = System.Drawing.Color.White
        Me.LM8.Location = New System.Drawing.Point(487, 11)
        Me.LM8.Name = "LM8"
        Me.LM8.Size = New System.Drawing.Size(48, 34)
        Me.LM8.TabIndex = 121
        Me.LM8.Tag = "8"
        Me.LM8.Text = "Free"
        Me.LM8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PM8
        '
        Me.PM8.Location = New System.Drawing.Point(483, 5)
        Me.PM8.Name = "PM8"
        Me.PM8.Size = New System.Drawing.Size(57, 45)
        Me.PM8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PM8.TabIndex = 26
        Me.PM8.TabStop = False
        Me.PM8.Tag = "8"
        '
        'LM7
        '
        Me.LM7.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LM7.ForeColor = System.Drawing.Color.White
        Me.LM7.Location = New System.Drawing.Point(429, 11)
        Me.LM7.Name = "LM7"
        Me.LM7.Size = New System.Drawing.Size(48, 34)
        Me.LM7.TabIndex = 25
        Me.LM7.Tag = "7"
        Me.LM7.Text = "16"
        Me.LM7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LM6
        '
        Me.LM6.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LM6.ForeColor = System.Drawing.Color.White
        Me.LM6.Location = New System.Drawing.Point(368, 11)
        Me.LM6.Name = "LM6"
        Me.LM6.Size = New System.Drawing.Size(48, 34)
        Me.LM6.TabIndex = 24
        Me.LM6.Tag = "6"
        Me.LM6.Text = "8"
        Me.LM6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LM5
        '
        Me.LM5.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LM5.ForeColor = System.Drawing.Color.White
        Me.LM5.Location = New System.Drawing.Point(308, 10)
        Me.LM5.Name = "LM5"
        Me.LM5.Size = New System.Drawing.Size(48, 34)
        Me.LM5.TabIndex = 23
        Me.LM5.Tag = "5"
        Me.LM5.Text = "12/8"
        Me.LM5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LM4
        '
        Me.LM4.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LM4.ForeColor = System.Drawing.Color.White
        Me.LM4.Location = New System.Drawing.Point(248, 10)
        Me.LM4.Name = "LM4"
        Me.LM4.Size = New System.Drawing.Size(48, 34)
        Me.LM4.TabIndex = 22
        Me.LM4.Tag = "4"
        Me.LM4.Text = "6/8"
        Me.LM4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LM3
        '
        Me.LM3.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LM3.ForeColor = System.Drawing.Color.White
        Me.LM3.Location = New System.Drawing.Point(189, 11)
        Me.LM3.Name = "LM3"
        Me.LM3.Size = New System.Drawing.Size(48, 34)
        Me.LM3.TabIndex = 21
        Me.LM3.Tag = "3"
        Me.LM3.Text = "6/4"
        Me.LM3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LM2
        '
        Me.LM2.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LM2.ForeColor = System.Drawing.Color.White
        Me.LM2.Location = New System.Drawing.Point(129, 11)
        Me.LM2.Name = "LM2"
        Me.LM2.Size = New System.Drawing.Size(48, 34)
        Me.LM2.TabIndex = 20
        Me.LM2.Tag = "2"
        Me.LM2.Text = "4/4"
        Me.LM2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LM1
        '
        Me.LM1.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LM1.ForeColor = System.Drawing.Color.White
        Me.LM1.Location = New System.Drawing.Point(67, 11)
        Me.LM1.Name = "LM1"
        Me.LM1.Size = New System.Drawing.Size(48, 34)
        Me.LM1.TabIndex = 19
        Me.LM1.Tag = "1"
        Me.LM1.Text = "3/4"
        Me.LM1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LM0
        '
        Me.LM0.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LM0.ForeColor = System.Drawing.Color.White
        Me.LM0.Location = New System.Drawing.Point(8, 11)
        Me.LM0.Name = "LM0"
        Me.LM0.Size = New System.Drawing.Size(49, 34)
        Me.LM0.TabIndex = 18
        Me.LM0.Tag = "0"
        Me.LM0.Text = "2/4"
        Me.LM0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PM6
        '
        Me.PM6.Location = New System.Drawing.Point(363, 5)
        Me.PM6.Name = "PM6"
        Me.PM6.Size = New System.Drawing.Size(57, 45)
        Me.PM6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PM6.TabIndex = 17
        Me.PM6.TabStop = False
        Me.PM6.Tag = "6"
        '
        'PM5
        '
        Me.PM5.Location = New System.Drawing.Point(303, 5)
        Me.PM5.Name = "PM5"
        Me.PM5.Size = New System.Drawing.Size(57, 45)
        Me.PM5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PM5.TabIndex = 16
        Me.PM5.TabStop = False
        Me.PM5.Tag = "5"
        '
        'PM4
        '
        Me.PM4.Location = New System.Drawing.Point(243, 5)
        Me.PM4.Name = "PM4"
        Me.PM4.Size = New System.Drawing.Size(57, 45)
        Me.PM4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PM4.TabIndex = 15
        Me.PM4.TabStop = False
        Me.PM4.Tag = "4"
        '
        'PM3
        '
        Me.PM3.Location = New System.Drawing.Point(183, 5)
        Me.PM3.Name = "PM3"
        Me.PM3.Size = New System.Drawing.Size(57, 45)
        Me.PM3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PM3.TabIndex = 14
        Me.PM3.TabStop = False
        Me.PM3.Tag = "3"
        '
        'PM2
        '
        Me.PM2.Location = New System.Drawing.Point(123, 5)
        Me.PM2.Name = "PM2"
        Me.PM2.Size = New System.Drawing.Size(57, 45)
        Me.PM2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PM2.TabIndex = 13
        Me.PM2.TabStop = False
        Me.PM2.Tag = "2"
        '
        'PM1
        '
        Me.PM1.Location = New System.Drawing.Point(63, 5)
        Me.PM1.Name = "PM1"
        Me.PM1.Size = New System.Drawing.Size(57, 45)
        Me.PM1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PM1.TabIndex = 12
        Me.PM1.TabStop = False
        Me.PM1.Tag = "1"
        '
        'PM0
        '
        Me.PM0.Location = New System.Drawing.Point(3, 5)
        Me.PM0.Name = "PM0"
        Me.PM0.Size = New System.Drawing.Size(57, 45)
        Me.PM0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PM0.TabIndex = 11
        Me.PM0.TabStop = False
        Me.PM0.Tag = "0"
        '
        'PM7
        '
        Me.PM7.Location = New System.Drawing.Point(423, 5)
        Me.PM7.Name = "PM7"
        Me.PM7.Size = New System.Drawing.Size(57, 45)
        Me.PM7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PM7.TabIndex = 10
        Me.PM7.TabStop = False
        Me.PM7.Tag = "7"
        '
        'lblActive
        '
        Me.lblActive.BackColor = System.Drawing.Color.White
        Me.lblActive.Location = New System.Drawing.Point(758, 47)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(36, 2)
        Me.lblActive.TabIndex = 96
        Me.lblActive.Visible = False
        '
        'PnootLicht
        '
        Me.PnootLicht.Image = CType(resources.GetObject("PnootLicht.Image"), System.Drawing.Image)
        Me.PnootLicht.Location = New System.Drawing.Point(1575, 25)
        Me.PnootLicht.Name = "PnootLicht"
        Me.PnootLicht.Size = New System.Drawing.Size(20, 16)
        Me.PnootLicht.TabIndex = 97
        Me.PnootLicht.TabStop = False
        '
        'PnootDonker
        '
        Me.PnootDonker.Image = CType(resources.GetObject("PnootDonker.Image"), System.Drawing.Image)
        Me.PnootDonker.Location = New System.Drawing.Point(1575, 47)
        Me.PnootDonker.Name = "PnootDonker"
        Me.PnootDonker.Size = New System.Drawing.Size(20, 16)
        Me.PnootDonker.TabIndex = 98
        Me.PnootDonker.TabStop = False
        '
        'dgrMain
        '
        Me.dgrMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrMain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Numb, Me.Catg, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.Ico, Me.FontFlag})
        Me.dgrMain.Location = New System.Drawing.Point(835, 7)
        Me.dgrMain.Name = "dgrMain"
        Me.dgrMain.ShowEditingIcon = False
        Me.dgrMain.Size = New System.Drawing.Size(704, 503)
        Me.dgrMain.TabIndex = 99
        '
        'lblVALVOLIX
        '
        Me.lblVALVOLIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblVALVOLIX.Font = New System.Drawing.Font("Lithos Pro Regular", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVALVOLIX.ForeColor = System.Drawing.Color.DimGray
        Me.lblVALVOLIX.Location = New System.Drawing.Point(301, 491)
        Me.lblVALVOLIX.Name = "lblVALVOLIX"
        Me.lblVALVOLIX.Size = New System.Drawing.Size(289, 18)
        Me.lblVALVOLIX.TabIndex = 100
        Me.lblVALVOLIX.Text = "VALVOLIX Productions © 2020"
        '
        'LB00
        '
        Me.LB00.BackColor = System.Drawing.Color.White
        Me.LB00.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB00.ForeColor = System.Drawing.Color.Black
        Me.LB00.Location = New System.Drawing.Point(14, 66)
        Me.LB00.Name = "LB00"
        Me.LB00.Size = New System.Drawing.Size(85, 39)
        Me.LB00.TabIndex = 101
        Me.LB00.Tag = "0"
        Me.LB00.Text = "Pop"
        Me.LB00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB01
        '
        Me.LB01.BackColor = System.Drawing.Color.Transparent
        Me.LB01.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB01.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB01.Location = New System.Drawing.Point(113, 65)
        Me.LB01.Name = "LB01"
        Me.LB01.Size = New System.Drawing.Size(85, 39)
        Me.LB01.TabIndex = 102
        Me.LB01.Tag = "1"
        Me.LB01.Text = "Rock"
        Me.LB01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB03
        '
        Me.LB03.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB03.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB03.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB03.Location = New System.Drawing.Point(112, 115)
        Me.LB03.Name = "LB03"
        Me.LB03.Size = New System.Drawing.Size(85, 39)
        Me.LB03.TabIndex = 103
        Me.LB03.Tag = "3"
        Me.LB03.Text = "Oldies"
        Me.LB03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB02
        '
        Me.LB02.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB02.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.LB02.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB02.Location = New System.Drawing.Point(13, 117)
        Me.LB02.Name = "LB02"
        Me.LB02.Size = New System.Drawing.Size(85, 39)
        Me.LB02.TabIndex = 104
        Me.LB02.Tag = "2"
        Me.LB02.Text = "RetroPop"
        Me.LB02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB04
        '
        Me.LB04.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB04.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB04.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB04.Location = New System.Drawing.Point(13, 163)
        Me.LB04.Name = "LB04"
        Me.LB04.Size = New System.Drawing.Size(85, 39)
        Me.LB04.TabIndex = 106
        Me.LB04.Tag = "4"
        Me.LB04.Text = "Dance"
        Me.LB04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB05
        '
        Me.LB05.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB05.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB05.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB05.Location = New System.Drawing.Point(112, 163)
        Me.LB05.Name = "LB05"
        Me.LB05.Size = New System.Drawing.Size(85, 39)
        Me.LB05.TabIndex = 105
        Me.LB05.Tag = "5"
        Me.LB05.Text = "R&&B"
        Me.LB05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB08
        '
        Me.LB08.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB08.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB08.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB08.Location = New System.Drawing.Point(13, 262)
        Me.LB08.Name = "LB08"
        Me.LB08.Size = New System.Drawing.Size(85, 39)
        Me.LB08.TabIndex = 110
        Me.LB08.Tag = "8"
        Me.LB08.Text = "Jazz"
        Me.LB08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB09
        '
        Me.LB09.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB09.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB09.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB09.Location = New System.Drawing.Point(113, 261)
        Me.LB09.Name = "LB09"
        Me.LB09.Size = New System.Drawing.Size(85, 39)
        Me.LB09.TabIndex = 109
        Me.LB09.Tag = "9"
        Me.LB09.Text = "Easy Listening"
        Me.LB09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB06
        '
        Me.LB06.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB06.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB06.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB06.Location = New System.Drawing.Point(14, 213)
        Me.LB06.Name = "LB06"
        Me.LB06.Size = New System.Drawing.Size(85, 39)
        Me.LB06.TabIndex = 108
        Me.LB06.Tag = "6"
        Me.LB06.Text = "Entertainer"
        Me.LB06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB07
        '
        Me.LB07.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB07.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB07.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB07.Location = New System.Drawing.Point(112, 213)
        Me.LB07.Name = "LB07"
        Me.LB07.Size = New System.Drawing.Size(85, 39)
        Me.LB07.TabIndex = 107
        Me.LB07.Tag = "7"
        Me.LB07.Text = "Country"
        Me.LB07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB12
        '
        Me.LB12.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB12.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB12.Location = New System.Drawing.Point(13, 360)
        Me.LB12.Name = "LB12"
        Me.LB12.Size = New System.Drawing.Size(85, 39)
        Me.LB12.TabIndex = 114
        Me.LB12.Tag = "12"
        Me.LB12.Text = "Movie && Show"
        Me.LB12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB13
        '
        Me.LB13.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB13.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB13.Location = New System.Drawing.Point(112, 359)
        Me.LB13.Name = "LB13"
        Me.LB13.Size = New System.Drawing.Size(85, 39)
        Me.LB13.TabIndex = 113
        Me.LB13.Tag = "13"
        Me.LB13.Text = "Classic && Events"
        Me.LB13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB10
        '
        Me.LB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB10.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB10.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB10.Location = New System.Drawing.Point(13, 312)
        Me.LB10.Name = "LB10"
        Me.LB10.Size = New System.Drawing.Size(85, 39)
        Me.LB10.TabIndex = 112
        Me.LB10.Tag = "10"
        Me.LB10.Text = "Latin"
        Me.LB10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB11
        '
        Me.LB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB11.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB11.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB11.Location = New System.Drawing.Point(112, 310)
        Me.LB11.Name = "LB11"
        Me.LB11.Size = New System.Drawing.Size(85, 39)
        Me.LB11.TabIndex = 111
        Me.LB11.Tag = "11"
        Me.LB11.Text = "Ballroom"
        Me.LB11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB14
        '
        Me.LB14.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB14.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB14.Location = New System.Drawing.Point(13, 408)
        Me.LB14.Name = "LB14"
        Me.LB14.Size = New System.Drawing.Size(85, 39)
        Me.LB14.TabIndex = 115
        Me.LB14.Tag = "14"
        Me.LB14.Text = "Trad && Folk"
        Me.LB14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LT0
        '
        Me.LT0.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.LT0.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT0.ForeColor = System.Drawing.Color.White
        Me.LT0.Location = New System.Drawing.Point(232, 414)
        Me.LT0.Name = "LT0"
        Me.LT0.Size = New System.Drawing.Size(47, 25)
        Me.LT0.TabIndex = 116
        Me.LT0.Tag = "0"
        Me.LT0.Text = "P1"
        '
        'LT1
        '
        Me.LT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.LT1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT1.ForeColor = System.Drawing.Color.DimGray
        Me.LT1.Location = New System.Drawing.Point(303, 414)
        Me.LT1.Name = "LT1"
        Me.LT1.Size = New System.Drawing.Size(49, 24)
        Me.LT1.TabIndex = 117
        Me.LT1.Tag = "1"
        Me.LT1.Text = "P2"
        '
        'LT2
        '
        Me.LT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.LT2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT2.ForeColor = System.Drawing.Color.DimGray
        Me.LT2.Location = New System.Drawing.Point(375, 414)
        Me.LT2.Name = "LT2"
        Me.LT2.Size = New System.Drawing.Size(50, 24)
        Me.LT2.TabIndex = 118
        Me.LT2.Tag = "2"
        Me.LT2.Text = "P3"
        '
        'LT3
        '
        Me.LT3.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.LT3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT3.ForeColor = System.Drawing.Color.DimGray
        Me.LT3.Location = New System.Drawing.Point(451, 414)
        Me.LT3.Name = "LT3"
        Me.LT3.Size = New System.Drawing.Size(47, 24)
        Me.LT3.TabIndex = 119
        Me.LT3.Tag = "3"
        Me.LT3.Text = "P4"
        '
        'LT4
        '
        Me.LT4.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.LT4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT4.ForeColor = System.Drawing.Color.DimGray
        Me.LT4.Location = New System.Drawing.Point(523, 414)
        Me.LT4.Name = "LT4"
        Me.LT4.Size = New System.Drawing.Size(50, 24)
        Me.LT4.TabIndex = 120
        Me.LT4.Tag = "4"
        Me.LT4.Text = "P5"
        '
        'imlMeasure
        '
        Me.imlMeasure.ImageStream = CType(resources.GetObject("imlMeasure.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlMeasure.TransparentColor = System.Drawing.Color.Transparent
        Me.imlMeasure.Images.SetKeyName(0, "MeasureInactive4.png")
        Me.imlMeasure.Images.SetKeyName(1, "MeasureActive4.png")
        '
        'LB15
        '
        Me.LB15.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LB15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB15.ForeColor = System.Drawing.Color.Gainsboro
        Me.LB15.Location = New System.Drawing.Point(112, 407)
        Me.LB15.Name = "LB15"
        Me.LB15.Size = New System.Drawing.Size(85, 39)
        Me.LB15.TabIndex = 121
        Me.LB15.Tag = "15"
        Me.LB15.Text = "Superior G2 Pack"
        Me.LB15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PB15
        '
        Me.PB15.BackColor = System.Drawing.Color.Black
        Me.PB15.ErrorImage = Nothing
        Me.PB15.InitialImage = Nothing
        Me.PB15.Location = New System.Drawing.Point(106, 405)
        Me.PB15.Name = "PB15"
        Me.PB15.Size = New System.Drawing.Size(95, 45)
        Me.PB15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB15.TabIndex = 122
        Me.PB15.TabStop = False
        Me.PB15.Tag = "15"
        '
        'Numb
        '
        Me.Numb.HeaderText = "Numb"
        Me.Numb.MaxInputLength = 999
        Me.Numb.Name = "Numb"
        Me.Numb.Width = 50
        '
        'Catg
        '
        Me.Catg.HeaderText = "Cat"
        Me.Catg.Name = "Catg"
        Me.Catg.Width = 50
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn71.HeaderText = "Style"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Width = 200
        '
        'DataGridViewTextBoxColumn72
        '
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn72.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn72.HeaderText = "Tempo"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 50
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn73.HeaderText = "Measure"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Width = 50
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.HeaderText = "Comment"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn75.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Width = 50
        '
        'Ico
        '
        Me.Ico.HeaderText = "Icon"
        Me.Ico.Name = "Ico"
        Me.Ico.Width = 40
        '
        'FontFlag
        '
        Me.FontFlag.HeaderText = "Font"
        Me.FontFlag.Name = "FontFlag"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(803, 513)
        Me.Controls.Add(Me.dgrMain)
        Me.Controls.Add(Me.LB15)
        Me.Controls.Add(Me.PB15)
        Me.Controls.Add(Me.panMeasure)
        Me.Controls.Add(Me.LT4)
        Me.Controls.Add(Me.LT3)
        Me.Controls.Add(Me.LT2)
        Me.Controls.Add(Me.LT1)
        Me.Controls.Add(Me.LT0)
        Me.Controls.Add(Me.LB14)
        Me.Controls.Add(Me.LB12)
        Me.Controls.Add(Me.LB13)
        Me.Controls.Add(Me.LB10)
        Me.Controls.Add(Me.LB11)
        Me.Controls.Add(Me.LB08)
        Me.Controls.Add(Me.LB09)
        Me.Controls.Add(Me.LB06)
        Me.Controls.Add(Me.LB07)
        Me.Controls.Add(Me.LB04)
        Me.Controls.Add(Me.LB05)
        Me.Controls.Add(Me.LB02)
        Me.Controls.Add(Me.LB03)
        Me.Controls.Add(Me.LB01)
        Me.Controls.Add(Me.LB00)
        Me.Controls.Add(Me.lblVALVOLIX)
        Me.Controls.Add(Me.PnootDonker)
        Me.Controls.Add(Me.PnootLicht)
        Me.Controls.Add(Me.lblActive)
        Me.Controls.Add(Me.panTempo)
        Me.Controls.Add(Me.Pmeasure)
        Me.Controls.Add(Me.pbInternet)
        Me.Controls.Add(Me.Ptempo)
        Me.Controls.Add(Me.Psearch)
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.pan09)
        Me.Controls.Add(Me.pan08)
        Me.Controls.Add(Me.pan07)
        Me.Controls.Add(Me.pan05)
        Me.Controls.Add(Me.pan06)
        Me.Controls.Add(Me.pan04)
        Me.Controls.Add(Me.pan03)
        Me.Controls.Add(Me.pan02)
        Me.Controls.Add(Me.pan00)
        Me.Controls.Add(Me.pan01)
        Me.Controls.Add(Me.PT4)
        Me.Controls.Add(Me.PT3)
        Me.Controls.Add(Me.PT2)
        Me.Controls.Add(Me.PT1)
        Me.Controls.Add(Me.PT0)
        Me.Controls.Add(Me.PB14)
        Me.Controls.Add(Me.PB13)
        Me.Controls.Add(Me.PB12)
        Me.Controls.Add(Me.PB11)
        Me.Controls.Add(Me.PB10)
        Me.Controls.Add(Me.PB09)
        Me.Controls.Add(Me.PB08)
        Me.Controls.Add(Me.PB07)
        Me.Controls.Add(Me.PB06)
        Me.Controls.Add(Me.PB05)
        Me.Controls.Add(Me.PB04)
        Me.Controls.Add(Me.PB03)
        Me.Controls.Add(Me.PB02)
        Me.Controls.Add(Me.PB01)
        Me.Controls.Add(Me.PB00)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1638, 1104)
        Me.MinimumSize = New System.Drawing.Size(819, 552)
        Me.Name = "Form1"
        Me.Text = "Genos StyleFinder"
        Me.TransparencyKey = System.Drawing.Color.Maroon
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PT0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PT4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan00.ResumeLayout(False)
        CType(Me.pcNoot0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan01.ResumeLayout(False)
        CType(Me.pcNoot1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan02.ResumeLayout(False)
        CType(Me.pcNoot2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan03.ResumeLayout(False)
        CType(Me.pcNoot3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan04.ResumeLayout(False)
        CType(Me.pcNoot4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan09.ResumeLayout(False)
        CType(Me.pcNoot9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan08.ResumeLayout(False)
        CType(Me.pcNoot8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan07.ResumeLayout(False)
        CType(Me.pcNoot7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan05.ResumeLayout(False)
        CType(Me.pcNoot5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan06.ResumeLayout(False)
        CType(Me.pcNoot6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Psearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panTempo.ResumeLayout(False)
        CType(Me.pbScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ptempo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbInternet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pmeasure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panMeasure.ResumeLayout(False)
        CType(Me.PM8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnootLicht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnootDonker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgrMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
