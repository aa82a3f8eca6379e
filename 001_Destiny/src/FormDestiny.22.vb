Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        Me.LabelPhphDD.Text = "เฉี่ยงแซ"
        Me.LabelPhphDD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPhphTT.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhphTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphTT.ForeColor = System.Drawing.Color.Olive
        Me.LabelPhphTT.Location = New System.Drawing.Point(34, 194)
        Me.LabelPhphTT.Name = "LabelPhphTT"
        Me.LabelPhphTT.Size = New System.Drawing.Size(56, 18)
        Me.LabelPhphTT.TabIndex = 607
        Me.LabelPhphTT.Text = "เฉี่ยงแซ"
        Me.LabelPhphTT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelProgrammer11
        '
        Me.LabelProgrammer11.AutoSize = True
        Me.LabelProgrammer11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer11.Location = New System.Drawing.Point(0, 0)
        Me.LabelProgrammer11.Name = "LabelProgrammer11"
        Me.LabelProgrammer11.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer11.TabIndex = 577
        Me.LabelProgrammer11.Text = "โปรแกรมโดย นายสมชาย ใจดี ศิษย์รุ่นที่ 27"
        '
        'LabelPhphRasriTT
        '
        Me.LabelPhphRasriTT.AutoSize = True
        Me.LabelPhphRasriTT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphRasriTT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelPhphRasriTT.Location = New System.Drawing.Point(34, 68)
        Me.LabelPhphRasriTT.Name = "LabelPhphRasriTT"
        Me.LabelPhphRasriTT.Size = New System.Drawing.Size(56, 18)
        Me.LabelPhphRasriTT.TabIndex = 595
        Me.LabelPhphRasriTT.Text = "ยามเกิด"
        '
        'LabelBthBath12CheiyngSaeThanTT
        '
        Me.LabelBthBath12CheiyngSaeThanTT.AutoSize = True
        Me.LabelBthBath12CheiyngSaeThanTT.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBthBath12CheiyngSaeThanTT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelBthBath12CheiyngSaeThanTT.Location = New System.Drawing.Point(69, 380)
        Me.LabelBthBath12CheiyngSaeThanTT.Name = "LabelBthBath12CheiyngSaeThanTT"
        Me.LabelBthBath12CheiyngSaeThanTT.Size = New System.Drawing.Size(63, 19)
        Me.LabelBthBath12CheiyngSaeThanTT.TabIndex = 472
        Me.LabelBthBath12CheiyngSaeThanTT.Text = "ฐานยาม"
        '
        'PictureBoxBthBathPhphYY
        '
        Me.PictureBoxBthBathPhphYY.Location = New System.Drawing.Point(224, 168)
        Me.PictureBoxBthBathPhphYY.Name = "PictureBoxBthBathPhphYY"
        Me.PictureBoxBthBathPhphYY.Size = New System.Drawing.Size(42, 21)
        Me.PictureBoxBthBathPhphYY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBthBathPhphYY.TabIndex = 599
        Me.PictureBoxBthBathPhphYY.TabStop = False
        '
        'LabelBthBath12CheiyngSaeThanDD
        '
        Me.LabelBthBath12CheiyngSaeThanDD.AutoSize = True
        Me.LabelBthBath12CheiyngSaeThanDD.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBthBath12CheiyngSaeThanDD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBthBath12CheiyngSaeThanDD.Location = New System.Drawing.Point(69, 345)
        Me.LabelBthBath12CheiyngSaeThanDD.Name = "LabelBthBath12CheiyngSaeThanDD"
        Me.LabelBthBath12CheiyngSaeThanDD.Size = New System.Drawing.Size(54, 19)
        Me.LabelBthBath12CheiyngSaeThanDD.TabIndex = 471
        Me.LabelBthBath12CheiyngSaeThanDD.Text = "ฐานวัน"
        '
        'LabelPhphRasriWaiJorn
        '
        Me.LabelPhphRasriWaiJorn.AutoSize = True
        Me.LabelPhphRasriWaiJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphRasriWaiJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelPhphRasriWaiJorn.Location = New System.Drawing.Point(292, 68)
        Me.LabelPhphRasriWaiJorn.Name = "LabelPhphRasriWaiJorn"
        Me.LabelPhphRasriWaiJorn.Size = New System.Drawing.Size(38, 18)
        Me.LabelPhphRasriWaiJorn.TabIndex = 598
        Me.LabelPhphRasriWaiJorn.Text = "วัยจร"
        '
        'LabelBthBath12CheiyngSae_2
        '
        Me.LabelBthBath12CheiyngSae_2.AutoSize = True
        Me.LabelBthBath12CheiyngSae_2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBthBath12CheiyngSae_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelBthBath12CheiyngSae_2.Location = New System.Drawing.Point(34, 234)
        Me.LabelBthBath12CheiyngSae_2.Name = "LabelBthBath12CheiyngSae_2"
        Me.LabelBthBath12CheiyngSae_2.Size = New System.Drawing.Size(621, 18)
        Me.LabelBthBath12CheiyngSae_2.TabIndex = 473
        Me.LabelBthBath12CheiyngSae_2.Text = "(การวิเคราะห์คำทำนายดี-ร้าย จะตามอิทธิพลของราศีธาตุ ไม่ได้คล้อยตามอิทธิพลของบท" &
    "บาทเฉี่ยงแซ)"
        '
        'PictureBoxPhphRasriYYBon
        '
        Me.PictureBoxPhphRasriYYBon.Location = New System.Drawing.Point(232, 96)
        Me.PictureBoxPhphRasriYYBon.Name = "PictureBoxPhphRasriYYBon"
        Me.PictureBoxPhphRasriYYBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriYYBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriYYBon.TabIndex = 578
        Me.PictureBoxPhphRasriYYBon.TabStop = False
        '
        'LabelBthBath12CheiyngSaeThanMM
        '
        Me.LabelBthBath12CheiyngSaeThanMM.AutoSize = True
        Me.LabelBthBath12CheiyngSaeThanMM.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBthBath12CheiyngSaeThanMM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelBthBath12CheiyngSaeThanMM.Location = New System.Drawing.Point(69, 311)
        Me.LabelBthBath12CheiyngSaeThanMM.Name = "LabelBthBath12CheiyngSaeThanMM"
        Me.LabelBthBath12CheiyngSaeThanMM.Size = New System.Drawing.Size(71, 19)
        Me.LabelBthBath12CheiyngSaeThanMM.TabIndex = 470
        Me.LabelBthBath12CheiyngSaeThanMM.Text = "ฐานเดือน"
        '
        'PictureBoxBthBathPhphMM
        '
        Me.PictureBoxBthBathPhphMM.Location = New System.Drawing.Point(163, 168)
        Me.PictureBoxBthBathPhphMM.Name = "PictureBoxBthBathPhphMM"
        Me.PictureBoxBthBathPhphMM.Size = New System.Drawing.Size(42, 21)
        Me.PictureBoxBthBathPhphMM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBthBathPhphMM.TabIndex = 600
        Me.PictureBoxBthBathPhphMM.TabStop = False
        '
        'LabelBthBath12CheiyngSaeThanWaiJorn
        '
        Me.LabelBthBath12CheiyngSaeThanWaiJorn.AutoSize = True
        Me.LabelBthBath12CheiyngSaeThanWaiJorn.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBthBath12CheiyngSaeThanWaiJorn.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelBthBath12CheiyngSaeThanWaiJorn.Location = New System.Drawing.Point(69, 428)
        Me.LabelBthBath12CheiyngSaeThanWaiJorn.Name = "LabelBthBath12CheiyngSaeThanWaiJorn"
        Me.LabelBthBath12CheiyngSaeThanWaiJorn.Size = New System.Drawing.Size(42, 19)
        Me.LabelBthBath12CheiyngSaeThanWaiJorn.TabIndex = 474
        Me.LabelBthBath12CheiyngSaeThanWaiJorn.Text = "วัยจร"
        '
        'LabelPhphRasriYearJorn
        '
        Me.LabelPhphRasriYearJorn.AutoSize = True
        Me.LabelPhphRasriYearJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphRasriYearJorn.ForeColor = System.Drawing.Color.Black
        Me.LabelPhphRasriYearJorn.Location = New System.Drawing.Point(362, 68)
        Me.LabelPhphRasriYearJorn.Name = "LabelPhphRasriYearJorn"
        Me.LabelPhphRasriYearJorn.Size = New System.Drawing.Size(31, 18)
        Me.LabelPhphRasriYearJorn.TabIndex = 597
        Me.LabelPhphRasriYearJorn.Text = "ปีจร"
        '
        'LabelBthBath12CheiyngSaeThanYY
        '
        Me.LabelBthBath12CheiyngSaeThanYY.AutoSize = True
        Me.LabelBthBath12CheiyngSaeThanYY.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBthBath12CheiyngSaeThanYY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBthBath12CheiyngSaeThanYY.Location = New System.Drawing.Point(69, 275)
        Me.LabelBthBath12CheiyngSaeThanYY.Name = "LabelBthBath12CheiyngSaeThanYY"
        Me.LabelBthBath12CheiyngSaeThanYY.Size = New System.Drawing.Size(46, 19)
        Me.LabelBthBath12CheiyngSaeThanYY.TabIndex = 469
        Me.LabelBthBath12CheiyngSaeThanYY.Text = "ฐานปี"
        '
        'PictureBoxPhphRasriMMBon
        '
        Me.PictureBoxPhphRasriMMBon.Location = New System.Drawing.Point(171, 96)
        Me.PictureBoxPhphRasriMMBon.Name = "PictureBoxPhphRasriMMBon"
        Me.PictureBoxPhphRasriMMBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriMMBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriMMBon.TabIndex = 579
        Me.PictureBoxPhphRasriMMBon.TabStop = False
        '
        'LabelBthBath12CheiyngSaeThanYearJorn
        '
        Me.LabelBthBath12CheiyngSaeThanYearJorn.AutoSize = True
        Me.LabelBthBath12CheiyngSaeThanYearJorn.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBthBath12CheiyngSaeThanYearJorn.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelBthBath12CheiyngSaeThanYearJorn.Location = New System.Drawing.Point(69, 463)
        Me.LabelBthBath12CheiyngSaeThanYearJorn.Name = "LabelBthBath12CheiyngSaeThanYearJorn"
        Me.LabelBthBath12CheiyngSaeThanYearJorn.Size = New System.Drawing.Size(35, 19)
        Me.LabelBthBath12CheiyngSaeThanYearJorn.TabIndex = 475
        Me.LabelBthBath12CheiyngSaeThanYearJorn.Text = "ปีจร"
        '
        'PictureBoxBthBathPhphDD
        '
        Me.PictureBoxBthBathPhphDD.Location = New System.Drawing.Point(102, 168)
        Me.PictureBoxBthBathPhphDD.Name = "PictureBoxBthBathPhphDD"
        Me.PictureBoxBthBathPhphDD.Size = New System.Drawing.Size(42, 21)
        Me.PictureBoxBthBathPhphDD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBthBathPhphDD.TabIndex = 601
        Me.PictureBoxBthBathPhphDD.TabStop = False
        '
        'LabelBthBath12CheiyngSae_1
        '
        Me.LabelBthBath12CheiyngSae_1.AutoSize = True
        Me.LabelBthBath12CheiyngSae_1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBthBath12CheiyngSae_1.ForeColor = System.Drawing.Color.Blue
        Me.LabelBthBath12CheiyngSae_1.Location = New System.Drawing.Point(34, 29)
        Me.LabelBthBath12CheiyngSae_1.Name = "LabelBthBath12CheiyngSae_1"
        Me.LabelBthBath12CheiyngSae_1.Size = New System.Drawing.Size(290, 23)
        Me.LabelBthBath12CheiyngSae_1.TabIndex = 468
        Me.LabelBthBath12CheiyngSae_1.Text = "บทบาท 12 เฉี่ยงแซ ต่อดวงชะตา"
        '
        'LabelPhphRasriMonthJorn
        '
        Me.LabelPhphRasriMonthJorn.AutoSize = True
        Me.LabelPhphRasriMonthJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphRasriMonthJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelPhphRasriMonthJorn.Location = New System.Drawing.Point(416, 68)
        Me.LabelPhphRasriMonthJorn.Name = "LabelPhphRasriMonthJorn"
        Me.LabelPhphRasriMonthJorn.Size = New System.Drawing.Size(54, 18)
        Me.LabelPhphRasriMonthJorn.TabIndex = 596
        Me.LabelPhphRasriMonthJorn.Text = "เดือนจร"
        '
        'LabelBthBath12CheiyngSaeThanMonthJorn
        '
        Me.LabelBthBath12CheiyngSaeThanMonthJorn.AutoSize = True
        Me.LabelBthBath12CheiyngSaeThanMonthJorn.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBthBath12CheiyngSaeThanMonthJorn.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelBthBath12CheiyngSaeThanMonthJorn.Location = New System.Drawing.Point(69, 498)
        Me.LabelBthBath12CheiyngSaeThanMonthJorn.Name = "LabelBthBath12CheiyngSaeThanMonthJorn"
        Me.LabelBthBath12CheiyngSaeThanMonthJorn.Size = New System.Drawing.Size(60, 19)
        Me.LabelBthBath12CheiyngSaeThanMonthJorn.TabIndex = 476
        Me.LabelBthBath12CheiyngSaeThanMonthJorn.Text = "เดือนจร"
        '
        'PictureBoxPhphRasriDDBon
        '
        Me.PictureBoxPhphRasriDDBon.Location = New System.Drawing.Point(110, 96)
        Me.PictureBoxPhphRasriDDBon.Name = "PictureBoxPhphRasriDDBon"
        Me.PictureBoxPhphRasriDDBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriDDBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriDDBon.TabIndex = 580
        Me.PictureBoxPhphRasriDDBon.TabStop = False
        '
        'LabelProgrammer5
        '
        Me.LabelProgrammer5.AutoSize = True
        Me.LabelProgrammer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer5.Location = New System.Drawing.Point(3, 529)
        Me.LabelProgrammer5.Name = "LabelProgrammer5"
        Me.LabelProgrammer5.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer5.TabIndex = 477
        Me.LabelProgrammer5.Text = "โปรแกรมโดย นายสมชาย ใจดี ศิษย์รุ่นที่ 27"
        '
        'PictureBoxBthBathPhphTT
        '
        Me.PictureBoxBthBathPhphTT.Location = New System.Drawing.Point(41, 168)
        Me.PictureBoxBthBathPhphTT.Name = "PictureBoxBthBathPhphTT"
        Me.PictureBoxBthBathPhphTT.Size = New System.Drawing.Size(42, 21)
        Me.PictureBoxBthBathPhphTT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBthBathPhphTT.TabIndex = 602
        Me.PictureBoxBthBathPhphTT.TabStop = False
        '
        'PictureBoxCheiyngSaeThanWaiJorn
        '
        Me.PictureBoxCheiyngSaeThanWaiJorn.Location = New System.Drawing.Point(36, 424)
        Me.PictureBoxCheiyngSaeThanWaiJorn.Name = "PictureBoxCheiyngSaeThanWaiJorn"
        Me.PictureBoxCheiyngSaeThanWaiJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCheiyngSaeThanWaiJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCheiyngSaeThanWaiJorn.TabIndex = 482
        Me.PictureBoxCheiyngSaeThanWaiJorn.TabStop = False
        '
        'LabelPhphRasriDD
        '
        Me.LabelPhphRasriDD.AutoSize = True
        Me.LabelPhphRasriDD.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphRasriDD.ForeColor = System.Drawing.Color.Black
        Me.LabelPhphRasriDD.Location = New System.Drawing.Point(100, 68)
        Me.LabelPhphRasriDD.Name = "LabelPhphRasriDD"
        Me.LabelPhphRasriDD.Size = New System.Drawing.Size(47, 18)
        Me.LabelPhphRasriDD.TabIndex = 594
        Me.LabelPhphRasriDD.Text = "วันเกิด"
        '
        'PictureBoxCheiyngSaeThanYearJorn
        '
        Me.PictureBoxCheiyngSaeThanYearJorn.Location = New System.Drawing.Point(36, 459)
        Me.PictureBoxCheiyngSaeThanYearJorn.Name = "PictureBoxCheiyngSaeThanYearJorn"
        Me.PictureBoxCheiyngSaeThanYearJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCheiyngSaeThanYearJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCheiyngSaeThanYearJorn.TabIndex = 483
        Me.PictureBoxCheiyngSaeThanYearJorn.TabStop = False
        '
        'PictureBoxPhphRasriTTBon
        '
        Me.PictureBoxPhphRasriTTBon.Location = New System.Drawing.Point(49, 96)
        Me.PictureBoxPhphRasriTTBon.Name = "PictureBoxPhphRasriTTBon"
        Me.PictureBoxPhphRasriTTBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriTTBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriTTBon.TabIndex = 581
        Me.PictureBoxPhphRasriTTBon.TabStop = False
        '
        'PictureBoxCheiyngSaeThanTT
        '
        Me.PictureBoxCheiyngSaeThanTT.Location = New System.Drawing.Point(36, 376)
        Me.PictureBoxCheiyngSaeThanTT.Name = "PictureBoxCheiyngSaeThanTT"
        Me.PictureBoxCheiyngSaeThanTT.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCheiyngSaeThanTT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCheiyngSaeThanTT.TabIndex = 481
        Me.PictureBoxCheiyngSaeThanTT.TabStop = False
        '
        'PictureBoxBthBathPhphMonthJorn
        '
        Me.PictureBoxBthBathPhphMonthJorn.Location = New System.Drawing.Point(422, 168)
        Me.PictureBoxBthBathPhphMonthJorn.Name = "PictureBoxBthBathPhphMonthJorn"
        Me.PictureBoxBthBathPhphMonthJorn.Size = New System.Drawing.Size(42, 21)
        Me.PictureBoxBthBathPhphMonthJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBthBathPhphMonthJorn.TabIndex = 603
        Me.PictureBoxBthBathPhphMonthJorn.TabStop = False
        '
        'PictureBoxCheiyngSaeThanDD
        '
        Me.PictureBoxCheiyngSaeThanDD.Location = New System.Drawing.Point(36, 341)
        Me.PictureBoxCheiyngSaeThanDD.Name = "PictureBoxCheiyngSaeThanDD"
        Me.PictureBoxCheiyngSaeThanDD.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCheiyngSaeThanDD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCheiyngSaeThanDD.TabIndex = 480
        Me.PictureBoxCheiyngSaeThanDD.TabStop = False
        '
        'LabelPhphRasriMM
        '
        Me.LabelPhphRasriMM.AutoSize = True
        Me.LabelPhphRasriMM.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphRasriMM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelPhphRasriMM.Location = New System.Drawing.Point(153, 68)
        Me.LabelPhphRasriMM.Name = "LabelPhphRasriMM"
        Me.LabelPhphRasriMM.Size = New System.Drawing.Size(63, 18)
        Me.LabelPhphRasriMM.TabIndex = 593
        Me.LabelPhphRasriMM.Text = "เดือนเกิด"
        '
        'PictureBoxCheiyngSaeThanMonthJorn
        '
        Me.PictureBoxCheiyngSaeThanMonthJorn.Location = New System.Drawing.Point(36, 494)
        Me.PictureBoxCheiyngSaeThanMonthJorn.Name = "PictureBoxCheiyngSaeThanMonthJorn"
        Me.PictureBoxCheiyngSaeThanMonthJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCheiyngSaeThanMonthJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCheiyngSaeThanMonthJorn.TabIndex = 484
        Me.PictureBoxCheiyngSaeThanMonthJorn.TabStop = False
        '
        'PictureBoxPhphRasriYYLang
        '
        Me.PictureBoxPhphRasriYYLang.Location = New System.Drawing.Point(232, 130)
        Me.PictureBoxPhphRasriYYLang.Name = "PictureBoxPhphRasriYYLang"
        Me.PictureBoxPhphRasriYYLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriYYLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriYYLang.TabIndex = 582
        Me.PictureBoxPhphRasriYYLang.TabStop = False
        '
        'PictureBoxCheiyngSaeThanMM
        '
        Me.PictureBoxCheiyngSaeThanMM.Location = New System.Drawing.Point(36, 307)
        Me.PictureBoxCheiyngSaeThanMM.Name = "PictureBoxCheiyngSaeThanMM"
        Me.PictureBoxCheiyngSaeThanMM.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCheiyngSaeThanMM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCheiyngSaeThanMM.TabIndex = 479
        Me.PictureBoxCheiyngSaeThanMM.TabStop = False
        '
        'PictureBoxBthBathPhphYearJorn
        '
        Me.PictureBoxBthBathPhphYearJorn.Location = New System.Drawing.Point(356, 168)
        Me.PictureBoxBthBathPhphYearJorn.Name = "PictureBoxBthBathPhphYearJorn"
        Me.PictureBoxBthBathPhphYearJorn.Size = New System.Drawing.Size(42, 21)
        Me.PictureBoxBthBathPhphYearJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBthBathPhphYearJorn.TabIndex = 604
        Me.PictureBoxBthBathPhphYearJorn.TabStop = False
        '
        'PictureBoxCheiyngSaeThanYY
        '
        Me.PictureBoxCheiyngSaeThanYY.Location = New System.Drawing.Point(36, 271)
        Me.PictureBoxCheiyngSaeThanYY.Name = "PictureBoxCheiyngSaeThanYY"
        Me.PictureBoxCheiyngSaeThanYY.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCheiyngSaeThanYY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCheiyngSaeThanYY.TabIndex = 478
        Me.PictureBoxCheiyngSaeThanYY.TabStop = False
        '
        'LabelPhphRasriYY
        '
        Me.LabelPhphRasriYY.AutoSize = True
        Me.LabelPhphRasriYY.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphRasriYY.ForeColor = System.Drawing.Color.Black
        Me.LabelPhphRasriYY.Location = New System.Drawing.Point(225, 68)
        Me.LabelPhphRasriYY.Name = "LabelPhphRasriYY"
        Me.LabelPhphRasriYY.Size = New System.Drawing.Size(40, 18)
        Me.LabelPhphRasriYY.TabIndex = 592
        Me.LabelPhphRasriYY.Text = "ปีเกิด"
        '
        'PictureBoxPhphRasriYearJornBon
        '
        Me.PictureBoxPhphRasriYearJornBon.Location = New System.Drawing.Point(364, 96)
        Me.PictureBoxPhphRasriYearJornBon.Name = "PictureBoxPhphRasriYearJornBon"
        Me.PictureBoxPhphRasriYearJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriYearJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriYearJornBon.TabIndex = 587
        Me.PictureBoxPhphRasriYearJornBon.TabStop = False
        '
        'PictureBoxPhphRasriMMLang
        '
        Me.PictureBoxPhphRasriMMLang.Location = New System.Drawing.Point(171, 130)
        Me.PictureBoxPhphRasriMMLang.Name = "PictureBoxPhphRasriMMLang"
        Me.PictureBoxPhphRasriMMLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriMMLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriMMLang.TabIndex = 583
        Me.PictureBoxPhphRasriMMLang.TabStop = False
        '
        'PictureBoxPhphRasriMonthJornBon
        '
        Me.PictureBoxPhphRasriMonthJornBon.Location = New System.Drawing.Point(430, 96)
        Me.PictureBoxPhphRasriMonthJornBon.Name = "PictureBoxPhphRasriMonthJornBon"
        Me.PictureBoxPhphRasriMonthJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriMonthJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriMonthJornBon.TabIndex = 586
        Me.PictureBoxPhphRasriMonthJornBon.TabStop = False
        '
        'PictureBoxBthBathPhphWaiJorn
        '
        Me.PictureBoxBthBathPhphWaiJorn.Location = New System.Drawing.Point(290, 168)
        Me.PictureBoxBthBathPhphWaiJorn.Name = "PictureBoxBthBathPhphWaiJorn"
        Me.PictureBoxBthBathPhphWaiJorn.Size = New System.Drawing.Size(42, 21)
        Me.PictureBoxBthBathPhphWaiJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBthBathPhphWaiJorn.TabIndex = 605
        Me.PictureBoxBthBathPhphWaiJorn.TabStop = False
        '
        'PictureBoxPhphRasriWaiJornBon
        '
        Me.PictureBoxPhphRasriWaiJornBon.Location = New System.Drawing.Point(298, 96)
        Me.PictureBoxPhphRasriWaiJornBon.Name = "PictureBoxPhphRasriWaiJornBon"
        Me.PictureBoxPhphRasriWaiJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriWaiJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriWaiJornBon.TabIndex = 588
        Me.PictureBoxPhphRasriWaiJornBon.TabStop = False
        '
        'PictureBoxPhphRasriWaiJornLang
        '
        Me.PictureBoxPhphRasriWaiJornLang.Location = New System.Drawing.Point(298, 130)
        Me.PictureBoxPhphRasriWaiJornLang.Name = "PictureBoxPhphRasriWaiJornLang"
        Me.PictureBoxPhphRasriWaiJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriWaiJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriWaiJornLang.TabIndex = 591
        Me.PictureBoxPhphRasriWaiJornLang.TabStop = False
        '
        'PictureBoxPhphRasriMonthJornLang
        '
        Me.PictureBoxPhphRasriMonthJornLang.Location = New System.Drawing.Point(430, 130)
        Me.PictureBoxPhphRasriMonthJornLang.Name = "PictureBoxPhphRasriMonthJornLang"
        Me.PictureBoxPhphRasriMonthJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriMonthJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriMonthJornLang.TabIndex = 589
        Me.PictureBoxPhphRasriMonthJornLang.TabStop = False
        '
        'PictureBoxPhphRasriDDLang
        '
        Me.PictureBoxPhphRasriDDLang.Location = New System.Drawing.Point(110, 130)
        Me.PictureBoxPhphRasriDDLang.Name = "PictureBoxPhphRasriDDLang"
        Me.PictureBoxPhphRasriDDLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriDDLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriDDLang.TabIndex = 584
        Me.PictureBoxPhphRasriDDLang.TabStop = False
        '
        'PictureBoxPhphRasriTTLang
        '
        Me.PictureBoxPhphRasriTTLang.Location = New System.Drawing.Point(49, 130)
        Me.PictureBoxPhphRasriTTLang.Name = "PictureBoxPhphRasriTTLang"
        Me.PictureBoxPhphRasriTTLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriTTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriTTLang.TabIndex = 585
        Me.PictureBoxPhphRasriTTLang.TabStop = False
        '
        'PictureBoxPhphRasriYearJornLang
        '
        Me.PictureBoxPhphRasriYearJornLang.Location = New System.Drawing.Point(364, 130)
        Me.PictureBoxPhphRasriYearJornLang.Name = "PictureBoxPhphRasriYearJornLang"
        Me.PictureBoxPhphRasriYearJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxPhphRasriYearJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhphRasriYearJornLang.TabIndex = 590
        Me.PictureBoxPhphRasriYearJornLang.TabStop = False
        '
        'ShapeContainer9
        '
        Me.ShapeContainer9.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer9.Name = "ShapeContainer9"
        Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapePhph4, Me.LineShapePhph3, Me.LineShapePhph2, Me.LineShapePhph1})
        Me.ShapeContainer9.Size = New System.Drawing.Size(726, 542)
        Me.ShapeContainer9.TabIndex = 606
        Me.ShapeContainer9.TabStop = False
        '
        'LineShapePhph4
        '
        Me.LineShapePhph4.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapePhph4.Name = "LineShapePhph4"
        Me.LineShapePhph4.X1 = 47
        Me.LineShapePhph4.X2 = 457
        Me.LineShapePhph4.Y1 = 161
        Me.LineShapePhph4.Y2 = 161
        '
        'LineShapePhph3
        '
        Me.LineShapePhph3.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapePhph3.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapePhph3.Name = "LineShapePhph3"
        Me.LineShapePhph3.X1 = 410
        Me.LineShapePhph3.X2 = 410
        Me.LineShapePhph3.Y1 = 93
        Me.LineShapePhph3.Y2 = 210
        '
        'LineShapePhph2
        '
        Me.LineShapePhph2.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapePhph2.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapePhph2.Name = "LineShapePhph2"
        Me.LineShapePhph2.X1 = 344
        Me.LineShapePhph2.X2 = 344
        Me.LineShapePhph2.Y1 = 93
        Me.LineShapePhph2.Y2 = 210
        '
        'LineShapePhph1
        '
        Me.LineShapePhph1.BorderColor = System.Drawing.Color.Gray
        Me.LineShapePhph1.Name = "LineShapePhph1"
        Me.LineShapePhph1.X1 = 278
        Me.LineShapePhph1.X2 = 278
        Me.LineShapePhph1.Y1 = 71
        Me.LineShapePhph1.Y2 = 210
        '
        'TabPageKhwamHmayKhxngThatu
        '
        Me.TabPageKhwamHmayKhxngThatu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageKhwamHmayKhxngThatu.Controls.Add(Me.PanelKhwamHmayKhxngThatu)
        Me.TabPageKhwamHmayKhxngThatu.Controls.Add(Me.LabelProgrammer4)
        Me.TabPageKhwamHmayKhxngThatu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPageKhwamHmayKhxngThatu.Location = New System.Drawing.Point(4, 33)
        Me.TabPageKhwamHmayKhxngThatu.Name = "TabPageKhwamHmayKhxngThatu"
        Me.TabPageKhwamHmayKhxngThatu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageKhwamHmayKhxngThatu.Size = New System.Drawing.Size(92, 63)
        Me.TabPageKhwamHmayKhxngThatu.TabIndex = 2
        Me.TabPageKhwamHmayKhxngThatu.Text = "สุขภาพ"
        Me.TabPageKhwamHmayKhxngThatu.UseVisualStyleBackColor = True
        '
        'PanelKhwamHmayKhxngThatu
        '
        Me.PanelKhwamHmayKhxngThatu.AutoScroll = True
        Me.PanelKhwamHmayKhxngThatu.BackColor = System.Drawing.Color.White
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelBreath2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelBreath1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.ButtonPrintImageKhwamHmayKhxngThatu)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelProgrammer9)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxTheiyngXuy3)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxHuman)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxTheiyngXuy2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelTheiyngXuy6)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa11)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelTheiyngXuy4)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa12)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa13)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa14)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelTheiyngXuyRemark)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelTheiyngXuy5)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelTheiyngXuy3)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa21)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelTheiyngXuy2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa22)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxTheiyngXuy1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa23)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelTheiyngXuy1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa24)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa3)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayWaiJorn)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa31)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYearJorn)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa32)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLNJorn)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa33)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMonthJorn)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa34)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLS)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa4)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayPT)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa41)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLN)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa42)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayTT)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa43)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayDD)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa44)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMM)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa5)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYY)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa51)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayWaiJornLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa52)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYearJornLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa53)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLNJornLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelXaKarKhxngXwaywa54)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMonthJornLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayYYBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayWaiJornLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayMMBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYearJornLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayDDBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLNJornLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayTTBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMonthJornLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayPTBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayWaiJornBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayLNBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYearJornBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayLSBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLNJornBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayYYLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMonthJornBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayMMLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayWaiJornBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayDDLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYearJornBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayTTLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLNJornBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayLNLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMonthJornBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayPTLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayYearJornLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayLSLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayLNJornLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayWaiJornLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayMonthJornLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayWaiJornBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayYearJornBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayBonLang)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayLNJornBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYYBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.PictureBoxRaSiKabRangKayMonthJornBon)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMMBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLSLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayDDBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayPTLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayTTBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLNLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLNBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLSLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayPTBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayPTLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLSBon1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLNLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYYBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayTTLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMMBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayDDLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayDDBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMMLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayTTBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYYLang2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLNBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayTTLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayPTBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayDDLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayLSBon2)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayMMLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.LabelRasiKabRangKayYYLang1)
        Me.PanelKhwamHmayKhxngThatu.Controls.Add(Me.ShapeContainer11)
        Me.PanelKhwamHmayKhxngThatu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelKhwamHmayKhxngThatu.Location = New System.Drawing.Point(3, 3)
        Me.PanelKhwamHmayKhxngThatu.Name = "PanelKhwamHmayKhxngThatu"
        Me.PanelKhwamHmayKhxngThatu.Size = New System.Drawing.Size(82, 53)
        Me.PanelKhwamHmayKhxngThatu.TabIndex = 582
        '
        'LabelBreath2
        '
        Me.LabelBreath2.AutoSize = True
        Me.LabelBreath2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBreath2.Location = New System.Drawing.Point(35, 776)
        Me.LabelBreath2.Name = "LabelBreath2"
        Me.LabelBreath2.Size = New System.Drawing.Size(52, 13)
        Me.LabelBreath2.TabIndex = 692
        Me.LabelBreath2.Text = "Breath2"
        '
        'LabelBreath1
        '
        Me.LabelBreath1.AutoSize = True
        Me.LabelBreath1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBreath1.Location = New System.Drawing.Point(35, 759)
        Me.LabelBreath1.Name = "LabelBreath1"
        Me.LabelBreath1.Size = New System.Drawing.Size(52, 13)
        Me.LabelBreath1.TabIndex = 691
        Me.LabelBreath1.Text = "Breath1"
        '
        'ButtonPrintImageKhwamHmayKhxngThatu
        '
        Me.ButtonPrintImageKhwamHmayKhxngThatu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageKhwamHmayKhxngThatu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageKhwamHmayKhxngThatu.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageKhwamHmayKhxngThatu.Location = New System.Drawing.Point(690, 0)
        Me.ButtonPrintImageKhwamHmayKhxngThatu.Name = "ButtonPrintImageKhwamHmayKhxngThatu"
        Me.ButtonPrintImageKhwamHmayKhxngThatu.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageKhwamHmayKhxngThatu.TabIndex = 690
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageKhwamHmayKhxngThatu, "บันทึกรูปภาพ")
        Me.ButtonPrintImageKhwamHmayKhxngThatu.UseVisualStyleBackColor = True
        Me.ButtonPrintImageKhwamHmayKhxngThatu.Visible = False
        '
        'LabelProgrammer9
        '
        Me.LabelProgrammer9.AutoSize = True
        Me.LabelProgrammer9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer9.Location = New System.Drawing.Point(0, 0)
        Me.LabelProgrammer9.Name = "LabelProgrammer9"
        Me.LabelProgrammer9.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer9.TabIndex = 577
        Me.LabelProgrammer9.Text = "โปรแกรมโดย นายสมชาย ใจดี ศิษย์รุ่นที่ 27"
        '
        'PictureBoxTheiyngXuy3
        '
        Me.PictureBoxTheiyngXuy3.Image = CType(resources.GetObject("PictureBoxTheiyngXuy3.Image"), System.Drawing.Image)
        Me.PictureBoxTheiyngXuy3.Location = New System.Drawing.Point(621, 374)
        Me.PictureBoxTheiyngXuy3.Name = "PictureBoxTheiyngXuy3"
        Me.PictureBoxTheiyngXuy3.Size = New System.Drawing.Size(37, 19)
        Me.PictureBoxTheiyngXuy3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxTheiyngXuy3.TabIndex = 581
        Me.PictureBoxTheiyngXuy3.TabStop = False
        '
        'PictureBoxHuman
        '
        Me.PictureBoxHuman.Location = New System.Drawing.Point(37, 524)
        Me.PictureBoxHuman.Name = "PictureBoxHuman"
        Me.PictureBoxHuman.Size = New System.Drawing.Size(131, 209)
        Me.PictureBoxHuman.TabIndex = 68
        Me.PictureBoxHuman.TabStop = False
        '
        'PictureBoxTheiyngXuy2
        '
        Me.PictureBoxTheiyngXuy2.Location = New System.Drawing.Point(626, 400)
        Me.PictureBoxTheiyngXuy2.Name = "PictureBoxTheiyngXuy2"
        Me.PictureBoxTheiyngXuy2.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxTheiyngXuy2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTheiyngXuy2.TabIndex = 580
        Me.PictureBoxTheiyngXuy2.TabStop = False
        '
        'LabelXaKarKhxngXwaywa1
        '
        Me.LabelXaKarKhxngXwaywa1.AutoSize = True
        Me.LabelXaKarKhxngXwaywa1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa1.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa1.Location = New System.Drawing.Point(186, 525)
        Me.LabelXaKarKhxngXwaywa1.Name = "LabelXaKarKhxngXwaywa1"
        Me.LabelXaKarKhxngXwaywa1.Size = New System.Drawing.Size(28, 18)
        Me.LabelXaKarKhxngXwaywa1.TabIndex = 91
        Me.LabelXaKarKhxngXwaywa1.Text = "ตับ"
        '
        'LabelTheiyngXuy6
        '
        Me.LabelTheiyngXuy6.AutoSize = True
        Me.LabelTheiyngXuy6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTheiyngXuy6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTheiyngXuy6.Location = New System.Drawing.Point(599, 454)
        Me.LabelTheiyngXuy6.Name = "LabelTheiyngXuy6"
        Me.LabelTheiyngXuy6.Size = New System.Drawing.Size(90, 13)
        Me.LabelTheiyngXuy6.TabIndex = 579
        Me.LabelTheiyngXuy6.Text = "วันทำการรักษา *"
        Me.LabelTheiyngXuy6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXaKarKhxngXwaywa11
        '
        Me.LabelXaKarKhxngXwaywa11.AutoSize = True
        Me.LabelXaKarKhxngXwaywa11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa11.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa11.Location = New System.Drawing.Point(233, 525)
        Me.LabelXaKarKhxngXwaywa11.Name = "LabelXaKarKhxngXwaywa11"
        Me.LabelXaKarKhxngXwaywa11.Size = New System.Drawing.Size(46, 18)
        Me.LabelXaKarKhxngXwaywa11.TabIndex = 92
        Me.LabelXaKarKhxngXwaywa11.Text = "อาการ"
        '
        'LabelTheiyngXuy4
        '
        Me.LabelTheiyngXuy4.AutoSize = True
        Me.LabelTheiyngXuy4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTheiyngXuy4.Location = New System.Drawing.Point(593, 355)
        Me.LabelTheiyngXuy4.Name = "LabelTheiyngXuy4"
        Me.LabelTheiyngXuy4.Size = New System.Drawing.Size(93, 36)
        Me.LabelTheiyngXuy4.TabIndex = 578
        Me.LabelTheiyngXuy4.Text = "ฤกษ์เทียงอุย" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(           )"
        Me.LabelTheiyngXuy4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXaKarKhxngXwaywa12
        '
        Me.LabelXaKarKhxngXwaywa12.AutoSize = True
        Me.LabelXaKarKhxngXwaywa12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa12.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa12.Location = New System.Drawing.Point(300, 525)
        Me.LabelXaKarKhxngXwaywa12.Name = "LabelXaKarKhxngXwaywa12"
        Me.LabelXaKarKhxngXwaywa12.Size = New System.Drawing.Size(314, 18)
        Me.LabelXaKarKhxngXwaywa12.TabIndex = 93
        Me.LabelXaKarKhxngXwaywa12.Text = "เป็นลม ตามัว เลือดลม เส้นเอ็น ผมร่วงตอนอายุน้อย"
        '
        'LabelXaKarKhxngXwaywa13
        '
        Me.LabelXaKarKhxngXwaywa13.AutoSize = True
        Me.LabelXaKarKhxngXwaywa13.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa13.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa13.Location = New System.Drawing.Point(233, 547)
        Me.LabelXaKarKhxngXwaywa13.Name = "LabelXaKarKhxngXwaywa13"
        Me.LabelXaKarKhxngXwaywa13.Size = New System.Drawing.Size(55, 18)
        Me.LabelXaKarKhxngXwaywa13.TabIndex = 94
        Me.LabelXaKarKhxngXwaywa13.Text = "เกิดจาก"
        '
        'LabelXaKarKhxngXwaywa14
        '
        Me.LabelXaKarKhxngXwaywa14.AutoSize = True
        Me.LabelXaKarKhxngXwaywa14.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa14.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa14.Location = New System.Drawing.Point(300, 547)
        Me.LabelXaKarKhxngXwaywa14.Name = "LabelXaKarKhxngXwaywa14"
        Me.LabelXaKarKhxngXwaywa14.Size = New System.Drawing.Size(110, 18)
        Me.LabelXaKarKhxngXwaywa14.TabIndex = 95
        Me.LabelXaKarKhxngXwaywa14.Text = "ธาตุไม้ถูกทำลาย"
        '
        'LabelTheiyngXuyRemark
        '
        Me.LabelTheiyngXuyRemark.AutoSize = True
        Me.LabelTheiyngXuyRemark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTheiyngXuyRemark.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelTheiyngXuyRemark.Location = New System.Drawing.Point(503, 479)
        Me.LabelTheiyngXuyRemark.Name = "LabelTheiyngXuyRemark"
        Me.LabelTheiyngXuyRemark.Size = New System.Drawing.Size(189, 13)
        Me.LabelTheiyngXuyRemark.TabIndex = 479
        Me.LabelTheiyngXuyRemark.Text = "* ฤกษ์เทียงอุย ดูได้จากหนังสือปฏิทินจีน"
        Me.ToolTipDestiny.SetToolTip(Me.LabelTheiyngXuyRemark, "ย่อ-ขยายภาพ ปฏิทินจีน ชมรมดวงดาวสยาม คลิกที่นี่!")
        '
        'LabelXaKarKhxngXwaywa
        '
        Me.LabelXaKarKhxngXwaywa.AutoSize = True
        Me.LabelXaKarKhxngXwaywa.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa.ForeColor = System.Drawing.Color.Blue
        Me.LabelXaKarKhxngXwaywa.Location = New System.Drawing.Point(186, 493)
        Me.LabelXaKarKhxngXwaywa.Name = "LabelXaKarKhxngXwaywa"
        Me.LabelXaKarKhxngXwaywa.Size = New System.Drawing.Size(154, 23)
        Me.LabelXaKarKhxngXwaywa.TabIndex = 96
        Me.LabelXaKarKhxngXwaywa.Text = "อาการของอวัยวะ"
        '
        'LabelTheiyngXuy5
        '
        Me.LabelTheiyngXuy5.AutoSize = True
        Me.LabelTheiyngXuy5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTheiyngXuy5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTheiyngXuy5.Location = New System.Drawing.Point(606, 435)
        Me.LabelTheiyngXuy5.Name = "LabelTheiyngXuy5"
        Me.LabelTheiyngXuy5.Size = New System.Drawing.Size(67, 13)
        Me.LabelTheiyngXuy5.TabIndex = 478
        Me.LabelTheiyngXuy5.Text = "สำหรับเลือก"
        Me.LabelTheiyngXuy5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXaKarKhxngXwaywa2
        '
        Me.LabelXaKarKhxngXwaywa2.AutoSize = True
        Me.LabelXaKarKhxngXwaywa2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa2.Location = New System.Drawing.Point(186, 570)
        Me.LabelXaKarKhxngXwaywa2.Name = "LabelXaKarKhxngXwaywa2"
        Me.LabelXaKarKhxngXwaywa2.Size = New System.Drawing.Size(43, 18)
        Me.LabelXaKarKhxngXwaywa2.TabIndex = 97
        Me.LabelXaKarKhxngXwaywa2.Text = "หัวใจ"
        '
        'LabelTheiyngXuy3
        '
        Me.LabelTheiyngXuy3.AutoSize = True
        Me.LabelTheiyngXuy3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTheiyngXuy3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTheiyngXuy3.Location = New System.Drawing.Point(456, 454)
        Me.LabelTheiyngXuy3.Name = "LabelTheiyngXuy3"
        Me.LabelTheiyngXuy3.Size = New System.Drawing.Size(82, 13)
        Me.LabelTheiyngXuy3.TabIndex = 476
        Me.LabelTheiyngXuy3.Text = "สำคัญที่หลักวัน"
        Me.LabelTheiyngXuy3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXaKarKhxngXwaywa21
        '
        Me.LabelXaKarKhxngXwaywa21.AutoSize = True
        Me.LabelXaKarKhxngXwaywa21.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa21.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa21.Location = New System.Drawing.Point(233, 570)
        Me.LabelXaKarKhxngXwaywa21.Name = "LabelXaKarKhxngXwaywa21"
        Me.LabelXaKarKhxngXwaywa21.Size = New System.Drawing.Size(46, 18)
        Me.LabelXaKarKhxngXwaywa21.TabIndex = 98
        Me.LabelXaKarKhxngXwaywa21.Text = "อาการ"
        '
        'LabelTheiyngXuy2
        '
        Me.LabelTheiyngXuy2.AutoSize = True
        Me.LabelTheiyngXuy2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTheiyngXuy2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTheiyngXuy2.Location = New System.Drawing.Point(470, 435)
        Me.LabelTheiyngXuy2.Name = "LabelTheiyngXuy2"
        Me.LabelTheiyngXuy2.Size = New System.Drawing.Size(55, 13)
        Me.LabelTheiyngXuy2.TabIndex = 475
        Me.LabelTheiyngXuy2.Text = "ในพื้นดวง"
        Me.LabelTheiyngXuy2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXaKarKhxngXwaywa22
        '
        Me.LabelXaKarKhxngXwaywa22.AutoSize = True
        Me.LabelXaKarKhxngXwaywa22.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa22.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa22.Location = New System.Drawing.Point(300, 570)
        Me.LabelXaKarKhxngXwaywa22.Name = "LabelXaKarKhxngXwaywa22"
        Me.LabelXaKarKhxngXwaywa22.Size = New System.Drawing.Size(296, 18)
        Me.LabelXaKarKhxngXwaywa22.TabIndex = 99
        Me.LabelXaKarKhxngXwaywa22.Text = "เจ็บปอด เลือดข้น เป็นแผล ลิ้นขม หลอดเสียงใบ้"
        '
        'PictureBoxTheiyngXuy1
        '
        Me.PictureBoxTheiyngXuy1.Location = New System.Drawing.Point(484, 400)
        Me.PictureBoxTheiyngXuy1.Name = "PictureBoxTheiyngXuy1"
        Me.PictureBoxTheiyngXuy1.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxTheiyngXuy1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTheiyngXuy1.TabIndex = 474
        Me.PictureBoxTheiyngXuy1.TabStop = False
        '
        'LabelXaKarKhxngXwaywa23
        '
        Me.LabelXaKarKhxngXwaywa23.AutoSize = True
        Me.LabelXaKarKhxngXwaywa23.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa23.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa23.Location = New System.Drawing.Point(233, 592)
        Me.LabelXaKarKhxngXwaywa23.Name = "LabelXaKarKhxngXwaywa23"
        Me.LabelXaKarKhxngXwaywa23.Size = New System.Drawing.Size(55, 18)
        Me.LabelXaKarKhxngXwaywa23.TabIndex = 100
        Me.LabelXaKarKhxngXwaywa23.Text = "เกิดจาก"
        '
        'LabelTheiyngXuy1
        '
        Me.LabelTheiyngXuy1.AutoSize = True
        Me.LabelTheiyngXuy1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTheiyngXuy1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTheiyngXuy1.Location = New System.Drawing.Point(453, 355)
        Me.LabelTheiyngXuy1.Name = "LabelTheiyngXuy1"
        Me.LabelTheiyngXuy1.Size = New System.Drawing.Size(89, 36)
    End Sub

End Class
