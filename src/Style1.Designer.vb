Partial Class Style1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblAllSeconds = New System.Windows.Forms.Label
        Me.lblSeconds = New System.Windows.Forms.Label
        Me.lblHrs = New System.Windows.Forms.Label
        Me.lblMinutes = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblScrWrdsMin = New System.Windows.Forms.Label
        Me.lblTtlWrdsMin = New System.Windows.Forms.Label
        Me.lblScrLtrsMin = New System.Windows.Forms.Label
        Me.lblTtlLtrsSec = New System.Windows.Forms.Label
        Me.lblTtlLtrsMin = New System.Windows.Forms.Label
        Me.lblAccuracy = New System.Windows.Forms.Label
        Me.lblRghtStrks = New System.Windows.Forms.Label
        Me.lblWrngStrks = New System.Windows.Forms.Label
        Me.lblTtlStrks = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtBasicText = New System.Windows.Forms.TextBox
        Me.TmrBasicTextFocus = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSpeed = New System.Windows.Forms.Timer(Me.components)
        Me.TmrRandom = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TmrBlnk = New System.Windows.Forms.Timer(Me.components)
        Me.lblWrongCross2 = New System.Windows.Forms.Label
        Me.lblWrongCross = New System.Windows.Forms.Label
        Me.lblWrongLtr = New System.Windows.Forms.Label
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.lblStart = New System.Windows.Forms.Label
        Me.lblEnd = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblUserName3 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblTotalTime2 = New System.Windows.Forms.Label
        Me.LBLWordsGame2 = New System.Windows.Forms.Label
        Me.LBLLtrsGame2 = New System.Windows.Forms.Label
        Me.LBLBalWordsPerMin2 = New System.Windows.Forms.Label
        Me.LBLWordsPerMin2 = New System.Windows.Forms.Label
        Me.LBLBalLtrsPerMin2 = New System.Windows.Forms.Label
        Me.LBLLtrsPerSec2 = New System.Windows.Forms.Label
        Me.LBLLtrsPerMin2 = New System.Windows.Forms.Label
        Me.LBLAccuracy2 = New System.Windows.Forms.Label
        Me.LBLRightStroke2 = New System.Windows.Forms.Label
        Me.LBLWrongStroke2 = New System.Windows.Forms.Label
        Me.LBLTotalStroke2 = New System.Windows.Forms.Label
        Me.LblStage2 = New System.Windows.Forms.Label
        Me.LblAcId2 = New System.Windows.Forms.Label
        Me.LblAcName2 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.lblTarget = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PicBhay1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PicPoint = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PicShift2_1 = New System.Windows.Forms.PictureBox
        Me.PicSpace1 = New System.Windows.Forms.PictureBox
        Me.PicShift1_1 = New System.Windows.Forms.PictureBox
        Me.picCaps1 = New System.Windows.Forms.PictureBox
        Me.PicHamzo1 = New System.Windows.Forms.PictureBox
        Me.PicDhay1 = New System.Windows.Forms.PictureBox
        Me.Picdhaal1 = New System.Windows.Forms.PictureBox
        Me.PicDdaal1 = New System.Windows.Forms.PictureBox
        Me.PicChay1 = New System.Windows.Forms.PictureBox
        Me.Pic0_1 = New System.Windows.Forms.PictureBox
        Me.PicChhay1 = New System.Windows.Forms.PictureBox
        Me.PicNgay1 = New System.Windows.Forms.PictureBox
        Me.PicStop1 = New System.Windows.Forms.PictureBox
        Me.Pic9_1 = New System.Windows.Forms.PictureBox
        Me.PicPay1 = New System.Windows.Forms.PictureBox
        Me.PicKhay1 = New System.Windows.Forms.PictureBox
        Me.PicComma1 = New System.Windows.Forms.PictureBox
        Me.Pic8_1 = New System.Windows.Forms.PictureBox
        Me.PicWao1 = New System.Windows.Forms.PictureBox
        Me.PicLaam1 = New System.Windows.Forms.PictureBox
        Me.PicMeem1 = New System.Windows.Forms.PictureBox
        Me.Pic7_1 = New System.Windows.Forms.PictureBox
        Me.PicGgay1 = New System.Windows.Forms.PictureBox
        Me.PicKaaf1 = New System.Windows.Forms.PictureBox
        Me.PicNoon1 = New System.Windows.Forms.PictureBox
        Me.Pic6_1 = New System.Windows.Forms.PictureBox
        Me.PicAin1 = New System.Windows.Forms.PictureBox
        Me.Picjeem1 = New System.Windows.Forms.PictureBox
        Me.PicBay1 = New System.Windows.Forms.PictureBox
        Me.Pic5_1 = New System.Windows.Forms.PictureBox
        Me.Picthay1 = New System.Windows.Forms.PictureBox
        Me.PicHay1 = New System.Windows.Forms.PictureBox
        Me.Pic4_1 = New System.Windows.Forms.PictureBox
        Me.PicTay1 = New System.Windows.Forms.PictureBox
        Me.PicGaaf1 = New System.Windows.Forms.PictureBox
        Me.PicTway1 = New System.Windows.Forms.PictureBox
        Me.Pic3_1 = New System.Windows.Forms.PictureBox
        Me.PicRay1 = New System.Windows.Forms.PictureBox
        Me.PicFay1 = New System.Windows.Forms.PictureBox
        Me.PicKKhay1 = New System.Windows.Forms.PictureBox
        Me.Pic2_1 = New System.Windows.Forms.PictureBox
        Me.PicYe1 = New System.Windows.Forms.PictureBox
        Me.PicDaal1 = New System.Windows.Forms.PictureBox
        Me.PicAlt2_1 = New System.Windows.Forms.PictureBox
        Me.PicAlt1_1 = New System.Windows.Forms.PictureBox
        Me.PicZay1 = New System.Windows.Forms.PictureBox
        Me.pic1_1 = New System.Windows.Forms.PictureBox
        Me.PicSwad1 = New System.Windows.Forms.PictureBox
        Me.PicSeen1 = New System.Windows.Forms.PictureBox
        Me.PicApstr1 = New System.Windows.Forms.PictureBox
        Me.picQaf1 = New System.Windows.Forms.PictureBox
        Me.PicAlif1 = New System.Windows.Forms.PictureBox
        Me.PicBhay2 = New System.Windows.Forms.PictureBox
        Me.PicShift2_2 = New System.Windows.Forms.PictureBox
        Me.PicSpace2 = New System.Windows.Forms.PictureBox
        Me.PicShift1_2 = New System.Windows.Forms.PictureBox
        Me.picCaps2 = New System.Windows.Forms.PictureBox
        Me.PicHamzo2 = New System.Windows.Forms.PictureBox
        Me.PicDhay2 = New System.Windows.Forms.PictureBox
        Me.Picdhaal2 = New System.Windows.Forms.PictureBox
        Me.PicDdaal2 = New System.Windows.Forms.PictureBox
        Me.PicChay2 = New System.Windows.Forms.PictureBox
        Me.Pic0_2 = New System.Windows.Forms.PictureBox
        Me.PicChhay2 = New System.Windows.Forms.PictureBox
        Me.PicNgay2 = New System.Windows.Forms.PictureBox
        Me.PicStop2 = New System.Windows.Forms.PictureBox
        Me.Pic9_2 = New System.Windows.Forms.PictureBox
        Me.PicPay2 = New System.Windows.Forms.PictureBox
        Me.PicKhay2 = New System.Windows.Forms.PictureBox
        Me.PicComma2 = New System.Windows.Forms.PictureBox
        Me.Pic8_2 = New System.Windows.Forms.PictureBox
        Me.PicWao2 = New System.Windows.Forms.PictureBox
        Me.PicLaam2 = New System.Windows.Forms.PictureBox
        Me.PicMeem2 = New System.Windows.Forms.PictureBox
        Me.Pic7_2 = New System.Windows.Forms.PictureBox
        Me.PicGgay2 = New System.Windows.Forms.PictureBox
        Me.PicKaaf2 = New System.Windows.Forms.PictureBox
        Me.PicNoon2 = New System.Windows.Forms.PictureBox
        Me.Pic6_2 = New System.Windows.Forms.PictureBox
        Me.PicAin2 = New System.Windows.Forms.PictureBox
        Me.Picjeem2 = New System.Windows.Forms.PictureBox
        Me.PicBay2 = New System.Windows.Forms.PictureBox
        Me.Pic5_2 = New System.Windows.Forms.PictureBox
        Me.Picthay2 = New System.Windows.Forms.PictureBox
        Me.PicHay2 = New System.Windows.Forms.PictureBox
        Me.Pic4_2 = New System.Windows.Forms.PictureBox
        Me.PicTay2 = New System.Windows.Forms.PictureBox
        Me.PicGaaf2 = New System.Windows.Forms.PictureBox
        Me.PicTway2 = New System.Windows.Forms.PictureBox
        Me.Pic3_2 = New System.Windows.Forms.PictureBox
        Me.PicRay2 = New System.Windows.Forms.PictureBox
        Me.PicFay2 = New System.Windows.Forms.PictureBox
        Me.PicKKhay2 = New System.Windows.Forms.PictureBox
        Me.Pic2_2 = New System.Windows.Forms.PictureBox
        Me.PicYe2 = New System.Windows.Forms.PictureBox
        Me.PicDaal2 = New System.Windows.Forms.PictureBox
        Me.PicAlt2_2 = New System.Windows.Forms.PictureBox
        Me.PicAlt1_2 = New System.Windows.Forms.PictureBox
        Me.PicZay2 = New System.Windows.Forms.PictureBox
        Me.pic1_2 = New System.Windows.Forms.PictureBox
        Me.PicSwad2 = New System.Windows.Forms.PictureBox
        Me.PicSeen2 = New System.Windows.Forms.PictureBox
        Me.PicApstr2 = New System.Windows.Forms.PictureBox
        Me.picQaf2 = New System.Windows.Forms.PictureBox
        Me.PicAlif2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblRecNo = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.RichTarget = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBhay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShift2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSpace1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShift1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCaps1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHamzo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDhay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picdhaal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDdaal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicChay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic0_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicChhay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNgay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStop1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic9_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKhay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicComma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic8_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLaam1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMeem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGgay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKaaf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNoon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picjeem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picthay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGaaf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTway1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKKhay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDaal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAlt2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAlt1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicZay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSwad1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSeen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicApstr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQaf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAlif1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBhay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShift2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSpace2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShift1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCaps2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHamzo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDhay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picdhaal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDdaal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicChay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic0_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicChhay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNgay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStop2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic9_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKhay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicComma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic8_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWao2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLaam2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMeem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGgay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKaaf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNoon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picjeem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picthay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGaaf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTway2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKKhay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDaal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAlt2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAlt1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicZay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSwad2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSeen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicApstr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQaf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAlif2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.Location = New System.Drawing.Point(839, 302)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 30)
        Me.Label17.TabIndex = 281
        Me.Label17.Text = ":"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.Location = New System.Drawing.Point(880, 302)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 30)
        Me.Label16.TabIndex = 280
        Me.Label16.Text = ":"
        '
        'lblAllSeconds
        '
        Me.lblAllSeconds.AutoSize = True
        Me.lblAllSeconds.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAllSeconds.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblAllSeconds.Location = New System.Drawing.Point(966, 225)
        Me.lblAllSeconds.Name = "lblAllSeconds"
        Me.lblAllSeconds.Size = New System.Drawing.Size(29, 30)
        Me.lblAllSeconds.TabIndex = 279
        Me.lblAllSeconds.Text = "00"
        '
        'lblSeconds
        '
        Me.lblSeconds.AutoSize = True
        Me.lblSeconds.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSeconds.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSeconds.Location = New System.Drawing.Point(900, 302)
        Me.lblSeconds.Name = "lblSeconds"
        Me.lblSeconds.Size = New System.Drawing.Size(29, 30)
        Me.lblSeconds.TabIndex = 282
        Me.lblSeconds.Text = "00"
        '
        'lblHrs
        '
        Me.lblHrs.AutoSize = True
        Me.lblHrs.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblHrs.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblHrs.Location = New System.Drawing.Point(808, 302)
        Me.lblHrs.Name = "lblHrs"
        Me.lblHrs.Size = New System.Drawing.Size(29, 30)
        Me.lblHrs.TabIndex = 284
        Me.lblHrs.Text = "00"
        '
        'lblMinutes
        '
        Me.lblMinutes.AutoSize = True
        Me.lblMinutes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblMinutes.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMinutes.Location = New System.Drawing.Point(854, 302)
        Me.lblMinutes.Name = "lblMinutes"
        Me.lblMinutes.Size = New System.Drawing.Size(29, 30)
        Me.lblMinutes.TabIndex = 283
        Me.lblMinutes.Text = "00"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(737, 221)
        Me.ProgressBar1.Maximum = 300
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(223, 25)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 278
        '
        'lblScrWrdsMin
        '
        Me.lblScrWrdsMin.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblScrWrdsMin.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblScrWrdsMin.Location = New System.Drawing.Point(811, 685)
        Me.lblScrWrdsMin.Name = "lblScrWrdsMin"
        Me.lblScrWrdsMin.Size = New System.Drawing.Size(43, 24)
        Me.lblScrWrdsMin.TabIndex = 271
        Me.lblScrWrdsMin.Text = "00"
        '
        'lblTtlWrdsMin
        '
        Me.lblTtlWrdsMin.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTtlWrdsMin.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTtlWrdsMin.Location = New System.Drawing.Point(811, 643)
        Me.lblTtlWrdsMin.Name = "lblTtlWrdsMin"
        Me.lblTtlWrdsMin.Size = New System.Drawing.Size(43, 24)
        Me.lblTtlWrdsMin.TabIndex = 272
        Me.lblTtlWrdsMin.Text = "00"
        '
        'lblScrLtrsMin
        '
        Me.lblScrLtrsMin.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblScrLtrsMin.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblScrLtrsMin.Location = New System.Drawing.Point(811, 601)
        Me.lblScrLtrsMin.Name = "lblScrLtrsMin"
        Me.lblScrLtrsMin.Size = New System.Drawing.Size(43, 24)
        Me.lblScrLtrsMin.TabIndex = 269
        Me.lblScrLtrsMin.Text = "00"
        '
        'lblTtlLtrsSec
        '
        Me.lblTtlLtrsSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTtlLtrsSec.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTtlLtrsSec.Location = New System.Drawing.Point(811, 517)
        Me.lblTtlLtrsSec.Name = "lblTtlLtrsSec"
        Me.lblTtlLtrsSec.Size = New System.Drawing.Size(43, 24)
        Me.lblTtlLtrsSec.TabIndex = 270
        Me.lblTtlLtrsSec.Text = "00"
        '
        'lblTtlLtrsMin
        '
        Me.lblTtlLtrsMin.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTtlLtrsMin.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTtlLtrsMin.Location = New System.Drawing.Point(811, 559)
        Me.lblTtlLtrsMin.Name = "lblTtlLtrsMin"
        Me.lblTtlLtrsMin.Size = New System.Drawing.Size(43, 24)
        Me.lblTtlLtrsMin.TabIndex = 273
        Me.lblTtlLtrsMin.Text = "00"
        '
        'lblAccuracy
        '
        Me.lblAccuracy.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAccuracy.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblAccuracy.Location = New System.Drawing.Point(811, 475)
        Me.lblAccuracy.Name = "lblAccuracy"
        Me.lblAccuracy.Size = New System.Drawing.Size(43, 24)
        Me.lblAccuracy.TabIndex = 276
        Me.lblAccuracy.Text = "00"
        '
        'lblRghtStrks
        '
        Me.lblRghtStrks.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblRghtStrks.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblRghtStrks.Location = New System.Drawing.Point(811, 433)
        Me.lblRghtStrks.Name = "lblRghtStrks"
        Me.lblRghtStrks.Size = New System.Drawing.Size(43, 24)
        Me.lblRghtStrks.TabIndex = 277
        Me.lblRghtStrks.Text = "00"
        '
        'lblWrngStrks
        '
        Me.lblWrngStrks.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblWrngStrks.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblWrngStrks.Location = New System.Drawing.Point(811, 391)
        Me.lblWrngStrks.Name = "lblWrngStrks"
        Me.lblWrngStrks.Size = New System.Drawing.Size(43, 24)
        Me.lblWrngStrks.TabIndex = 274
        Me.lblWrngStrks.Text = "00"
        '
        'lblTtlStrks
        '
        Me.lblTtlStrks.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTtlStrks.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTtlStrks.Location = New System.Drawing.Point(811, 349)
        Me.lblTtlStrks.Name = "lblTtlStrks"
        Me.lblTtlStrks.Size = New System.Drawing.Size(43, 24)
        Me.lblTtlStrks.TabIndex = 275
        Me.lblTtlStrks.Text = "00"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(863, 686)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(142, 34)
        Me.Label11.TabIndex = 262
        Me.Label11.Text = "صافي لفظ/منٽ"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(873, 643)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(127, 34)
        Me.Label10.TabIndex = 263
        Me.Label10.Text = "ڪل لفظ/منٽ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(869, 600)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(136, 34)
        Me.Label9.TabIndex = 261
        Me.Label9.Text = "صافي اکر/منٽ"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.Location = New System.Drawing.Point(853, 514)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(147, 34)
        Me.Label13.TabIndex = 259
        Me.Label13.Text = "ڪل اکر/سيڪنڊ"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(879, 557)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(121, 34)
        Me.Label8.TabIndex = 260
        Me.Label8.Text = "ڪل اکر/منٽ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(915, 471)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(80, 34)
        Me.Label12.TabIndex = 267
        Me.Label12.Text = "%درست"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(858, 428)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(147, 34)
        Me.Label7.TabIndex = 268
        Me.Label7.Text = "صحيح اسٽروڪ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(877, 385)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(128, 34)
        Me.Label6.TabIndex = 266
        Me.Label6.Text = "غلط اسٽروڪ"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(948, 299)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(52, 34)
        Me.Label15.TabIndex = 264
        Me.Label15.Text = "وقت"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(874, 342)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(126, 34)
        Me.Label5.TabIndex = 265
        Me.Label5.Text = "ڪل اسٽروڪ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MBSania", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(313, 775)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(20, 32)
        Me.Label4.TabIndex = 199
        Me.Label4.Text = "ء"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MBSania", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(354, 745)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(18, 32)
        Me.Label3.TabIndex = 198
        Me.Label3.Text = "’"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(165, 474)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 36)
        Me.Button1.TabIndex = 134
        Me.Button1.Text = "ٻاهر"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'txtBasicText
        '
        Me.txtBasicText.Location = New System.Drawing.Point(611, 605)
        Me.txtBasicText.Name = "txtBasicText"
        Me.txtBasicText.Size = New System.Drawing.Size(85, 20)
        Me.txtBasicText.TabIndex = 133
        '
        'tmrSpeed
        '
        Me.tmrSpeed.Interval = 1000
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.Location = New System.Drawing.Point(258, 475)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 36)
        Me.Button3.TabIndex = 285
        Me.Button3.Text = "مکيه صفحو"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button5.Location = New System.Drawing.Point(479, 475)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(87, 36)
        Me.Button5.TabIndex = 285
        Me.Button5.Text = "اڳتي>>"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'lblWrongCross2
        '
        Me.lblWrongCross2.BackColor = System.Drawing.Color.Red
        Me.lblWrongCross2.Location = New System.Drawing.Point(912, 132)
        Me.lblWrongCross2.Name = "lblWrongCross2"
        Me.lblWrongCross2.Size = New System.Drawing.Size(65, 5)
        Me.lblWrongCross2.TabIndex = 612
        Me.lblWrongCross2.Visible = False
        '
        'lblWrongCross
        '
        Me.lblWrongCross.BackColor = System.Drawing.Color.Red
        Me.lblWrongCross.Location = New System.Drawing.Point(912, 114)
        Me.lblWrongCross.Name = "lblWrongCross"
        Me.lblWrongCross.Size = New System.Drawing.Size(65, 5)
        Me.lblWrongCross.TabIndex = 613
        Me.lblWrongCross.Visible = False
        '
        'lblWrongLtr
        '
        Me.lblWrongLtr.AutoSize = True
        Me.lblWrongLtr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblWrongLtr.Font = New System.Drawing.Font("MB Lateefi", 45.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblWrongLtr.Location = New System.Drawing.Point(907, 92)
        Me.lblWrongLtr.Name = "lblWrongLtr"
        Me.lblWrongLtr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWrongLtr.Size = New System.Drawing.Size(94, 86)
        Me.lblWrongLtr.TabIndex = 611
        Me.lblWrongLtr.Text = "گھ"
        Me.lblWrongLtr.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox2.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RichTextBox2.ForeColor = System.Drawing.Color.White
        Me.RichTextBox2.Location = New System.Drawing.Point(45, 106)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RichTextBox2.Size = New System.Drawing.Size(648, 95)
        Me.RichTextBox2.TabIndex = 607
        Me.RichTextBox2.Text = ""
        '
        'lblStart
        '
        Me.lblStart.AutoSize = True
        Me.lblStart.Location = New System.Drawing.Point(647, 542)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(39, 13)
        Me.lblStart.TabIndex = 203
        Me.lblStart.Text = "Label5"
        '
        'lblEnd
        '
        Me.lblEnd.AutoSize = True
        Me.lblEnd.Location = New System.Drawing.Point(647, 565)
        Me.lblEnd.Name = "lblEnd"
        Me.lblEnd.Size = New System.Drawing.Size(39, 13)
        Me.lblEnd.TabIndex = 203
        Me.lblEnd.Text = "Label5"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(888, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 30)
        Me.Label1.TabIndex = 624
        Me.Label1.Text = "استعمال ڪندڙ"
        '
        'LblUserName3
        '
        Me.LblUserName3.AutoSize = True
        Me.LblUserName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblUserName3.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserName3.ForeColor = System.Drawing.Color.Red
        Me.LblUserName3.Location = New System.Drawing.Point(888, 43)
        Me.LblUserName3.Name = "LblUserName3"
        Me.LblUserName3.Size = New System.Drawing.Size(118, 30)
        Me.LblUserName3.TabIndex = 624
        Me.LblUserName3.Text = "استعمال ڪندڙ"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button6.Location = New System.Drawing.Point(383, 475)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(87, 36)
        Me.Button6.TabIndex = 285
        Me.Button6.Text = "<<واپس"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(195, 260)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(241, 153)
        Me.Label2.TabIndex = 625
        Me.Label2.Text = "هن مشق جو وقت ختم، هاڻي نئين مشق شروع ڪريو نئين مشق لاءِ <<اڳتي بٽڻ تي ڪلڪ ڪريو"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(868, 182)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(132, 34)
        Me.Label14.TabIndex = 626
        Me.Label14.Text = "اسڪور بورڊ"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblTotalTime2)
        Me.Panel1.Controls.Add(Me.LBLWordsGame2)
        Me.Panel1.Controls.Add(Me.LBLLtrsGame2)
        Me.Panel1.Controls.Add(Me.LBLBalWordsPerMin2)
        Me.Panel1.Controls.Add(Me.LBLWordsPerMin2)
        Me.Panel1.Controls.Add(Me.LBLBalLtrsPerMin2)
        Me.Panel1.Controls.Add(Me.LBLLtrsPerSec2)
        Me.Panel1.Controls.Add(Me.LBLLtrsPerMin2)
        Me.Panel1.Controls.Add(Me.LBLAccuracy2)
        Me.Panel1.Controls.Add(Me.LBLRightStroke2)
        Me.Panel1.Controls.Add(Me.LBLWrongStroke2)
        Me.Panel1.Controls.Add(Me.LBLTotalStroke2)
        Me.Panel1.Location = New System.Drawing.Point(730, 302)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 424)
        Me.Panel1.TabIndex = 627
        '
        'lblTotalTime2
        '
        Me.lblTotalTime2.AutoSize = True
        Me.lblTotalTime2.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalTime2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTotalTime2.ForeColor = System.Drawing.Color.White
        Me.lblTotalTime2.Location = New System.Drawing.Point(9, 1)
        Me.lblTotalTime2.Name = "lblTotalTime2"
        Me.lblTotalTime2.Size = New System.Drawing.Size(29, 30)
        Me.lblTotalTime2.TabIndex = 639
        Me.lblTotalTime2.Text = "00"
        '
        'LBLWordsGame2
        '
        Me.LBLWordsGame2.AutoSize = True
        Me.LBLWordsGame2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLWordsGame2.Location = New System.Drawing.Point(24, 598)
        Me.LBLWordsGame2.Name = "LBLWordsGame2"
        Me.LBLWordsGame2.Size = New System.Drawing.Size(29, 30)
        Me.LBLWordsGame2.TabIndex = 626
        Me.LBLWordsGame2.Text = "00"
        '
        'LBLLtrsGame2
        '
        Me.LBLLtrsGame2.AutoSize = True
        Me.LBLLtrsGame2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLLtrsGame2.Location = New System.Drawing.Point(24, 564)
        Me.LBLLtrsGame2.Name = "LBLLtrsGame2"
        Me.LBLLtrsGame2.Size = New System.Drawing.Size(29, 30)
        Me.LBLLtrsGame2.TabIndex = 629
        Me.LBLLtrsGame2.Text = "00"
        '
        'LBLBalWordsPerMin2
        '
        Me.LBLBalWordsPerMin2.AutoSize = True
        Me.LBLBalWordsPerMin2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLBalWordsPerMin2.ForeColor = System.Drawing.Color.White
        Me.LBLBalWordsPerMin2.Location = New System.Drawing.Point(9, 383)
        Me.LBLBalWordsPerMin2.Name = "LBLBalWordsPerMin2"
        Me.LBLBalWordsPerMin2.Size = New System.Drawing.Size(29, 30)
        Me.LBLBalWordsPerMin2.TabIndex = 627
        Me.LBLBalWordsPerMin2.Text = "00"
        '
        'LBLWordsPerMin2
        '
        Me.LBLWordsPerMin2.AutoSize = True
        Me.LBLWordsPerMin2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLWordsPerMin2.ForeColor = System.Drawing.Color.White
        Me.LBLWordsPerMin2.Location = New System.Drawing.Point(9, 346)
        Me.LBLWordsPerMin2.Name = "LBLWordsPerMin2"
        Me.LBLWordsPerMin2.Size = New System.Drawing.Size(29, 30)
        Me.LBLWordsPerMin2.TabIndex = 628
        Me.LBLWordsPerMin2.Text = "00"
        '
        'LBLBalLtrsPerMin2
        '
        Me.LBLBalLtrsPerMin2.AutoSize = True
        Me.LBLBalLtrsPerMin2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLBalLtrsPerMin2.ForeColor = System.Drawing.Color.White
        Me.LBLBalLtrsPerMin2.Location = New System.Drawing.Point(9, 300)
        Me.LBLBalLtrsPerMin2.Name = "LBLBalLtrsPerMin2"
        Me.LBLBalLtrsPerMin2.Size = New System.Drawing.Size(29, 30)
        Me.LBLBalLtrsPerMin2.TabIndex = 624
        Me.LBLBalLtrsPerMin2.Text = "00"
        '
        'LBLLtrsPerSec2
        '
        Me.LBLLtrsPerSec2.AutoSize = True
        Me.LBLLtrsPerSec2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLLtrsPerSec2.ForeColor = System.Drawing.Color.White
        Me.LBLLtrsPerSec2.Location = New System.Drawing.Point(9, 215)
        Me.LBLLtrsPerSec2.Name = "LBLLtrsPerSec2"
        Me.LBLLtrsPerSec2.Size = New System.Drawing.Size(29, 30)
        Me.LBLLtrsPerSec2.TabIndex = 625
        Me.LBLLtrsPerSec2.Text = "00"
        '
        'LBLLtrsPerMin2
        '
        Me.LBLLtrsPerMin2.AutoSize = True
        Me.LBLLtrsPerMin2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLLtrsPerMin2.ForeColor = System.Drawing.Color.White
        Me.LBLLtrsPerMin2.Location = New System.Drawing.Point(9, 261)
        Me.LBLLtrsPerMin2.Name = "LBLLtrsPerMin2"
        Me.LBLLtrsPerMin2.Size = New System.Drawing.Size(29, 30)
        Me.LBLLtrsPerMin2.TabIndex = 630
        Me.LBLLtrsPerMin2.Text = "00"
        '
        'LBLAccuracy2
        '
        Me.LBLAccuracy2.AutoSize = True
        Me.LBLAccuracy2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLAccuracy2.ForeColor = System.Drawing.Color.White
        Me.LBLAccuracy2.Location = New System.Drawing.Point(9, 166)
        Me.LBLAccuracy2.Name = "LBLAccuracy2"
        Me.LBLAccuracy2.Size = New System.Drawing.Size(29, 30)
        Me.LBLAccuracy2.TabIndex = 634
        Me.LBLAccuracy2.Text = "00"
        '
        'LBLRightStroke2
        '
        Me.LBLRightStroke2.AutoSize = True
        Me.LBLRightStroke2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLRightStroke2.ForeColor = System.Drawing.Color.White
        Me.LBLRightStroke2.Location = New System.Drawing.Point(9, 120)
        Me.LBLRightStroke2.Name = "LBLRightStroke2"
        Me.LBLRightStroke2.Size = New System.Drawing.Size(29, 30)
        Me.LBLRightStroke2.TabIndex = 635
        Me.LBLRightStroke2.Text = "00"
        '
        'LBLWrongStroke2
        '
        Me.LBLWrongStroke2.AutoSize = True
        Me.LBLWrongStroke2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLWrongStroke2.ForeColor = System.Drawing.Color.White
        Me.LBLWrongStroke2.Location = New System.Drawing.Point(9, 77)
        Me.LBLWrongStroke2.Name = "LBLWrongStroke2"
        Me.LBLWrongStroke2.Size = New System.Drawing.Size(29, 30)
        Me.LBLWrongStroke2.TabIndex = 631
        Me.LBLWrongStroke2.Text = "00"
        '
        'LBLTotalStroke2
        '
        Me.LBLTotalStroke2.AutoSize = True
        Me.LBLTotalStroke2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLTotalStroke2.ForeColor = System.Drawing.Color.White
        Me.LBLTotalStroke2.Location = New System.Drawing.Point(9, 37)
        Me.LBLTotalStroke2.Name = "LBLTotalStroke2"
        Me.LBLTotalStroke2.Size = New System.Drawing.Size(29, 30)
        Me.LBLTotalStroke2.TabIndex = 633
        Me.LBLTotalStroke2.Text = "00"
        '
        'LblStage2
        '
        Me.LblStage2.AutoSize = True
        Me.LblStage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblStage2.Font = New System.Drawing.Font("MB Lateefi", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblStage2.Location = New System.Drawing.Point(729, 182)
        Me.LblStage2.Name = "LblStage2"
        Me.LblStage2.Size = New System.Drawing.Size(37, 38)
        Me.LblStage2.TabIndex = 636
        Me.LblStage2.Text = "00"
        '
        'LblAcId2
        '
        Me.LblAcId2.AutoSize = True
        Me.LblAcId2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblAcId2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblAcId2.Location = New System.Drawing.Point(849, 9)
        Me.LblAcId2.Name = "LblAcId2"
        Me.LblAcId2.Size = New System.Drawing.Size(29, 30)
        Me.LblAcId2.TabIndex = 637
        Me.LblAcId2.Text = "00"
        '
        'LblAcName2
        '
        Me.LblAcName2.AutoSize = True
        Me.LblAcName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblAcName2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblAcName2.Location = New System.Drawing.Point(640, 518)
        Me.LblAcName2.Name = "LblAcName2"
        Me.LblAcName2.Size = New System.Drawing.Size(29, 30)
        Me.LblAcName2.TabIndex = 632
        Me.LblAcName2.Text = "00"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(881, 474)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 37)
        Me.Button2.TabIndex = 137
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lblTarget
        '
        Me.lblTarget.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblTarget.Font = New System.Drawing.Font("MB Lateefi", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTarget.Location = New System.Drawing.Point(755, 50)
        Me.lblTarget.Name = "lblTarget"
        Me.lblTarget.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTarget.Size = New System.Drawing.Size(96, 84)
        Me.lblTarget.TabIndex = 605
        Me.lblTarget.Text = "گھ"
        Me.lblTarget.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox5.Image = My.Resources.Resources.Circlel
        Me.PictureBox5.Location = New System.Drawing.Point(730, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(152, 143)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 608
        Me.PictureBox5.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.bgoftxt
        Me.PictureBox7.Location = New System.Drawing.Point(36, -7)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(672, 223)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 610
        Me.PictureBox7.TabStop = False
        '
        'PicBhay1
        '
        Me.PicBhay1.Image = My.Resources.Resources.v_1
        Me.PicBhay1.Location = New System.Drawing.Point(239, 372)
        Me.PicBhay1.Name = "PicBhay1"
        Me.PicBhay1.Size = New System.Drawing.Size(42, 50)
        Me.PicBhay1.TabIndex = 202
        Me.PicBhay1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.scorenew
        Me.PictureBox2.Location = New System.Drawing.Point(718, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(298, 746)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 197
        Me.PictureBox2.TabStop = False
        '
        'PicPoint
        '
        Me.PicPoint.Image = My.Resources.Resources.square
        Me.PicPoint.Location = New System.Drawing.Point(545, 589)
        Me.PicPoint.Name = "PicPoint"
        Me.PicPoint.Size = New System.Drawing.Size(27, 27)
        Me.PicPoint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPoint.TabIndex = 196
        Me.PicPoint.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.right_hand
        Me.PictureBox4.Location = New System.Drawing.Point(363, 512)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(233, 214)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 194
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.left_hand1
        Me.PictureBox3.Location = New System.Drawing.Point(85, 512)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(233, 214)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 195
        Me.PictureBox3.TabStop = False
        '
        'PicShift2_1
        '
        Me.PicShift2_1.Image = My.Resources.Resources.shift_1
        Me.PicShift2_1.Location = New System.Drawing.Point(10, 372)
        Me.PicShift2_1.Name = "PicShift2_1"
        Me.PicShift2_1.Size = New System.Drawing.Size(99, 49)
        Me.PicShift2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicShift2_1.TabIndex = 184
        Me.PicShift2_1.TabStop = False
        '
        'PicSpace1
        '
        Me.PicSpace1.Image = My.Resources.Resources.space_1
        Me.PicSpace1.Location = New System.Drawing.Point(186, 422)
        Me.PicSpace1.Name = "PicSpace1"
        Me.PicSpace1.Size = New System.Drawing.Size(295, 49)
        Me.PicSpace1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSpace1.TabIndex = 182
        Me.PicSpace1.TabStop = False
        '
        'PicShift1_1
        '
        Me.PicShift1_1.Image = My.Resources.Resources.shift_1
        Me.PicShift1_1.Location = New System.Drawing.Point(541, 372)
        Me.PicShift1_1.Name = "PicShift1_1"
        Me.PicShift1_1.Size = New System.Drawing.Size(114, 49)
        Me.PicShift1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicShift1_1.TabIndex = 183
        Me.PicShift1_1.TabStop = False
        '
        'picCaps1
        '
        Me.picCaps1.Image = My.Resources.Resources.Caps_1
        Me.picCaps1.Location = New System.Drawing.Point(10, 325)
        Me.picCaps1.Name = "picCaps1"
        Me.picCaps1.Size = New System.Drawing.Size(74, 45)
        Me.picCaps1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCaps1.TabIndex = 187
        Me.picCaps1.TabStop = False
        '
        'PicHamzo1
        '
        Me.PicHamzo1.Image = My.Resources.Resources.slash_1
        Me.PicHamzo1.Location = New System.Drawing.Point(496, 372)
        Me.PicHamzo1.Name = "PicHamzo1"
        Me.PicHamzo1.Size = New System.Drawing.Size(42, 49)
        Me.PicHamzo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicHamzo1.TabIndex = 191
        Me.PicHamzo1.TabStop = False
        '
        'PicDhay1
        '
        Me.PicDhay1.Image = My.Resources.Resources.back_slash_1
        Me.PicDhay1.Location = New System.Drawing.Point(589, 273)
        Me.PicDhay1.Name = "PicDhay1"
        Me.PicDhay1.Size = New System.Drawing.Size(68, 49)
        Me.PicDhay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicDhay1.TabIndex = 192
        Me.PicDhay1.TabStop = False
        '
        'Picdhaal1
        '
        Me.Picdhaal1.Image = My.Resources.Resources.equal_1
        Me.Picdhaal1.Location = New System.Drawing.Point(525, 223)
        Me.Picdhaal1.Name = "Picdhaal1"
        Me.Picdhaal1.Size = New System.Drawing.Size(42, 49)
        Me.Picdhaal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picdhaal1.TabIndex = 193
        Me.Picdhaal1.TabStop = False
        '
        'PicDdaal1
        '
        Me.PicDdaal1.Image = My.Resources.Resources.minus_1
        Me.PicDdaal1.Location = New System.Drawing.Point(483, 223)
        Me.PicDdaal1.Name = "PicDdaal1"
        Me.PicDdaal1.Size = New System.Drawing.Size(42, 49)
        Me.PicDdaal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicDdaal1.TabIndex = 188
        Me.PicDdaal1.TabStop = False
        '
        'PicChay1
        '
        Me.PicChay1.Image = My.Resources.Resources.chay_1
        Me.PicChay1.Location = New System.Drawing.Point(545, 273)
        Me.PicChay1.Name = "PicChay1"
        Me.PicChay1.Size = New System.Drawing.Size(42, 49)
        Me.PicChay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicChay1.TabIndex = 189
        Me.PicChay1.TabStop = False
        '
        'Pic0_1
        '
        Me.Pic0_1.Image = My.Resources.Resources._0_1
        Me.Pic0_1.Location = New System.Drawing.Point(441, 223)
        Me.Pic0_1.Name = "Pic0_1"
        Me.Pic0_1.Size = New System.Drawing.Size(42, 49)
        Me.Pic0_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic0_1.TabIndex = 190
        Me.Pic0_1.TabStop = False
        '
        'PicChhay1
        '
        Me.PicChhay1.Image = My.Resources.Resources.chhay_1
        Me.PicChhay1.Location = New System.Drawing.Point(502, 273)
        Me.PicChhay1.Name = "PicChhay1"
        Me.PicChhay1.Size = New System.Drawing.Size(42, 49)
        Me.PicChhay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicChhay1.TabIndex = 180
        Me.PicChhay1.TabStop = False
        '
        'PicNgay1
        '
        Me.PicNgay1.Image = My.Resources.Resources.single_camma_1
        Me.PicNgay1.Location = New System.Drawing.Point(516, 323)
        Me.PicNgay1.Name = "PicNgay1"
        Me.PicNgay1.Size = New System.Drawing.Size(42, 49)
        Me.PicNgay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicNgay1.TabIndex = 152
        Me.PicNgay1.TabStop = False
        '
        'PicStop1
        '
        Me.PicStop1.Image = My.Resources.Resources.Full_stop_1
        Me.PicStop1.Location = New System.Drawing.Point(453, 372)
        Me.PicStop1.Name = "PicStop1"
        Me.PicStop1.Size = New System.Drawing.Size(42, 49)
        Me.PicStop1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicStop1.TabIndex = 153
        Me.PicStop1.TabStop = False
        '
        'Pic9_1
        '
        Me.Pic9_1.Image = My.Resources.Resources._9_1
        Me.Pic9_1.Location = New System.Drawing.Point(398, 223)
        Me.Pic9_1.Name = "Pic9_1"
        Me.Pic9_1.Size = New System.Drawing.Size(42, 49)
        Me.Pic9_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic9_1.TabIndex = 151
        Me.Pic9_1.TabStop = False
        '
        'PicPay1
        '
        Me.PicPay1.Image = My.Resources.Resources.p_1
        Me.PicPay1.Location = New System.Drawing.Point(459, 273)
        Me.PicPay1.Name = "PicPay1"
        Me.PicPay1.Size = New System.Drawing.Size(42, 49)
        Me.PicPay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPay1.TabIndex = 149
        Me.PicPay1.TabStop = False
        '
        'PicKhay1
        '
        Me.PicKhay1.Image = My.Resources.Resources.colon_1
        Me.PicKhay1.Location = New System.Drawing.Point(473, 323)
        Me.PicKhay1.Name = "PicKhay1"
        Me.PicKhay1.Size = New System.Drawing.Size(42, 49)
        Me.PicKhay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicKhay1.TabIndex = 150
        Me.PicKhay1.TabStop = False
        '
        'PicComma1
        '
        Me.PicComma1.Image = My.Resources.Resources.camma_1
        Me.PicComma1.Location = New System.Drawing.Point(411, 372)
        Me.PicComma1.Name = "PicComma1"
        Me.PicComma1.Size = New System.Drawing.Size(42, 49)
        Me.PicComma1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicComma1.TabIndex = 157
        Me.PicComma1.TabStop = False
        '
        'Pic8_1
        '
        Me.Pic8_1.Image = My.Resources.Resources._8_1
        Me.Pic8_1.Location = New System.Drawing.Point(355, 223)
        Me.Pic8_1.Name = "Pic8_1"
        Me.Pic8_1.Size = New System.Drawing.Size(42, 49)
        Me.Pic8_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic8_1.TabIndex = 158
        Me.Pic8_1.TabStop = False
        '
        'PicWao1
        '
        Me.PicWao1.Image = My.Resources.Resources.o_1
        Me.PicWao1.Location = New System.Drawing.Point(416, 273)
        Me.PicWao1.Name = "PicWao1"
        Me.PicWao1.Size = New System.Drawing.Size(42, 49)
        Me.PicWao1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicWao1.TabIndex = 156
        Me.PicWao1.TabStop = False
        '
        'PicLaam1
        '
        Me.PicLaam1.Image = My.Resources.Resources.l_1
        Me.PicLaam1.Location = New System.Drawing.Point(430, 323)
        Me.PicLaam1.Name = "PicLaam1"
        Me.PicLaam1.Size = New System.Drawing.Size(42, 49)
        Me.PicLaam1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicLaam1.TabIndex = 154
        Me.PicLaam1.TabStop = False
        '
        'PicMeem1
        '
        Me.PicMeem1.Image = My.Resources.Resources.m_1
        Me.PicMeem1.Location = New System.Drawing.Point(367, 372)
        Me.PicMeem1.Name = "PicMeem1"
        Me.PicMeem1.Size = New System.Drawing.Size(42, 49)
        Me.PicMeem1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMeem1.TabIndex = 155
        Me.PicMeem1.TabStop = False
        '
        'Pic7_1
        '
        Me.Pic7_1.Image = My.Resources.Resources._7_1
        Me.Pic7_1.Location = New System.Drawing.Point(312, 223)
        Me.Pic7_1.Name = "Pic7_1"
        Me.Pic7_1.Size = New System.Drawing.Size(42, 49)
        Me.Pic7_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic7_1.TabIndex = 142
        Me.Pic7_1.TabStop = False
        '
        'PicGgay1
        '
        Me.PicGgay1.Image = My.Resources.Resources.i_1
        Me.PicGgay1.Location = New System.Drawing.Point(373, 273)
        Me.PicGgay1.Name = "PicGgay1"
        Me.PicGgay1.Size = New System.Drawing.Size(42, 49)
        Me.PicGgay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicGgay1.TabIndex = 143
        Me.PicGgay1.TabStop = False
        '
        'PicKaaf1
        '
        Me.PicKaaf1.Image = My.Resources.Resources.k_1
        Me.PicKaaf1.Location = New System.Drawing.Point(387, 323)
        Me.PicKaaf1.Name = "PicKaaf1"
        Me.PicKaaf1.Size = New System.Drawing.Size(42, 49)
        Me.PicKaaf1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicKaaf1.TabIndex = 141
        Me.PicKaaf1.TabStop = False
        '
        'PicNoon1
        '
        Me.PicNoon1.Image = My.Resources.Resources.n_1
        Me.PicNoon1.Location = New System.Drawing.Point(324, 372)
        Me.PicNoon1.Name = "PicNoon1"
        Me.PicNoon1.Size = New System.Drawing.Size(42, 49)
        Me.PicNoon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicNoon1.TabIndex = 139
        Me.PicNoon1.TabStop = False
        '
        'Pic6_1
        '
        Me.Pic6_1.Image = My.Resources.Resources._6_1
        Me.Pic6_1.Location = New System.Drawing.Point(269, 223)
        Me.Pic6_1.Name = "Pic6_1"
        Me.Pic6_1.Size = New System.Drawing.Size(42, 49)
        Me.Pic6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic6_1.TabIndex = 140
        Me.Pic6_1.TabStop = False
        '
        'PicAin1
        '
        Me.PicAin1.Image = My.Resources.Resources.u_1
        Me.PicAin1.Location = New System.Drawing.Point(330, 273)
        Me.PicAin1.Name = "PicAin1"
        Me.PicAin1.Size = New System.Drawing.Size(42, 49)
        Me.PicAin1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAin1.TabIndex = 147
        Me.PicAin1.TabStop = False
        '
        'Picjeem1
        '
        Me.Picjeem1.Image = My.Resources.Resources.j_1
        Me.Picjeem1.Location = New System.Drawing.Point(344, 323)
        Me.Picjeem1.Name = "Picjeem1"
        Me.Picjeem1.Size = New System.Drawing.Size(42, 49)
        Me.Picjeem1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picjeem1.TabIndex = 148
        Me.Picjeem1.TabStop = False
        '
        'PicBay1
        '
        Me.PicBay1.Image = My.Resources.Resources.b_1
        Me.PicBay1.Location = New System.Drawing.Point(281, 372)
        Me.PicBay1.Name = "PicBay1"
        Me.PicBay1.Size = New System.Drawing.Size(42, 49)
        Me.PicBay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBay1.TabIndex = 146
        Me.PicBay1.TabStop = False
        '
        'Pic5_1
        '
        Me.Pic5_1.Image = My.Resources.Resources._5_1
        Me.Pic5_1.Location = New System.Drawing.Point(226, 223)
        Me.Pic5_1.Name = "Pic5_1"
        Me.Pic5_1.Size = New System.Drawing.Size(42, 49)
        Me.Pic5_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic5_1.TabIndex = 144
        Me.Pic5_1.TabStop = False
        '
        'Picthay1
        '
        Me.Picthay1.Image = My.Resources.Resources.y_1
        Me.Picthay1.Location = New System.Drawing.Point(287, 273)
        Me.Picthay1.Name = "Picthay1"
        Me.Picthay1.Size = New System.Drawing.Size(42, 49)
        Me.Picthay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picthay1.TabIndex = 145
        Me.Picthay1.TabStop = False
        '
        'PicHay1
        '
        Me.PicHay1.Image = My.Resources.Resources.h_1
        Me.PicHay1.Location = New System.Drawing.Point(301, 323)
        Me.PicHay1.Name = "PicHay1"
        Me.PicHay1.Size = New System.Drawing.Size(42, 49)
        Me.PicHay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicHay1.TabIndex = 159
        Me.PicHay1.TabStop = False
        '
        'Pic4_1
        '
        Me.Pic4_1.Image = My.Resources.Resources._4_1
        Me.Pic4_1.Location = New System.Drawing.Point(183, 223)
        Me.Pic4_1.Name = "Pic4_1"
        Me.Pic4_1.Size = New System.Drawing.Size(42, 49)
        Me.Pic4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic4_1.TabIndex = 173
        Me.Pic4_1.TabStop = False
        '
        'PicTay1
        '
        Me.PicTay1.Image = My.Resources.Resources.t_1
        Me.PicTay1.Location = New System.Drawing.Point(244, 273)
        Me.PicTay1.Name = "PicTay1"
        Me.PicTay1.Size = New System.Drawing.Size(42, 49)
        Me.PicTay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicTay1.TabIndex = 174
        Me.PicTay1.TabStop = False
        '
        'PicGaaf1
        '
        Me.PicGaaf1.Image = My.Resources.Resources.g_1
        Me.PicGaaf1.Location = New System.Drawing.Point(258, 323)
        Me.PicGaaf1.Name = "PicGaaf1"
        Me.PicGaaf1.Size = New System.Drawing.Size(42, 49)
        Me.PicGaaf1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicGaaf1.TabIndex = 172
        Me.PicGaaf1.TabStop = False
        '
        'PicTway1
        '
        Me.PicTway1.Image = My.Resources.Resources.c_1
        Me.PicTway1.Location = New System.Drawing.Point(195, 372)
        Me.PicTway1.Name = "PicTway1"
        Me.PicTway1.Size = New System.Drawing.Size(42, 49)
        Me.PicTway1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicTway1.TabIndex = 170
        Me.PicTway1.TabStop = False
        '
        'Pic3_1
        '
        Me.Pic3_1.Image = My.Resources.Resources._3_1
        Me.Pic3_1.Location = New System.Drawing.Point(140, 223)
        Me.Pic3_1.Name = "Pic3_1"
        Me.Pic3_1.Size = New System.Drawing.Size(42, 49)
        Me.Pic3_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic3_1.TabIndex = 171
        Me.Pic3_1.TabStop = False
        '
        'PicRay1
        '
        Me.PicRay1.Image = My.Resources.Resources.r_1
        Me.PicRay1.Location = New System.Drawing.Point(201, 273)
        Me.PicRay1.Name = "PicRay1"
        Me.PicRay1.Size = New System.Drawing.Size(42, 49)
        Me.PicRay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicRay1.TabIndex = 178
        Me.PicRay1.TabStop = False
        '
        'PicFay1
        '
        Me.PicFay1.Image = My.Resources.Resources.f_1
        Me.PicFay1.Location = New System.Drawing.Point(215, 323)
        Me.PicFay1.Name = "PicFay1"
        Me.PicFay1.Size = New System.Drawing.Size(42, 49)
        Me.PicFay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicFay1.TabIndex = 179
        Me.PicFay1.TabStop = False
        '
        'PicKKhay1
        '
        Me.PicKKhay1.Image = My.Resources.Resources.x_1
        Me.PicKKhay1.Location = New System.Drawing.Point(152, 372)
        Me.PicKKhay1.Name = "PicKKhay1"
        Me.PicKKhay1.Size = New System.Drawing.Size(42, 49)
        Me.PicKKhay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicKKhay1.TabIndex = 177
        Me.PicKKhay1.TabStop = False
        '
        'Pic2_1
        '
        Me.Pic2_1.Image = My.Resources.Resources._2_1
        Me.Pic2_1.Location = New System.Drawing.Point(97, 223)
        Me.Pic2_1.Name = "Pic2_1"
        Me.Pic2_1.Size = New System.Drawing.Size(42, 49)
        Me.Pic2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2_1.TabIndex = 175
        Me.Pic2_1.TabStop = False
        '
        'PicYe1
        '
        Me.PicYe1.Image = My.Resources.Resources.e_1
        Me.PicYe1.Location = New System.Drawing.Point(158, 273)
        Me.PicYe1.Name = "PicYe1"
        Me.PicYe1.Size = New System.Drawing.Size(42, 49)
        Me.PicYe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicYe1.TabIndex = 176
        Me.PicYe1.TabStop = False
        '
        'PicDaal1
        '
        Me.PicDaal1.Image = My.Resources.Resources.d_1
        Me.PicDaal1.Location = New System.Drawing.Point(172, 323)
        Me.PicDaal1.Name = "PicDaal1"
        Me.PicDaal1.Size = New System.Drawing.Size(42, 49)
        Me.PicDaal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicDaal1.TabIndex = 163
        Me.PicDaal1.TabStop = False
        '
        'PicAlt2_1
        '
        Me.PicAlt2_1.Image = My.Resources.Resources.alt_1
        Me.PicAlt2_1.Location = New System.Drawing.Point(484, 422)
        Me.PicAlt2_1.Name = "PicAlt2_1"
        Me.PicAlt2_1.Size = New System.Drawing.Size(64, 49)
        Me.PicAlt2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAlt2_1.TabIndex = 164
        Me.PicAlt2_1.TabStop = False
        '
        'PicAlt1_1
        '
        Me.PicAlt1_1.Image = My.Resources.Resources.alt_1
        Me.PicAlt1_1.Location = New System.Drawing.Point(121, 422)
        Me.PicAlt1_1.Name = "PicAlt1_1"
        Me.PicAlt1_1.Size = New System.Drawing.Size(64, 49)
        Me.PicAlt1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAlt1_1.TabIndex = 162
        Me.PicAlt1_1.TabStop = False
        '
        'PicZay1
        '
        Me.PicZay1.Image = My.Resources.Resources.z_1
        Me.PicZay1.Location = New System.Drawing.Point(109, 372)
        Me.PicZay1.Name = "PicZay1"
        Me.PicZay1.Size = New System.Drawing.Size(42, 49)
        Me.PicZay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicZay1.TabIndex = 160
        Me.PicZay1.TabStop = False
        '
        'pic1_1
        '
        Me.pic1_1.Image = My.Resources.Resources._1_1
        Me.pic1_1.Location = New System.Drawing.Point(54, 223)
        Me.pic1_1.Name = "pic1_1"
        Me.pic1_1.Size = New System.Drawing.Size(42, 49)
        Me.pic1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic1_1.TabIndex = 161
        Me.pic1_1.TabStop = False
        '
        'PicSwad1
        '
        Me.PicSwad1.Image = My.Resources.Resources.w_1
        Me.PicSwad1.Location = New System.Drawing.Point(115, 273)
        Me.PicSwad1.Name = "PicSwad1"
        Me.PicSwad1.Size = New System.Drawing.Size(42, 49)
        Me.PicSwad1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicSwad1.TabIndex = 168
        Me.PicSwad1.TabStop = False
        '
        'PicSeen1
        '
        Me.PicSeen1.Image = My.Resources.Resources.s_1
        Me.PicSeen1.Location = New System.Drawing.Point(129, 323)
        Me.PicSeen1.Name = "PicSeen1"
        Me.PicSeen1.Size = New System.Drawing.Size(42, 49)
        Me.PicSeen1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicSeen1.TabIndex = 169
        Me.PicSeen1.TabStop = False
        '
        'PicApstr1
        '
        Me.PicApstr1.Image = My.Resources.Resources.hifan_1
        Me.PicApstr1.Location = New System.Drawing.Point(11, 223)
        Me.PicApstr1.Name = "PicApstr1"
        Me.PicApstr1.Size = New System.Drawing.Size(42, 49)
        Me.PicApstr1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicApstr1.TabIndex = 167
        Me.PicApstr1.TabStop = False
        '
        'picQaf1
        '
        Me.picQaf1.Image = My.Resources.Resources.q_1
        Me.picQaf1.Location = New System.Drawing.Point(72, 273)
        Me.picQaf1.Name = "picQaf1"
        Me.picQaf1.Size = New System.Drawing.Size(42, 49)
        Me.picQaf1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQaf1.TabIndex = 165
        Me.picQaf1.TabStop = False
        '
        'PicAlif1
        '
        Me.PicAlif1.Image = My.Resources.Resources.a_1
        Me.PicAlif1.Location = New System.Drawing.Point(86, 323)
        Me.PicAlif1.Name = "PicAlif1"
        Me.PicAlif1.Size = New System.Drawing.Size(42, 49)
        Me.PicAlif1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAlif1.TabIndex = 166
        Me.PicAlif1.TabStop = False
        '
        'PicBhay2
        '
        Me.PicBhay2.Image = My.Resources.Resources.v
        Me.PicBhay2.Location = New System.Drawing.Point(238, 372)
        Me.PicBhay2.Name = "PicBhay2"
        Me.PicBhay2.Size = New System.Drawing.Size(42, 50)
        Me.PicBhay2.TabIndex = 256
        Me.PicBhay2.TabStop = False
        '
        'PicShift2_2
        '
        Me.PicShift2_2.Image = My.Resources.Resources.shift
        Me.PicShift2_2.Location = New System.Drawing.Point(9, 372)
        Me.PicShift2_2.Name = "PicShift2_2"
        Me.PicShift2_2.Size = New System.Drawing.Size(102, 49)
        Me.PicShift2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicShift2_2.TabIndex = 238
        Me.PicShift2_2.TabStop = False
        '
        'PicSpace2
        '
        Me.PicSpace2.Image = My.Resources.Resources.space
        Me.PicSpace2.Location = New System.Drawing.Point(185, 422)
        Me.PicSpace2.Name = "PicSpace2"
        Me.PicSpace2.Size = New System.Drawing.Size(295, 49)
        Me.PicSpace2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSpace2.TabIndex = 237
        Me.PicSpace2.TabStop = False
        '
        'PicShift1_2
        '
        Me.PicShift1_2.Image = My.Resources.Resources.shift
        Me.PicShift1_2.Location = New System.Drawing.Point(540, 372)
        Me.PicShift1_2.Name = "PicShift1_2"
        Me.PicShift1_2.Size = New System.Drawing.Size(114, 49)
        Me.PicShift1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicShift1_2.TabIndex = 242
        Me.PicShift1_2.TabStop = False
        '
        'picCaps2
        '
        Me.picCaps2.Image = My.Resources.Resources.caps
        Me.picCaps2.Location = New System.Drawing.Point(9, 325)
        Me.picCaps2.Name = "picCaps2"
        Me.picCaps2.Size = New System.Drawing.Size(74, 48)
        Me.picCaps2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCaps2.TabIndex = 241
        Me.picCaps2.TabStop = False
        '
        'PicHamzo2
        '
        Me.PicHamzo2.Image = My.Resources.Resources.slash
        Me.PicHamzo2.Location = New System.Drawing.Point(495, 372)
        Me.PicHamzo2.Name = "PicHamzo2"
        Me.PicHamzo2.Size = New System.Drawing.Size(44, 50)
        Me.PicHamzo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicHamzo2.TabIndex = 240
        Me.PicHamzo2.TabStop = False
        '
        'PicDhay2
        '
        Me.PicDhay2.Image = My.Resources.Resources.back_slash
        Me.PicDhay2.Location = New System.Drawing.Point(588, 273)
        Me.PicDhay2.Name = "PicDhay2"
        Me.PicDhay2.Size = New System.Drawing.Size(66, 51)
        Me.PicDhay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicDhay2.TabIndex = 236
        Me.PicDhay2.TabStop = False
        '
        'Picdhaal2
        '
        Me.Picdhaal2.Image = My.Resources.Resources.equal
        Me.Picdhaal2.Location = New System.Drawing.Point(524, 223)
        Me.Picdhaal2.Name = "Picdhaal2"
        Me.Picdhaal2.Size = New System.Drawing.Size(44, 50)
        Me.Picdhaal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picdhaal2.TabIndex = 232
        Me.Picdhaal2.TabStop = False
        '
        'PicDdaal2
        '
        Me.PicDdaal2.Image = My.Resources.Resources.minus
        Me.PicDdaal2.Location = New System.Drawing.Point(482, 223)
        Me.PicDdaal2.Name = "PicDdaal2"
        Me.PicDdaal2.Size = New System.Drawing.Size(44, 50)
        Me.PicDdaal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicDdaal2.TabIndex = 231
        Me.PicDdaal2.TabStop = False
        '
        'PicChay2
        '
        Me.PicChay2.Image = My.Resources.Resources.chay
        Me.PicChay2.Location = New System.Drawing.Point(544, 273)
        Me.PicChay2.Name = "PicChay2"
        Me.PicChay2.Size = New System.Drawing.Size(44, 50)
        Me.PicChay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicChay2.TabIndex = 230
        Me.PicChay2.TabStop = False
        '
        'Pic0_2
        '
        Me.Pic0_2.Image = My.Resources.Resources._0
        Me.Pic0_2.Location = New System.Drawing.Point(440, 223)
        Me.Pic0_2.Name = "Pic0_2"
        Me.Pic0_2.Size = New System.Drawing.Size(44, 50)
        Me.Pic0_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic0_2.TabIndex = 235
        Me.Pic0_2.TabStop = False
        '
        'PicChhay2
        '
        Me.PicChhay2.Image = My.Resources.Resources.chhay
        Me.PicChhay2.Location = New System.Drawing.Point(501, 273)
        Me.PicChhay2.Name = "PicChhay2"
        Me.PicChhay2.Size = New System.Drawing.Size(44, 50)
        Me.PicChhay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicChhay2.TabIndex = 234
        Me.PicChhay2.TabStop = False
        '
        'PicNgay2
        '
        Me.PicNgay2.Image = My.Resources.Resources.single_camma
        Me.PicNgay2.Location = New System.Drawing.Point(515, 323)
        Me.PicNgay2.Name = "PicNgay2"
        Me.PicNgay2.Size = New System.Drawing.Size(44, 50)
        Me.PicNgay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicNgay2.TabIndex = 233
        Me.PicNgay2.TabStop = False
        '
        'PicStop2
        '
        Me.PicStop2.Image = My.Resources.Resources.full_stop
        Me.PicStop2.Location = New System.Drawing.Point(452, 372)
        Me.PicStop2.Name = "PicStop2"
        Me.PicStop2.Size = New System.Drawing.Size(44, 50)
        Me.PicStop2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicStop2.TabIndex = 252
        Me.PicStop2.TabStop = False
        '
        'Pic9_2
        '
        Me.Pic9_2.Image = My.Resources.Resources._9
        Me.Pic9_2.Location = New System.Drawing.Point(397, 223)
        Me.Pic9_2.Name = "Pic9_2"
        Me.Pic9_2.Size = New System.Drawing.Size(44, 50)
        Me.Pic9_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic9_2.TabIndex = 251
        Me.Pic9_2.TabStop = False
        '
        'PicPay2
        '
        Me.PicPay2.Image = My.Resources.Resources.p
        Me.PicPay2.Location = New System.Drawing.Point(458, 273)
        Me.PicPay2.Name = "PicPay2"
        Me.PicPay2.Size = New System.Drawing.Size(44, 50)
        Me.PicPay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPay2.TabIndex = 250
        Me.PicPay2.TabStop = False
        '
        'PicKhay2
        '
        Me.PicKhay2.Image = My.Resources.Resources.colon
        Me.PicKhay2.Location = New System.Drawing.Point(472, 323)
        Me.PicKhay2.Name = "PicKhay2"
        Me.PicKhay2.Size = New System.Drawing.Size(44, 50)
        Me.PicKhay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicKhay2.TabIndex = 255
        Me.PicKhay2.TabStop = False
        '
        'PicComma2
        '
        Me.PicComma2.Image = My.Resources.Resources.camma
        Me.PicComma2.Location = New System.Drawing.Point(409, 372)
        Me.PicComma2.Name = "PicComma2"
        Me.PicComma2.Size = New System.Drawing.Size(44, 50)
        Me.PicComma2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicComma2.TabIndex = 254
        Me.PicComma2.TabStop = False
        '
        'Pic8_2
        '
        Me.Pic8_2.Image = My.Resources.Resources._8
        Me.Pic8_2.Location = New System.Drawing.Point(354, 223)
        Me.Pic8_2.Name = "Pic8_2"
        Me.Pic8_2.Size = New System.Drawing.Size(44, 50)
        Me.Pic8_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic8_2.TabIndex = 253
        Me.Pic8_2.TabStop = False
        '
        'PicWao2
        '
        Me.PicWao2.Image = My.Resources.Resources.o
        Me.PicWao2.Location = New System.Drawing.Point(415, 273)
        Me.PicWao2.Name = "PicWao2"
        Me.PicWao2.Size = New System.Drawing.Size(44, 50)
        Me.PicWao2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicWao2.TabIndex = 249
        Me.PicWao2.TabStop = False
        '
        'PicLaam2
        '
        Me.PicLaam2.Image = My.Resources.Resources.l
        Me.PicLaam2.Location = New System.Drawing.Point(429, 323)
        Me.PicLaam2.Name = "PicLaam2"
        Me.PicLaam2.Size = New System.Drawing.Size(44, 50)
        Me.PicLaam2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicLaam2.TabIndex = 245
        Me.PicLaam2.TabStop = False
        '
        'PicMeem2
        '
        Me.PicMeem2.Image = My.Resources.Resources.m
        Me.PicMeem2.Location = New System.Drawing.Point(366, 372)
        Me.PicMeem2.Name = "PicMeem2"
        Me.PicMeem2.Size = New System.Drawing.Size(44, 50)
        Me.PicMeem2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMeem2.TabIndex = 244
        Me.PicMeem2.TabStop = False
        '
        'Pic7_2
        '
        Me.Pic7_2.Image = My.Resources.Resources._7
        Me.Pic7_2.Location = New System.Drawing.Point(311, 223)
        Me.Pic7_2.Name = "Pic7_2"
        Me.Pic7_2.Size = New System.Drawing.Size(44, 50)
        Me.Pic7_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic7_2.TabIndex = 243
        Me.Pic7_2.TabStop = False
        '
        'PicGgay2
        '
        Me.PicGgay2.Image = My.Resources.Resources.i
        Me.PicGgay2.Location = New System.Drawing.Point(372, 273)
        Me.PicGgay2.Name = "PicGgay2"
        Me.PicGgay2.Size = New System.Drawing.Size(44, 50)
        Me.PicGgay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicGgay2.TabIndex = 248
        Me.PicGgay2.TabStop = False
        '
        'PicKaaf2
        '
        Me.PicKaaf2.Image = My.Resources.Resources.k
        Me.PicKaaf2.Location = New System.Drawing.Point(386, 323)
        Me.PicKaaf2.Name = "PicKaaf2"
        Me.PicKaaf2.Size = New System.Drawing.Size(44, 50)
        Me.PicKaaf2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicKaaf2.TabIndex = 247
        Me.PicKaaf2.TabStop = False
        '
        'PicNoon2
        '
        Me.PicNoon2.Image = My.Resources.Resources.n
        Me.PicNoon2.Location = New System.Drawing.Point(323, 372)
        Me.PicNoon2.Name = "PicNoon2"
        Me.PicNoon2.Size = New System.Drawing.Size(44, 50)
        Me.PicNoon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicNoon2.TabIndex = 246
        Me.PicNoon2.TabStop = False
        '
        'Pic6_2
        '
        Me.Pic6_2.Image = My.Resources.Resources._6
        Me.Pic6_2.Location = New System.Drawing.Point(268, 223)
        Me.Pic6_2.Name = "Pic6_2"
        Me.Pic6_2.Size = New System.Drawing.Size(44, 50)
        Me.Pic6_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic6_2.TabIndex = 239
        Me.Pic6_2.TabStop = False
        '
        'PicAin2
        '
        Me.PicAin2.Image = My.Resources.Resources.u
        Me.PicAin2.Location = New System.Drawing.Point(329, 273)
        Me.PicAin2.Name = "PicAin2"
        Me.PicAin2.Size = New System.Drawing.Size(44, 50)
        Me.PicAin2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAin2.TabIndex = 212
        Me.PicAin2.TabStop = False
        '
        'Picjeem2
        '
        Me.Picjeem2.Image = My.Resources.Resources.j
        Me.Picjeem2.Location = New System.Drawing.Point(343, 323)
        Me.Picjeem2.Name = "Picjeem2"
        Me.Picjeem2.Size = New System.Drawing.Size(44, 50)
        Me.Picjeem2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picjeem2.TabIndex = 211
        Me.Picjeem2.TabStop = False
        '
        'PicBay2
        '
        Me.PicBay2.Image = My.Resources.Resources.b
        Me.PicBay2.Location = New System.Drawing.Point(280, 372)
        Me.PicBay2.Name = "PicBay2"
        Me.PicBay2.Size = New System.Drawing.Size(44, 50)
        Me.PicBay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBay2.TabIndex = 216
        Me.PicBay2.TabStop = False
        '
        'Pic5_2
        '
        Me.Pic5_2.Image = My.Resources.Resources._5
        Me.Pic5_2.Location = New System.Drawing.Point(225, 223)
        Me.Pic5_2.Name = "Pic5_2"
        Me.Pic5_2.Size = New System.Drawing.Size(44, 50)
        Me.Pic5_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic5_2.TabIndex = 215
        Me.Pic5_2.TabStop = False
        '
        'Picthay2
        '
        Me.Picthay2.Image = My.Resources.Resources.y
        Me.Picthay2.Location = New System.Drawing.Point(286, 273)
        Me.Picthay2.Name = "Picthay2"
        Me.Picthay2.Size = New System.Drawing.Size(44, 50)
        Me.Picthay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picthay2.TabIndex = 214
        Me.Picthay2.TabStop = False
        '
        'PicHay2
        '
        Me.PicHay2.Image = My.Resources.Resources.h
        Me.PicHay2.Location = New System.Drawing.Point(300, 323)
        Me.PicHay2.Name = "PicHay2"
        Me.PicHay2.Size = New System.Drawing.Size(44, 50)
        Me.PicHay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicHay2.TabIndex = 210
        Me.PicHay2.TabStop = False
        '
        'Pic4_2
        '
        Me.Pic4_2.Image = My.Resources.Resources._4
        Me.Pic4_2.Location = New System.Drawing.Point(182, 223)
        Me.Pic4_2.Name = "Pic4_2"
        Me.Pic4_2.Size = New System.Drawing.Size(44, 50)
        Me.Pic4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic4_2.TabIndex = 206
        Me.Pic4_2.TabStop = False
        '
        'PicTay2
        '
        Me.PicTay2.Image = My.Resources.Resources.t
        Me.PicTay2.Location = New System.Drawing.Point(243, 273)
        Me.PicTay2.Name = "PicTay2"
        Me.PicTay2.Size = New System.Drawing.Size(44, 50)
        Me.PicTay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicTay2.TabIndex = 205
        Me.PicTay2.TabStop = False
        '
        'PicGaaf2
        '
        Me.PicGaaf2.Image = My.Resources.Resources.g
        Me.PicGaaf2.Location = New System.Drawing.Point(257, 323)
        Me.PicGaaf2.Name = "PicGaaf2"
        Me.PicGaaf2.Size = New System.Drawing.Size(44, 50)
        Me.PicGaaf2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicGaaf2.TabIndex = 204
        Me.PicGaaf2.TabStop = False
        '
        'PicTway2
        '
        Me.PicTway2.Image = My.Resources.Resources.c
        Me.PicTway2.Location = New System.Drawing.Point(194, 372)
        Me.PicTway2.Name = "PicTway2"
        Me.PicTway2.Size = New System.Drawing.Size(44, 50)
        Me.PicTway2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicTway2.TabIndex = 209
        Me.PicTway2.TabStop = False
        '
        'Pic3_2
        '
        Me.Pic3_2.Image = My.Resources.Resources._3
        Me.Pic3_2.Location = New System.Drawing.Point(139, 223)
        Me.Pic3_2.Name = "Pic3_2"
        Me.Pic3_2.Size = New System.Drawing.Size(44, 50)
        Me.Pic3_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic3_2.TabIndex = 208
        Me.Pic3_2.TabStop = False
        '
        'PicRay2
        '
        Me.PicRay2.Image = My.Resources.Resources.r
        Me.PicRay2.Location = New System.Drawing.Point(200, 273)
        Me.PicRay2.Name = "PicRay2"
        Me.PicRay2.Size = New System.Drawing.Size(44, 50)
        Me.PicRay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicRay2.TabIndex = 207
        Me.PicRay2.TabStop = False
        '
        'PicFay2
        '
        Me.PicFay2.Image = My.Resources.Resources.f
        Me.PicFay2.Location = New System.Drawing.Point(214, 323)
        Me.PicFay2.Name = "PicFay2"
        Me.PicFay2.Size = New System.Drawing.Size(44, 50)
        Me.PicFay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicFay2.TabIndex = 226
        Me.PicFay2.TabStop = False
        '
        'PicKKhay2
        '
        Me.PicKKhay2.Image = My.Resources.Resources.x
        Me.PicKKhay2.Location = New System.Drawing.Point(151, 372)
        Me.PicKKhay2.Name = "PicKKhay2"
        Me.PicKKhay2.Size = New System.Drawing.Size(44, 50)
        Me.PicKKhay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicKKhay2.TabIndex = 225
        Me.PicKKhay2.TabStop = False
        '
        'Pic2_2
        '
        Me.Pic2_2.Image = My.Resources.Resources._2
        Me.Pic2_2.Location = New System.Drawing.Point(96, 223)
        Me.Pic2_2.Name = "Pic2_2"
        Me.Pic2_2.Size = New System.Drawing.Size(44, 50)
        Me.Pic2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2_2.TabIndex = 224
        Me.Pic2_2.TabStop = False
        '
        'PicYe2
        '
        Me.PicYe2.Image = My.Resources.Resources.e
        Me.PicYe2.Location = New System.Drawing.Point(157, 273)
        Me.PicYe2.Name = "PicYe2"
        Me.PicYe2.Size = New System.Drawing.Size(44, 50)
        Me.PicYe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicYe2.TabIndex = 229
        Me.PicYe2.TabStop = False
        '
        'PicDaal2
        '
        Me.PicDaal2.Image = My.Resources.Resources.d
        Me.PicDaal2.Location = New System.Drawing.Point(171, 323)
        Me.PicDaal2.Name = "PicDaal2"
        Me.PicDaal2.Size = New System.Drawing.Size(44, 50)
        Me.PicDaal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicDaal2.TabIndex = 228
        Me.PicDaal2.TabStop = False
        '
        'PicAlt2_2
        '
        Me.PicAlt2_2.Image = My.Resources.Resources.alt
        Me.PicAlt2_2.Location = New System.Drawing.Point(483, 422)
        Me.PicAlt2_2.Name = "PicAlt2_2"
        Me.PicAlt2_2.Size = New System.Drawing.Size(64, 48)
        Me.PicAlt2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAlt2_2.TabIndex = 227
        Me.PicAlt2_2.TabStop = False
        '
        'PicAlt1_2
        '
        Me.PicAlt1_2.Image = My.Resources.Resources.alt
        Me.PicAlt1_2.Location = New System.Drawing.Point(120, 422)
        Me.PicAlt1_2.Name = "PicAlt1_2"
        Me.PicAlt1_2.Size = New System.Drawing.Size(64, 48)
        Me.PicAlt1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAlt1_2.TabIndex = 223
        Me.PicAlt1_2.TabStop = False
        '
        'PicZay2
        '
        Me.PicZay2.Image = My.Resources.Resources.z
        Me.PicZay2.Location = New System.Drawing.Point(108, 372)
        Me.PicZay2.Name = "PicZay2"
        Me.PicZay2.Size = New System.Drawing.Size(44, 50)
        Me.PicZay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicZay2.TabIndex = 219
        Me.PicZay2.TabStop = False
        '
        'pic1_2
        '
        Me.pic1_2.Image = My.Resources.Resources._1
        Me.pic1_2.Location = New System.Drawing.Point(53, 223)
        Me.pic1_2.Name = "pic1_2"
        Me.pic1_2.Size = New System.Drawing.Size(44, 50)
        Me.pic1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic1_2.TabIndex = 218
        Me.pic1_2.TabStop = False
        '
        'PicSwad2
        '
        Me.PicSwad2.Image = My.Resources.Resources.w
        Me.PicSwad2.Location = New System.Drawing.Point(114, 273)
        Me.PicSwad2.Name = "PicSwad2"
        Me.PicSwad2.Size = New System.Drawing.Size(44, 50)
        Me.PicSwad2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicSwad2.TabIndex = 217
        Me.PicSwad2.TabStop = False
        '
        'PicSeen2
        '
        Me.PicSeen2.Image = My.Resources.Resources.s
        Me.PicSeen2.Location = New System.Drawing.Point(128, 323)
        Me.PicSeen2.Name = "PicSeen2"
        Me.PicSeen2.Size = New System.Drawing.Size(44, 50)
        Me.PicSeen2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicSeen2.TabIndex = 222
        Me.PicSeen2.TabStop = False
        '
        'PicApstr2
        '
        Me.PicApstr2.Image = My.Resources.Resources.hifan
        Me.PicApstr2.Location = New System.Drawing.Point(10, 223)
        Me.PicApstr2.Name = "PicApstr2"
        Me.PicApstr2.Size = New System.Drawing.Size(44, 50)
        Me.PicApstr2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicApstr2.TabIndex = 221
        Me.PicApstr2.TabStop = False
        '
        'picQaf2
        '
        Me.picQaf2.Image = My.Resources.Resources.q
        Me.picQaf2.Location = New System.Drawing.Point(71, 273)
        Me.picQaf2.Name = "picQaf2"
        Me.picQaf2.Size = New System.Drawing.Size(44, 50)
        Me.picQaf2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQaf2.TabIndex = 220
        Me.picQaf2.TabStop = False
        '
        'PicAlif2
        '
        Me.PicAlif2.Image = My.Resources.Resources.a
        Me.PicAlif2.Location = New System.Drawing.Point(85, 323)
        Me.PicAlif2.Name = "PicAlif2"
        Me.PicAlif2.Size = New System.Drawing.Size(44, 50)
        Me.PicAlif2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicAlif2.TabIndex = 213
        Me.PicAlif2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.KeyboardLaout
        Me.PictureBox1.Location = New System.Drawing.Point(7, 221)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(653, 254)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 138
        Me.PictureBox1.TabStop = False
        '
        'lblRecNo
        '
        Me.lblRecNo.AutoSize = True
        Me.lblRecNo.Location = New System.Drawing.Point(647, 589)
        Me.lblRecNo.Name = "lblRecNo"
        Me.lblRecNo.Size = New System.Drawing.Size(13, 13)
        Me.lblRecNo.TabIndex = 203
        Me.lblRecNo.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(849, 260)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(103, 30)
        Me.Label18.TabIndex = 624
        Me.Label18.Text = "موجوده مشق"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(730, 249)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 53)
        Me.Label19.TabIndex = 624
        Me.Label19.Text = "ڪل اسڪور"
        '
        'RichTarget
        '
        Me.RichTarget.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RichTarget.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RichTarget.Location = New System.Drawing.Point(45, 12)
        Me.RichTarget.Multiline = True
        Me.RichTarget.Name = "RichTarget"
        Me.RichTarget.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RichTarget.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RichTarget.Size = New System.Drawing.Size(648, 95)
        Me.RichTarget.TabIndex = 640
        Me.RichTarget.Text = "سختي شهادت جي نسوروئي ناز ـ ڪي رند پروڙين راز قضيو ڪربلا جو (شاهه)"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(603, 498)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 145)
        Me.Label20.TabIndex = 638
        '
        'Style1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1026, 746)
        Me.Controls.Add(Me.RichTarget)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.LblStage2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LblAcId2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblUserName3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblWrongCross2)
        Me.Controls.Add(Me.lblWrongCross)
        Me.Controls.Add(Me.lblWrongLtr)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.lblTarget)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.LblAcName2)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblAllSeconds)
        Me.Controls.Add(Me.lblSeconds)
        Me.Controls.Add(Me.lblHrs)
        Me.Controls.Add(Me.lblMinutes)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.lblScrWrdsMin)
        Me.Controls.Add(Me.lblTtlWrdsMin)
        Me.Controls.Add(Me.lblScrLtrsMin)
        Me.Controls.Add(Me.lblTtlLtrsSec)
        Me.Controls.Add(Me.lblTtlLtrsMin)
        Me.Controls.Add(Me.lblAccuracy)
        Me.Controls.Add(Me.lblRghtStrks)
        Me.Controls.Add(Me.lblWrngStrks)
        Me.Controls.Add(Me.lblTtlStrks)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PicBhay1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PicPoint)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PicShift2_1)
        Me.Controls.Add(Me.PicSpace1)
        Me.Controls.Add(Me.PicShift1_1)
        Me.Controls.Add(Me.picCaps1)
        Me.Controls.Add(Me.PicHamzo1)
        Me.Controls.Add(Me.PicDhay1)
        Me.Controls.Add(Me.Picdhaal1)
        Me.Controls.Add(Me.PicDdaal1)
        Me.Controls.Add(Me.PicChay1)
        Me.Controls.Add(Me.Pic0_1)
        Me.Controls.Add(Me.PicChhay1)
        Me.Controls.Add(Me.PicNgay1)
        Me.Controls.Add(Me.PicStop1)
        Me.Controls.Add(Me.Pic9_1)
        Me.Controls.Add(Me.PicPay1)
        Me.Controls.Add(Me.PicKhay1)
        Me.Controls.Add(Me.PicComma1)
        Me.Controls.Add(Me.Pic8_1)
        Me.Controls.Add(Me.PicWao1)
        Me.Controls.Add(Me.PicLaam1)
        Me.Controls.Add(Me.PicMeem1)
        Me.Controls.Add(Me.Pic7_1)
        Me.Controls.Add(Me.PicGgay1)
        Me.Controls.Add(Me.PicKaaf1)
        Me.Controls.Add(Me.PicNoon1)
        Me.Controls.Add(Me.Pic6_1)
        Me.Controls.Add(Me.PicAin1)
        Me.Controls.Add(Me.Picjeem1)
        Me.Controls.Add(Me.PicBay1)
        Me.Controls.Add(Me.Pic5_1)
        Me.Controls.Add(Me.Picthay1)
        Me.Controls.Add(Me.PicHay1)
        Me.Controls.Add(Me.Pic4_1)
        Me.Controls.Add(Me.PicTay1)
        Me.Controls.Add(Me.PicGaaf1)
        Me.Controls.Add(Me.PicTway1)
        Me.Controls.Add(Me.Pic3_1)
        Me.Controls.Add(Me.PicRay1)
        Me.Controls.Add(Me.PicFay1)
        Me.Controls.Add(Me.PicKKhay1)
        Me.Controls.Add(Me.Pic2_1)
        Me.Controls.Add(Me.PicYe1)
        Me.Controls.Add(Me.PicDaal1)
        Me.Controls.Add(Me.PicAlt2_1)
        Me.Controls.Add(Me.PicAlt1_1)
        Me.Controls.Add(Me.PicZay1)
        Me.Controls.Add(Me.pic1_1)
        Me.Controls.Add(Me.PicSwad1)
        Me.Controls.Add(Me.PicSeen1)
        Me.Controls.Add(Me.PicApstr1)
        Me.Controls.Add(Me.picQaf1)
        Me.Controls.Add(Me.PicAlif1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblRecNo)
        Me.Controls.Add(Me.lblEnd)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.PicBhay2)
        Me.Controls.Add(Me.PicShift2_2)
        Me.Controls.Add(Me.PicSpace2)
        Me.Controls.Add(Me.PicShift1_2)
        Me.Controls.Add(Me.picCaps2)
        Me.Controls.Add(Me.PicHamzo2)
        Me.Controls.Add(Me.PicDhay2)
        Me.Controls.Add(Me.Picdhaal2)
        Me.Controls.Add(Me.PicDdaal2)
        Me.Controls.Add(Me.PicChay2)
        Me.Controls.Add(Me.Pic0_2)
        Me.Controls.Add(Me.PicChhay2)
        Me.Controls.Add(Me.PicNgay2)
        Me.Controls.Add(Me.PicStop2)
        Me.Controls.Add(Me.Pic9_2)
        Me.Controls.Add(Me.PicPay2)
        Me.Controls.Add(Me.PicKhay2)
        Me.Controls.Add(Me.PicComma2)
        Me.Controls.Add(Me.Pic8_2)
        Me.Controls.Add(Me.PicWao2)
        Me.Controls.Add(Me.PicLaam2)
        Me.Controls.Add(Me.PicMeem2)
        Me.Controls.Add(Me.Pic7_2)
        Me.Controls.Add(Me.PicGgay2)
        Me.Controls.Add(Me.PicKaaf2)
        Me.Controls.Add(Me.PicNoon2)
        Me.Controls.Add(Me.Pic6_2)
        Me.Controls.Add(Me.PicAin2)
        Me.Controls.Add(Me.Picjeem2)
        Me.Controls.Add(Me.PicBay2)
        Me.Controls.Add(Me.Pic5_2)
        Me.Controls.Add(Me.Picthay2)
        Me.Controls.Add(Me.PicHay2)
        Me.Controls.Add(Me.Pic4_2)
        Me.Controls.Add(Me.PicTay2)
        Me.Controls.Add(Me.PicGaaf2)
        Me.Controls.Add(Me.PicTway2)
        Me.Controls.Add(Me.Pic3_2)
        Me.Controls.Add(Me.PicRay2)
        Me.Controls.Add(Me.PicFay2)
        Me.Controls.Add(Me.PicKKhay2)
        Me.Controls.Add(Me.Pic2_2)
        Me.Controls.Add(Me.PicYe2)
        Me.Controls.Add(Me.PicDaal2)
        Me.Controls.Add(Me.PicAlt2_2)
        Me.Controls.Add(Me.PicAlt1_2)
        Me.Controls.Add(Me.PicZay2)
        Me.Controls.Add(Me.pic1_2)
        Me.Controls.Add(Me.PicSwad2)
        Me.Controls.Add(Me.PicSeen2)
        Me.Controls.Add(Me.PicApstr2)
        Me.Controls.Add(Me.picQaf2)
        Me.Controls.Add(Me.PicAlif2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtBasicText)
        Me.MaximumSize = New System.Drawing.Size(1034, 780)
        Me.MinimumSize = New System.Drawing.Size(1022, 736)
        Me.Name = "Style1"
        Me.Text = "Exercise Style1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBhay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShift2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSpace1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShift1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCaps1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHamzo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDhay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picdhaal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDdaal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicChay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic0_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicChhay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNgay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStop1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic9_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKhay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicComma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic8_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLaam1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMeem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGgay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKaaf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNoon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picjeem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picthay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGaaf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTway1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKKhay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDaal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAlt2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAlt1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicZay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSwad1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSeen1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicApstr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQaf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAlif1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBhay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShift2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSpace2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShift1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCaps2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHamzo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDhay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picdhaal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDdaal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicChay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic0_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicChhay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNgay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStop2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic9_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKhay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicComma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic8_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWao2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLaam2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMeem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGgay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKaaf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNoon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picjeem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picthay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGaaf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTway2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKKhay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDaal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAlt2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAlt1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicZay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSwad2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSeen2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicApstr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQaf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAlif2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
