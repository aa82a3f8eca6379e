Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'หมายเหตุ: ขั้นตอนต่อไปนี้จำเป็นสำหรับตัวออกแบบ Windows Form บำรุงรักษา
    'โปรดปรับเปลี่ยนโดยใช้โปรแกรมตกแต่ง Windows Form 
    'อย่าปรับเปลี่ยนโดยใช้ตัวแก้ไข code editor
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.PictureBoxNabXimRasriMonthJornBon.Name = "PictureBoxNabXimRasriMonthJornBon"
        Me.PictureBoxNabXimRasriMonthJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriMonthJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriMonthJornBon.TabIndex = 493
        Me.PictureBoxNabXimRasriMonthJornBon.TabStop = False
        '
        'LabelNabXim
        '
        Me.LabelNabXim.AutoSize = True
        Me.LabelNabXim.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelNabXim.Location = New System.Drawing.Point(473, 236)
        Me.LabelNabXim.Name = "LabelNabXim"
        Me.LabelNabXim.Size = New System.Drawing.Size(111, 19)
        Me.LabelNabXim.TabIndex = 527
        Me.LabelNabXim.Text = "นับอิม (         )"
        '
        'PictureBoxNabXimRasriWaiJornBon
        '
        Me.PictureBoxNabXimRasriWaiJornBon.Location = New System.Drawing.Point(293, 80)
        Me.PictureBoxNabXimRasriWaiJornBon.Name = "PictureBoxNabXimRasriWaiJornBon"
        Me.PictureBoxNabXimRasriWaiJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriWaiJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriWaiJornBon.TabIndex = 495
        Me.PictureBoxNabXimRasriWaiJornBon.TabStop = False
        '
        'LabelNabXimRasriWaiJorn
        '
        Me.LabelNabXimRasriWaiJorn.AutoSize = True
        Me.LabelNabXimRasriWaiJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelNabXimRasriWaiJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelNabXimRasriWaiJorn.Location = New System.Drawing.Point(287, 34)
        Me.LabelNabXimRasriWaiJorn.Name = "LabelNabXimRasriWaiJorn"
        Me.LabelNabXimRasriWaiJorn.Size = New System.Drawing.Size(38, 18)
        Me.LabelNabXimRasriWaiJorn.TabIndex = 505
        Me.LabelNabXimRasriWaiJorn.Text = "วัยจร"
        '
        'PictureBoxKhwyYearJornBon
        '
        Me.PictureBoxKhwyYearJornBon.Location = New System.Drawing.Point(360, 289)
        Me.PictureBoxKhwyYearJornBon.Name = "PictureBoxKhwyYearJornBon"
        Me.PictureBoxKhwyYearJornBon.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyYearJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyYearJornBon.TabIndex = 518
        Me.PictureBoxKhwyYearJornBon.TabStop = False
        '
        'PictureBoxNabXimRasriYYBon
        '
        Me.PictureBoxNabXimRasriYYBon.Location = New System.Drawing.Point(227, 80)
        Me.PictureBoxNabXimRasriYYBon.Name = "PictureBoxNabXimRasriYYBon"
        Me.PictureBoxNabXimRasriYYBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriYYBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriYYBon.TabIndex = 483
        Me.PictureBoxNabXimRasriYYBon.TabStop = False
        '
        'PictureBoxKhwyDDBon
        '
        Me.PictureBoxKhwyDDBon.Location = New System.Drawing.Point(106, 289)
        Me.PictureBoxKhwyDDBon.Name = "PictureBoxKhwyDDBon"
        Me.PictureBoxKhwyDDBon.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyDDBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyDDBon.TabIndex = 515
        Me.PictureBoxKhwyDDBon.TabStop = False
        '
        'PictureBoxNabXimElementMM
        '
        Me.PictureBoxNabXimElementMM.Location = New System.Drawing.Point(167, 233)
        Me.PictureBoxNabXimElementMM.Name = "PictureBoxNabXimElementMM"
        Me.PictureBoxNabXimElementMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNabXimElementMM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimElementMM.TabIndex = 507
        Me.PictureBoxNabXimElementMM.TabStop = False
        '
        'LabelKhwy
        '
        Me.LabelKhwy.AutoSize = True
        Me.LabelKhwy.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelKhwy.Location = New System.Drawing.Point(473, 292)
        Me.LabelKhwy.Name = "LabelKhwy"
        Me.LabelKhwy.Size = New System.Drawing.Size(36, 19)
        Me.LabelKhwy.TabIndex = 491
        Me.LabelKhwy.Text = "ข่วย"
        '
        'PictureBoxKhwyWaiJornLang
        '
        Me.PictureBoxKhwyWaiJornLang.Location = New System.Drawing.Point(294, 323)
        Me.PictureBoxKhwyWaiJornLang.Name = "PictureBoxKhwyWaiJornLang"
        Me.PictureBoxKhwyWaiJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyWaiJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyWaiJornLang.TabIndex = 526
        Me.PictureBoxKhwyWaiJornLang.TabStop = False
        '
        'PictureBoxNabXimRasriMonthJornLang
        '
        Me.PictureBoxNabXimRasriMonthJornLang.Location = New System.Drawing.Point(425, 114)
        Me.PictureBoxNabXimRasriMonthJornLang.Name = "PictureBoxNabXimRasriMonthJornLang"
        Me.PictureBoxNabXimRasriMonthJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriMonthJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriMonthJornLang.TabIndex = 496
        Me.PictureBoxNabXimRasriMonthJornLang.TabStop = False
        '
        'LabelNabXimRasriYearJorn
        '
        Me.LabelNabXimRasriYearJorn.AutoSize = True
        Me.LabelNabXimRasriYearJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelNabXimRasriYearJorn.ForeColor = System.Drawing.Color.Black
        Me.LabelNabXimRasriYearJorn.Location = New System.Drawing.Point(357, 34)
        Me.LabelNabXimRasriYearJorn.Name = "LabelNabXimRasriYearJorn"
        Me.LabelNabXimRasriYearJorn.Size = New System.Drawing.Size(31, 18)
        Me.LabelNabXimRasriYearJorn.TabIndex = 504
        Me.LabelNabXimRasriYearJorn.Text = "ปีจร"
        '
        'PictureBoxKhwyWaiJornBon
        '
        Me.PictureBoxKhwyWaiJornBon.Location = New System.Drawing.Point(294, 289)
        Me.PictureBoxKhwyWaiJornBon.Name = "PictureBoxKhwyWaiJornBon"
        Me.PictureBoxKhwyWaiJornBon.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyWaiJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyWaiJornBon.TabIndex = 519
        Me.PictureBoxKhwyWaiJornBon.TabStop = False
        '
        'PictureBoxNabXimRasriMMBon
        '
        Me.PictureBoxNabXimRasriMMBon.Location = New System.Drawing.Point(166, 80)
        Me.PictureBoxNabXimRasriMMBon.Name = "PictureBoxNabXimRasriMMBon"
        Me.PictureBoxNabXimRasriMMBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriMMBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriMMBon.TabIndex = 484
        Me.PictureBoxNabXimRasriMMBon.TabStop = False
        '
        'PictureBoxKhwyMMBon
        '
        Me.PictureBoxKhwyMMBon.Location = New System.Drawing.Point(167, 289)
        Me.PictureBoxKhwyMMBon.Name = "PictureBoxKhwyMMBon"
        Me.PictureBoxKhwyMMBon.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyMMBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyMMBon.TabIndex = 514
        Me.PictureBoxKhwyMMBon.TabStop = False
        '
        'PictureBoxNabXimElementDD
        '
        Me.PictureBoxNabXimElementDD.Location = New System.Drawing.Point(106, 233)
        Me.PictureBoxNabXimElementDD.Name = "PictureBoxNabXimElementDD"
        Me.PictureBoxNabXimElementDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNabXimElementDD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimElementDD.TabIndex = 508
        Me.PictureBoxNabXimElementDD.TabStop = False
        '
        'PictureBoxNabXimRasriTTLang
        '
        Me.PictureBoxNabXimRasriTTLang.Location = New System.Drawing.Point(44, 114)
        Me.PictureBoxNabXimRasriTTLang.Name = "PictureBoxNabXimRasriTTLang"
        Me.PictureBoxNabXimRasriTTLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriTTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriTTLang.TabIndex = 490
        Me.PictureBoxNabXimRasriTTLang.TabStop = False
        '
        'PictureBoxKhwyYearJornLang
        '
        Me.PictureBoxKhwyYearJornLang.Location = New System.Drawing.Point(360, 323)
        Me.PictureBoxKhwyYearJornLang.Name = "PictureBoxKhwyYearJornLang"
        Me.PictureBoxKhwyYearJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyYearJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyYearJornLang.TabIndex = 525
        Me.PictureBoxKhwyYearJornLang.TabStop = False
        '
        'PictureBoxNabXimRasriYearJornLang
        '
        Me.PictureBoxNabXimRasriYearJornLang.Location = New System.Drawing.Point(359, 114)
        Me.PictureBoxNabXimRasriYearJornLang.Name = "PictureBoxNabXimRasriYearJornLang"
        Me.PictureBoxNabXimRasriYearJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriYearJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriYearJornLang.TabIndex = 497
        Me.PictureBoxNabXimRasriYearJornLang.TabStop = False
        '
        'LabelNabXimRasriMonthJorn
        '
        Me.LabelNabXimRasriMonthJorn.AutoSize = True
        Me.LabelNabXimRasriMonthJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelNabXimRasriMonthJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelNabXimRasriMonthJorn.Location = New System.Drawing.Point(411, 34)
        Me.LabelNabXimRasriMonthJorn.Name = "LabelNabXimRasriMonthJorn"
        Me.LabelNabXimRasriMonthJorn.Size = New System.Drawing.Size(54, 18)
        Me.LabelNabXimRasriMonthJorn.TabIndex = 503
        Me.LabelNabXimRasriMonthJorn.Text = "เดือนจร"
        '
        'PictureBoxKhwyYYLang
        '
        Me.PictureBoxKhwyYYLang.Location = New System.Drawing.Point(228, 323)
        Me.PictureBoxKhwyYYLang.Name = "PictureBoxKhwyYYLang"
        Me.PictureBoxKhwyYYLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyYYLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyYYLang.TabIndex = 520
        Me.PictureBoxKhwyYYLang.TabStop = False
        '
        'PictureBoxNabXimRasriDDBon
        '
        Me.PictureBoxNabXimRasriDDBon.Location = New System.Drawing.Point(105, 80)
        Me.PictureBoxNabXimRasriDDBon.Name = "PictureBoxNabXimRasriDDBon"
        Me.PictureBoxNabXimRasriDDBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriDDBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriDDBon.TabIndex = 485
        Me.PictureBoxNabXimRasriDDBon.TabStop = False
        '
        'PictureBoxKhwyYYBon
        '
        Me.PictureBoxKhwyYYBon.Location = New System.Drawing.Point(228, 289)
        Me.PictureBoxKhwyYYBon.Name = "PictureBoxKhwyYYBon"
        Me.PictureBoxKhwyYYBon.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyYYBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyYYBon.TabIndex = 513
        Me.PictureBoxKhwyYYBon.TabStop = False
        '
        'PictureBoxNabXimElementTT
        '
        Me.PictureBoxNabXimElementTT.Location = New System.Drawing.Point(45, 233)
        Me.PictureBoxNabXimElementTT.Name = "PictureBoxNabXimElementTT"
        Me.PictureBoxNabXimElementTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNabXimElementTT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimElementTT.TabIndex = 509
        Me.PictureBoxNabXimElementTT.TabStop = False
        '
        'PictureBoxNabXimRasriDDLang
        '
        Me.PictureBoxNabXimRasriDDLang.Location = New System.Drawing.Point(105, 114)
        Me.PictureBoxNabXimRasriDDLang.Name = "PictureBoxNabXimRasriDDLang"
        Me.PictureBoxNabXimRasriDDLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriDDLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriDDLang.TabIndex = 489
        Me.PictureBoxNabXimRasriDDLang.TabStop = False
        '
        'PictureBoxKhwyMonthJornLang
        '
        Me.PictureBoxKhwyMonthJornLang.Location = New System.Drawing.Point(426, 323)
        Me.PictureBoxKhwyMonthJornLang.Name = "PictureBoxKhwyMonthJornLang"
        Me.PictureBoxKhwyMonthJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyMonthJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyMonthJornLang.TabIndex = 524
        Me.PictureBoxKhwyMonthJornLang.TabStop = False
        '
        'PictureBoxNabXimRasriWaiJornLang
        '
        Me.PictureBoxNabXimRasriWaiJornLang.Location = New System.Drawing.Point(293, 114)
        Me.PictureBoxNabXimRasriWaiJornLang.Name = "PictureBoxNabXimRasriWaiJornLang"
        Me.PictureBoxNabXimRasriWaiJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriWaiJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriWaiJornLang.TabIndex = 498
        Me.PictureBoxNabXimRasriWaiJornLang.TabStop = False
        '
        'LabelNabXimRasriDD
        '
        Me.LabelNabXimRasriDD.AutoSize = True
        Me.LabelNabXimRasriDD.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelNabXimRasriDD.ForeColor = System.Drawing.Color.Black
        Me.LabelNabXimRasriDD.Location = New System.Drawing.Point(95, 34)
        Me.LabelNabXimRasriDD.Name = "LabelNabXimRasriDD"
        Me.LabelNabXimRasriDD.Size = New System.Drawing.Size(47, 18)
        Me.LabelNabXimRasriDD.TabIndex = 501
        Me.LabelNabXimRasriDD.Text = "วันเกิด"
        '
        'PictureBoxKhwyMMLang
        '
        Me.PictureBoxKhwyMMLang.Location = New System.Drawing.Point(167, 323)
        Me.PictureBoxKhwyMMLang.Name = "PictureBoxKhwyMMLang"
        Me.PictureBoxKhwyMMLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyMMLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyMMLang.TabIndex = 521
        Me.PictureBoxKhwyMMLang.TabStop = False
        '
        'PictureBoxNabXimRasriTTBon
        '
        Me.PictureBoxNabXimRasriTTBon.Location = New System.Drawing.Point(44, 80)
        Me.PictureBoxNabXimRasriTTBon.Name = "PictureBoxNabXimRasriTTBon"
        Me.PictureBoxNabXimRasriTTBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriTTBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriTTBon.TabIndex = 486
        Me.PictureBoxNabXimRasriTTBon.TabStop = False
        '
        'PictureBoxNabXimElementWaiJorn
        '
        Me.PictureBoxNabXimElementWaiJorn.Location = New System.Drawing.Point(294, 233)
        Me.PictureBoxNabXimElementWaiJorn.Name = "PictureBoxNabXimElementWaiJorn"
        Me.PictureBoxNabXimElementWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNabXimElementWaiJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimElementWaiJorn.TabIndex = 512
        Me.PictureBoxNabXimElementWaiJorn.TabStop = False
        '
        'PictureBoxNabXimElementMonthJorn
        '
        Me.PictureBoxNabXimElementMonthJorn.Location = New System.Drawing.Point(426, 233)
        Me.PictureBoxNabXimElementMonthJorn.Name = "PictureBoxNabXimElementMonthJorn"
        Me.PictureBoxNabXimElementMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNabXimElementMonthJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimElementMonthJorn.TabIndex = 510
        Me.PictureBoxNabXimElementMonthJorn.TabStop = False
        '
        'PictureBoxNabXimRasriMMLang
        '
        Me.PictureBoxNabXimRasriMMLang.Location = New System.Drawing.Point(166, 114)
        Me.PictureBoxNabXimRasriMMLang.Name = "PictureBoxNabXimRasriMMLang"
        Me.PictureBoxNabXimRasriMMLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriMMLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriMMLang.TabIndex = 488
        Me.PictureBoxNabXimRasriMMLang.TabStop = False
        '
        'PictureBoxKhwyTTLang
        '
        Me.PictureBoxKhwyTTLang.Location = New System.Drawing.Point(45, 323)
        Me.PictureBoxKhwyTTLang.Name = "PictureBoxKhwyTTLang"
        Me.PictureBoxKhwyTTLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyTTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyTTLang.TabIndex = 523
        Me.PictureBoxKhwyTTLang.TabStop = False
        '
        'LabelNabXimRasriYY
        '
        Me.LabelNabXimRasriYY.AutoSize = True
        Me.LabelNabXimRasriYY.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelNabXimRasriYY.ForeColor = System.Drawing.Color.Black
        Me.LabelNabXimRasriYY.Location = New System.Drawing.Point(220, 34)
        Me.LabelNabXimRasriYY.Name = "LabelNabXimRasriYY"
        Me.LabelNabXimRasriYY.Size = New System.Drawing.Size(40, 18)
        Me.LabelNabXimRasriYY.TabIndex = 499
        Me.LabelNabXimRasriYY.Text = "ปีเกิด"
        '
        'LabelNabXimRasriMM
        '
        Me.LabelNabXimRasriMM.AutoSize = True
        Me.LabelNabXimRasriMM.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelNabXimRasriMM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelNabXimRasriMM.Location = New System.Drawing.Point(148, 34)
        Me.LabelNabXimRasriMM.Name = "LabelNabXimRasriMM"
        Me.LabelNabXimRasriMM.Size = New System.Drawing.Size(63, 18)
        Me.LabelNabXimRasriMM.TabIndex = 500
        Me.LabelNabXimRasriMM.Text = "เดือนเกิด"
        '
        'PictureBoxKhwyDDLang
        '
        Me.PictureBoxKhwyDDLang.Location = New System.Drawing.Point(106, 323)
        Me.PictureBoxKhwyDDLang.Name = "PictureBoxKhwyDDLang"
        Me.PictureBoxKhwyDDLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyDDLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyDDLang.TabIndex = 522
        Me.PictureBoxKhwyDDLang.TabStop = False
        '
        'PictureBoxNabXimRasriYYLang
        '
        Me.PictureBoxNabXimRasriYYLang.Location = New System.Drawing.Point(227, 114)
        Me.PictureBoxNabXimRasriYYLang.Name = "PictureBoxNabXimRasriYYLang"
        Me.PictureBoxNabXimRasriYYLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriYYLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriYYLang.TabIndex = 487
        Me.PictureBoxNabXimRasriYYLang.TabStop = False
        '
        'PictureBoxNabXimElementYearJorn
        '
        Me.PictureBoxNabXimElementYearJorn.Location = New System.Drawing.Point(360, 233)
        Me.PictureBoxNabXimElementYearJorn.Name = "PictureBoxNabXimElementYearJorn"
        Me.PictureBoxNabXimElementYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNabXimElementYearJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimElementYearJorn.TabIndex = 511
        Me.PictureBoxNabXimElementYearJorn.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapeKalang5Thatu8, Me.LineShapeKalang5Thatu4, Me.LineShapeKalang5Thatu7, Me.LineShapeKalang5Thatu6, Me.LineShapeKalang5Thatu5})
        Me.ShapeContainer5.Size = New System.Drawing.Size(726, 713)
        Me.ShapeContainer5.TabIndex = 578
        Me.ShapeContainer5.TabStop = False
        '
        'LineShapeKalang5Thatu8
        '
        Me.LineShapeKalang5Thatu8.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeKalang5Thatu8.Name = "LineShapeKalang5Thatu8"
        Me.LineShapeKalang5Thatu8.X1 = 41
        Me.LineShapeKalang5Thatu8.X2 = 451
        Me.LineShapeKalang5Thatu8.Y1 = 166
        Me.LineShapeKalang5Thatu8.Y2 = 166
        '
        'LineShapeKalang5Thatu4
        '
        Me.LineShapeKalang5Thatu4.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeKalang5Thatu4.Name = "LineShapeKalang5Thatu4"
        Me.LineShapeKalang5Thatu4.X1 = 41
        Me.LineShapeKalang5Thatu4.X2 = 451
        Me.LineShapeKalang5Thatu4.Y1 = 220
        Me.LineShapeKalang5Thatu4.Y2 = 220
        '
        'LineShapeKalang5Thatu7
        '
        Me.LineShapeKalang5Thatu7.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeKalang5Thatu7.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeKalang5Thatu7.Name = "LineShapeKalang5Thatu7"
        Me.LineShapeKalang5Thatu7.X1 = 405
        Me.LineShapeKalang5Thatu7.X2 = 405
        Me.LineShapeKalang5Thatu7.Y1 = 59
        Me.LineShapeKalang5Thatu7.Y2 = 359
        '
        'LineShapeKalang5Thatu6
        '
        Me.LineShapeKalang5Thatu6.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeKalang5Thatu6.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeKalang5Thatu6.Name = "LineShapeKalang5Thatu6"
        Me.LineShapeKalang5Thatu6.X1 = 339
        Me.LineShapeKalang5Thatu6.X2 = 339
        Me.LineShapeKalang5Thatu6.Y1 = 59
        Me.LineShapeKalang5Thatu6.Y2 = 359
        '
        'LineShapeKalang5Thatu5
        '
        Me.LineShapeKalang5Thatu5.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeKalang5Thatu5.Name = "LineShapeKalang5Thatu5"
        Me.LineShapeKalang5Thatu5.X1 = 273
        Me.LineShapeKalang5Thatu5.X2 = 273
        Me.LineShapeKalang5Thatu5.Y1 = 39
        Me.LineShapeKalang5Thatu5.Y2 = 362
        '
        'LabelCabChing
        '
        Me.LabelCabChing.AutoSize = True
        Me.LabelCabChing.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCabChing.Location = New System.Drawing.Point(473, 60)
        Me.LabelCabChing.Name = "LabelCabChing"
        Me.LabelCabChing.Size = New System.Drawing.Size(79, 13)
        Me.LabelCabChing.TabIndex = 712
        Me.LabelCabChing.Text = "จับซิ้ง (          )"
        '
        'TabPageMemo
        '
        Me.TabPageMemo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageMemo.Controls.Add(Me.TextBoxMemo)
        Me.TabPageMemo.Controls.Add(Me.PanelControlMemo2)
        Me.TabPageMemo.Controls.Add(Me.PanelControlMemo1)
        Me.TabPageMemo.Location = New System.Drawing.Point(4, 33)
        Me.TabPageMemo.Name = "TabPageMemo"
        Me.TabPageMemo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMemo.Size = New System.Drawing.Size(92, 63)
        Me.TabPageMemo.TabIndex = 6
        Me.TabPageMemo.Text = "บันทึก"
        Me.ToolTipDestiny.SetToolTip(Me.TabPageMemo, "Memo")
        Me.TabPageMemo.UseVisualStyleBackColor = True
        '
        'TextBoxMemo
        '
        Me.TextBoxMemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxMemo.Enabled = False
        Me.TextBoxMemo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxMemo.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBoxMemo.Location = New System.Drawing.Point(3, 363)
        Me.TextBoxMemo.Multiline = True
        Me.TextBoxMemo.Name = "TextBoxMemo"
        Me.TextBoxMemo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxMemo.Size = New System.Drawing.Size(82, 0)
        Me.TextBoxMemo.TabIndex = 3
        '
        'PanelControlMemo2
        '
        Me.PanelControlMemo2.Controls.Add(Me.ButtonMemoSave)
        Me.PanelControlMemo2.Controls.Add(Me.ButtonMemoDelete)
        Me.PanelControlMemo2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControlMemo2.Enabled = False
        Me.PanelControlMemo2.Location = New System.Drawing.Point(3, -70)
        Me.PanelControlMemo2.Name = "PanelControlMemo2"
        Me.PanelControlMemo2.Size = New System.Drawing.Size(82, 126)
        Me.PanelControlMemo2.TabIndex = 2
        '
        'ButtonMemoSave
        '
        Me.ButtonMemoSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMemoSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonMemoSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMemoSave.Location = New System.Drawing.Point(16, 17)
        Me.ButtonMemoSave.Name = "ButtonMemoSave"
        Me.ButtonMemoSave.Size = New System.Drawing.Size(155, 100)
        Me.ButtonMemoSave.TabIndex = 0
        Me.ButtonMemoSave.Text = "จัดเก็บข้อมูล"
        Me.ButtonMemoSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMemoSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMemoSave.UseVisualStyleBackColor = True
        '
        'ButtonMemoDelete
        '
        Me.ButtonMemoDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMemoDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonMemoDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMemoDelete.Location = New System.Drawing.Point(179, 17)
        Me.ButtonMemoDelete.Name = "ButtonMemoDelete"
        Me.ButtonMemoDelete.Size = New System.Drawing.Size(155, 100)
        Me.ButtonMemoDelete.TabIndex = 1
        Me.ButtonMemoDelete.Text = "ลบข้อมูล"
        Me.ButtonMemoDelete.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMemoDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMemoDelete.UseVisualStyleBackColor = True
        '
        'PanelControlMemo1
        '
        Me.PanelControlMemo1.Controls.Add(Me.LabelEvent2)
        Me.PanelControlMemo1.Controls.Add(Me.NumericUpDownMonthEvent)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventRasriMMJornLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventRasriMMJornBon)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventRasriWaiJornLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventRasriWaiJornBon)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventRasriLNJornLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventRasriLNJornBon)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventRasriYYJornLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventRasriYYJornBon)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventAge)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEventYear)
        Me.PanelControlMemo1.Controls.Add(Me.NumericUpDownYearEvent)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPrintImageMemo)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoMonthJornBon)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoMonthJornLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoMonthJorn)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoLS)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoLNBon)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoLSLang)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoPTBon)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoPTLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoPT)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoLSBon)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoLNLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoLN)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoYearJornBon)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoTT)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoLNJornBon)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoWaiJornBon)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoWaiJorn)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoYYBon)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoLNJornLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoYearJorn)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoMMBon)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoTTLang)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoYearJornLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoLNJorn)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoDDBon)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoDDLang)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoWaiJornLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoDD)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoTTBon)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoMMLang)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoYY)
        Me.PanelControlMemo1.Controls.Add(Me.LabelMemoMM)
        Me.PanelControlMemo1.Controls.Add(Me.PictureBoxMemoYYLang)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonLineMemo)
        Me.PanelControlMemo1.Controls.Add(Me.LabelEvent1)
        Me.PanelControlMemo1.Controls.Add(Me.LabelPositionPakey)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyMonthJorn)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyLNJorn)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyYearJorn)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyWaiJorn)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyLS)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyPT)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyLN)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonTT)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyDD)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyMM)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonPakeyYY)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonMonthJornMemo)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonLNJornMemo)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonYearJornMemo)
        Me.PanelControlMemo1.Controls.Add(Me.ButtonWaiJornMemo)
        Me.PanelControlMemo1.Controls.Add(Me.ShapeContainer15)
        Me.PanelControlMemo1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControlMemo1.Enabled = False
        Me.PanelControlMemo1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControlMemo1.Name = "PanelControlMemo1"
        Me.PanelControlMemo1.Size = New System.Drawing.Size(82, 360)
        Me.PanelControlMemo1.TabIndex = 0
        '
        'LabelEvent2
        '
        Me.LabelEvent2.AutoSize = True
        Me.LabelEvent2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEvent2.ForeColor = System.Drawing.Color.Blue
        Me.LabelEvent2.Location = New System.Drawing.Point(408, 271)
        Me.LabelEvent2.Name = "LabelEvent2"
        Me.LabelEvent2.Size = New System.Drawing.Size(43, 18)
        Me.LabelEvent2.TabIndex = 706
        Me.LabelEvent2.Text = "เดือน"
        '
        'NumericUpDownMonthEvent
        '
        Me.NumericUpDownMonthEvent.BackColor = System.Drawing.Color.White
        Me.NumericUpDownMonthEvent.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.NumericUpDownMonthEvent.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDownMonthEvent.Location = New System.Drawing.Point(457, 268)
        Me.NumericUpDownMonthEvent.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericUpDownMonthEvent.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownMonthEvent.Name = "NumericUpDownMonthEvent"
        Me.NumericUpDownMonthEvent.ReadOnly = True
        Me.NumericUpDownMonthEvent.Size = New System.Drawing.Size(81, 27)
        Me.NumericUpDownMonthEvent.TabIndex = 705
        Me.ToolTipDestiny.SetToolTip(Me.NumericUpDownMonthEvent, "พ.ศ.")
        Me.NumericUpDownMonthEvent.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelEventRasriMMJornLang
        '
        Me.LabelEventRasriMMJornLang.AutoSize = True
        Me.LabelEventRasriMMJornLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventRasriMMJornLang.Location = New System.Drawing.Point(677, 251)
        Me.LabelEventRasriMMJornLang.Name = "LabelEventRasriMMJornLang"
        Me.LabelEventRasriMMJornLang.Size = New System.Drawing.Size(13, 13)
        Me.LabelEventRasriMMJornLang.TabIndex = 704
        Me.LabelEventRasriMMJornLang.Text = "0"
        Me.LabelEventRasriMMJornLang.Visible = False
        '
        'LabelEventRasriMMJornBon
        '
        Me.LabelEventRasriMMJornBon.AutoSize = True
        Me.LabelEventRasriMMJornBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventRasriMMJornBon.Location = New System.Drawing.Point(677, 227)
        Me.LabelEventRasriMMJornBon.Name = "LabelEventRasriMMJornBon"
        Me.LabelEventRasriMMJornBon.Size = New System.Drawing.Size(13, 13)
        Me.LabelEventRasriMMJornBon.TabIndex = 703
        Me.LabelEventRasriMMJornBon.Text = "0"
        Me.LabelEventRasriMMJornBon.Visible = False
        '
        'LabelEventRasriWaiJornLang
        '
        Me.LabelEventRasriWaiJornLang.AutoSize = True
        Me.LabelEventRasriWaiJornLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventRasriWaiJornLang.Location = New System.Drawing.Point(677, 107)
        Me.LabelEventRasriWaiJornLang.Name = "LabelEventRasriWaiJornLang"
        Me.LabelEventRasriWaiJornLang.Size = New System.Drawing.Size(13, 13)
        Me.LabelEventRasriWaiJornLang.TabIndex = 702
        Me.LabelEventRasriWaiJornLang.Text = "0"
        Me.LabelEventRasriWaiJornLang.Visible = False
        '
        'LabelEventRasriWaiJornBon
        '
        Me.LabelEventRasriWaiJornBon.AutoSize = True
        Me.LabelEventRasriWaiJornBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventRasriWaiJornBon.Location = New System.Drawing.Point(677, 83)
        Me.LabelEventRasriWaiJornBon.Name = "LabelEventRasriWaiJornBon"
        Me.LabelEventRasriWaiJornBon.Size = New System.Drawing.Size(13, 13)
        Me.LabelEventRasriWaiJornBon.TabIndex = 701
        Me.LabelEventRasriWaiJornBon.Text = "0"
        Me.LabelEventRasriWaiJornBon.Visible = False
        '
        'LabelEventRasriLNJornLang
        '
        Me.LabelEventRasriLNJornLang.AutoSize = True
        Me.LabelEventRasriLNJornLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventRasriLNJornLang.Location = New System.Drawing.Point(677, 203)
        Me.LabelEventRasriLNJornLang.Name = "LabelEventRasriLNJornLang"
        Me.LabelEventRasriLNJornLang.Size = New System.Drawing.Size(13, 13)
        Me.LabelEventRasriLNJornLang.TabIndex = 700
        Me.LabelEventRasriLNJornLang.Text = "0"
        Me.LabelEventRasriLNJornLang.Visible = False
        '
        'LabelEventRasriLNJornBon
        '
        Me.LabelEventRasriLNJornBon.AutoSize = True
        Me.LabelEventRasriLNJornBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventRasriLNJornBon.Location = New System.Drawing.Point(677, 179)
        Me.LabelEventRasriLNJornBon.Name = "LabelEventRasriLNJornBon"
        Me.LabelEventRasriLNJornBon.Size = New System.Drawing.Size(13, 13)
        Me.LabelEventRasriLNJornBon.TabIndex = 699
        Me.LabelEventRasriLNJornBon.Text = "0"
        Me.LabelEventRasriLNJornBon.Visible = False
        '
        'LabelEventRasriYYJornLang
        '
        Me.LabelEventRasriYYJornLang.AutoSize = True
        Me.LabelEventRasriYYJornLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventRasriYYJornLang.Location = New System.Drawing.Point(677, 155)
        Me.LabelEventRasriYYJornLang.Name = "LabelEventRasriYYJornLang"
        Me.LabelEventRasriYYJornLang.Size = New System.Drawing.Size(13, 13)
        Me.LabelEventRasriYYJornLang.TabIndex = 698
        Me.LabelEventRasriYYJornLang.Text = "0"
        Me.LabelEventRasriYYJornLang.Visible = False
        '
        'LabelEventRasriYYJornBon
        '
        Me.LabelEventRasriYYJornBon.AutoSize = True
        Me.LabelEventRasriYYJornBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventRasriYYJornBon.Location = New System.Drawing.Point(677, 131)
        Me.LabelEventRasriYYJornBon.Name = "LabelEventRasriYYJornBon"
        Me.LabelEventRasriYYJornBon.Size = New System.Drawing.Size(13, 13)
        Me.LabelEventRasriYYJornBon.TabIndex = 697
        Me.LabelEventRasriYYJornBon.Text = "0"
        Me.LabelEventRasriYYJornBon.Visible = False
        '
        'LabelEventAge
        '
        Me.LabelEventAge.AutoSize = True
        Me.LabelEventAge.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventAge.Location = New System.Drawing.Point(677, 59)
        Me.LabelEventAge.Name = "LabelEventAge"
        Me.LabelEventAge.Size = New System.Drawing.Size(13, 13)
        Me.LabelEventAge.TabIndex = 696
        Me.LabelEventAge.Text = "0"
        Me.LabelEventAge.Visible = False
        '
        'LabelEventYear
        '
        Me.LabelEventYear.AutoSize = True
        Me.LabelEventYear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEventYear.Location = New System.Drawing.Point(677, 35)
        Me.LabelEventYear.Name = "LabelEventYear"
        Me.LabelEventYear.Size = New System.Drawing.Size(31, 13)
        Me.LabelEventYear.TabIndex = 695
        Me.LabelEventYear.Text = "0000"
        Me.LabelEventYear.Visible = False
        '
        'NumericUpDownYearEvent
        '
        Me.NumericUpDownYearEvent.BackColor = System.Drawing.Color.White
        Me.NumericUpDownYearEvent.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.NumericUpDownYearEvent.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDownYearEvent.Location = New System.Drawing.Point(283, 268)
        Me.NumericUpDownYearEvent.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownYearEvent.Name = "NumericUpDownYearEvent"
        Me.NumericUpDownYearEvent.ReadOnly = True
        Me.NumericUpDownYearEvent.Size = New System.Drawing.Size(81, 27)
        Me.NumericUpDownYearEvent.TabIndex = 694
        Me.ToolTipDestiny.SetToolTip(Me.NumericUpDownYearEvent, "พ.ศ.")
        '
        'ButtonPrintImageMemo
        '
        Me.ButtonPrintImageMemo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageMemo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageMemo.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageMemo.Location = New System.Drawing.Point(690, 0)
        Me.ButtonPrintImageMemo.Name = "ButtonPrintImageMemo"
        Me.ButtonPrintImageMemo.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageMemo.TabIndex = 692
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageMemo, "บันทึกรูปภาพ")
        Me.ButtonPrintImageMemo.UseVisualStyleBackColor = True
        Me.ButtonPrintImageMemo.Visible = False
        '
        'PictureBoxMemoMonthJornBon
        '
        Me.PictureBoxMemoMonthJornBon.Location = New System.Drawing.Point(589, 58)
        Me.PictureBoxMemoMonthJornBon.Name = "PictureBoxMemoMonthJornBon"
        Me.PictureBoxMemoMonthJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoMonthJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoMonthJornBon.TabIndex = 652
        Me.PictureBoxMemoMonthJornBon.TabStop = False
        '
        'PictureBoxMemoMonthJornLang
        '
        Me.PictureBoxMemoMonthJornLang.Location = New System.Drawing.Point(589, 92)
        Me.PictureBoxMemoMonthJornLang.Name = "PictureBoxMemoMonthJornLang"
        Me.PictureBoxMemoMonthJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoMonthJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoMonthJornLang.TabIndex = 653
        Me.PictureBoxMemoMonthJornLang.TabStop = False
        '
        'LabelMemoMonthJorn
        '
        Me.LabelMemoMonthJorn.AutoSize = True
        Me.LabelMemoMonthJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoMonthJorn.ForeColor = System.Drawing.Color.Black
        Me.LabelMemoMonthJorn.Location = New System.Drawing.Point(579, 34)
        Me.LabelMemoMonthJorn.Name = "LabelMemoMonthJorn"
        Me.LabelMemoMonthJorn.Size = New System.Drawing.Size(46, 13)
        Me.LabelMemoMonthJorn.TabIndex = 654
        Me.LabelMemoMonthJorn.Text = "เดือนจร"
        '
        'LabelMemoLS
        '
        Me.LabelMemoLS.AutoSize = True
        Me.LabelMemoLS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoLS.ForeColor = System.Drawing.Color.Black
        Me.LabelMemoLS.Location = New System.Drawing.Point(34, 34)
        Me.LabelMemoLS.Name = "LabelMemoLS"
        Me.LabelMemoLS.Size = New System.Drawing.Size(74, 13)
        Me.LabelMemoLS.TabIndex = 651
        Me.LabelMemoLS.Text = "ลัคนาสมบูรณ์"
        '
        'PictureBoxMemoLNBon
        '
        Me.PictureBoxMemoLNBon.Location = New System.Drawing.Point(174, 58)
        Me.PictureBoxMemoLNBon.Name = "PictureBoxMemoLNBon"
        Me.PictureBoxMemoLNBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoLNBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoLNBon.TabIndex = 643
        Me.PictureBoxMemoLNBon.TabStop = False
        '
        'PictureBoxMemoLSLang
        '
        Me.PictureBoxMemoLSLang.Location = New System.Drawing.Point(58, 92)
        Me.PictureBoxMemoLSLang.Name = "PictureBoxMemoLSLang"
        Me.PictureBoxMemoLSLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoLSLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoLSLang.TabIndex = 648
        Me.PictureBoxMemoLSLang.TabStop = False
        '
        'PictureBoxMemoPTBon
        '
        Me.PictureBoxMemoPTBon.Location = New System.Drawing.Point(116, 58)
        Me.PictureBoxMemoPTBon.Name = "PictureBoxMemoPTBon"
        Me.PictureBoxMemoPTBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoPTBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoPTBon.TabIndex = 644
        Me.PictureBoxMemoPTBon.TabStop = False
        '
        'PictureBoxMemoPTLang
        '
        Me.PictureBoxMemoPTLang.Location = New System.Drawing.Point(116, 92)
        Me.PictureBoxMemoPTLang.Name = "PictureBoxMemoPTLang"
        Me.PictureBoxMemoPTLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoPTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoPTLang.TabIndex = 647
        Me.PictureBoxMemoPTLang.TabStop = False
        '
        'LabelMemoPT
        '
        Me.LabelMemoPT.AutoSize = True
        Me.LabelMemoPT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoPT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelMemoPT.Location = New System.Drawing.Point(107, 34)
        Me.LabelMemoPT.Name = "LabelMemoPT"
        Me.LabelMemoPT.Size = New System.Drawing.Size(44, 13)
        Me.LabelMemoPT.TabIndex = 650
        Me.LabelMemoPT.Text = "ปฏิสนธิ"
        '
        'PictureBoxMemoLSBon
        '
        Me.PictureBoxMemoLSBon.Location = New System.Drawing.Point(58, 58)
        Me.PictureBoxMemoLSBon.Name = "PictureBoxMemoLSBon"
        Me.PictureBoxMemoLSBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoLSBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoLSBon.TabIndex = 645
        Me.PictureBoxMemoLSBon.TabStop = False
        '
        'PictureBoxMemoLNLang
        '
        Me.PictureBoxMemoLNLang.Location = New System.Drawing.Point(174, 92)
        Me.PictureBoxMemoLNLang.Name = "PictureBoxMemoLNLang"
        Me.PictureBoxMemoLNLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoLNLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoLNLang.TabIndex = 646
        Me.PictureBoxMemoLNLang.TabStop = False
        '
        'LabelMemoLN
        '
        Me.LabelMemoLN.AutoSize = True
        Me.LabelMemoLN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoLN.ForeColor = System.Drawing.Color.Black
        Me.LabelMemoLN.Location = New System.Drawing.Point(170, 34)
        Me.LabelMemoLN.Name = "LabelMemoLN"
        Me.LabelMemoLN.Size = New System.Drawing.Size(35, 13)
        Me.LabelMemoLN.TabIndex = 649
        Me.LabelMemoLN.Text = "ลัคนา"
        '
        'PictureBoxMemoYearJornBon
        '
        Me.PictureBoxMemoYearJornBon.Location = New System.Drawing.Point(493, 58)
        Me.PictureBoxMemoYearJornBon.Name = "PictureBoxMemoYearJornBon"
        Me.PictureBoxMemoYearJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoYearJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoYearJornBon.TabIndex = 630
        Me.PictureBoxMemoYearJornBon.TabStop = False
        '
        'LabelMemoTT
        '
        Me.LabelMemoTT.AutoSize = True
        Me.LabelMemoTT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoTT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelMemoTT.Location = New System.Drawing.Point(228, 34)
        Me.LabelMemoTT.Name = "LabelMemoTT"
        Me.LabelMemoTT.Size = New System.Drawing.Size(46, 13)
        Me.LabelMemoTT.TabIndex = 638
        Me.LabelMemoTT.Text = "ยามเกิด"
        '
        'PictureBoxMemoLNJornBon
        '
        Me.PictureBoxMemoLNJornBon.Location = New System.Drawing.Point(541, 58)
        Me.PictureBoxMemoLNJornBon.Name = "PictureBoxMemoLNJornBon"
        Me.PictureBoxMemoLNJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoLNJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoLNJornBon.TabIndex = 629
        Me.PictureBoxMemoLNJornBon.TabStop = False
        '
        'PictureBoxMemoWaiJornBon
        '
        Me.PictureBoxMemoWaiJornBon.Location = New System.Drawing.Point(445, 58)
        Me.PictureBoxMemoWaiJornBon.Name = "PictureBoxMemoWaiJornBon"
        Me.PictureBoxMemoWaiJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoWaiJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoWaiJornBon.TabIndex = 631
        Me.PictureBoxMemoWaiJornBon.TabStop = False
        '
        'LabelMemoWaiJorn
        '
        Me.LabelMemoWaiJorn.AutoSize = True
        Me.LabelMemoWaiJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoWaiJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelMemoWaiJorn.Location = New System.Drawing.Point(442, 34)
        Me.LabelMemoWaiJorn.Name = "LabelMemoWaiJorn"
        Me.LabelMemoWaiJorn.Size = New System.Drawing.Size(33, 13)
        Me.LabelMemoWaiJorn.TabIndex = 641
        Me.LabelMemoWaiJorn.Text = "วัยจร"
        '
        'PictureBoxMemoYYBon
        '
        Me.PictureBoxMemoYYBon.Location = New System.Drawing.Point(382, 58)
        Me.PictureBoxMemoYYBon.Name = "PictureBoxMemoYYBon"
        Me.PictureBoxMemoYYBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoYYBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoYYBon.TabIndex = 621
        Me.PictureBoxMemoYYBon.TabStop = False
        '
        'PictureBoxMemoLNJornLang
        '
        Me.PictureBoxMemoLNJornLang.Location = New System.Drawing.Point(541, 92)
        Me.PictureBoxMemoLNJornLang.Name = "PictureBoxMemoLNJornLang"
        Me.PictureBoxMemoLNJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoLNJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoLNJornLang.TabIndex = 632
        Me.PictureBoxMemoLNJornLang.TabStop = False
        '
        'LabelMemoYearJorn
        '
        Me.LabelMemoYearJorn.AutoSize = True
        Me.LabelMemoYearJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoYearJorn.ForeColor = System.Drawing.Color.Black
        Me.LabelMemoYearJorn.Location = New System.Drawing.Point(492, 34)
        Me.LabelMemoYearJorn.Name = "LabelMemoYearJorn"
        Me.LabelMemoYearJorn.Size = New System.Drawing.Size(28, 13)
        Me.LabelMemoYearJorn.TabIndex = 640
        Me.LabelMemoYearJorn.Text = "ปีจร"
        '
        'PictureBoxMemoMMBon
        '
        Me.PictureBoxMemoMMBon.Location = New System.Drawing.Point(334, 58)
        Me.PictureBoxMemoMMBon.Name = "PictureBoxMemoMMBon"
        Me.PictureBoxMemoMMBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoMMBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoMMBon.TabIndex = 622
        Me.PictureBoxMemoMMBon.TabStop = False
        '
        'PictureBoxMemoTTLang
        '
        Me.PictureBoxMemoTTLang.Location = New System.Drawing.Point(238, 92)
        Me.PictureBoxMemoTTLang.Name = "PictureBoxMemoTTLang"
        Me.PictureBoxMemoTTLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoTTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoTTLang.TabIndex = 628
        Me.PictureBoxMemoTTLang.TabStop = False
        '
        'PictureBoxMemoYearJornLang
        '
        Me.PictureBoxMemoYearJornLang.Location = New System.Drawing.Point(493, 92)
        Me.PictureBoxMemoYearJornLang.Name = "PictureBoxMemoYearJornLang"
        Me.PictureBoxMemoYearJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoYearJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoYearJornLang.TabIndex = 633
        Me.PictureBoxMemoYearJornLang.TabStop = False
        '
        'LabelMemoLNJorn
        '
        Me.LabelMemoLNJorn.AutoSize = True
        Me.LabelMemoLNJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoLNJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelMemoLNJorn.Location = New System.Drawing.Point(530, 34)
        Me.LabelMemoLNJorn.Name = "LabelMemoLNJorn"
        Me.LabelMemoLNJorn.Size = New System.Drawing.Size(48, 13)
        Me.LabelMemoLNJorn.TabIndex = 639
        Me.LabelMemoLNJorn.Text = "ลัคนาจร"
        '
        'PictureBoxMemoDDBon
        '
        Me.PictureBoxMemoDDBon.Location = New System.Drawing.Point(286, 58)
        Me.PictureBoxMemoDDBon.Name = "PictureBoxMemoDDBon"
        Me.PictureBoxMemoDDBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoDDBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoDDBon.TabIndex = 623
        Me.PictureBoxMemoDDBon.TabStop = False
        '
        'PictureBoxMemoDDLang
        '
        Me.PictureBoxMemoDDLang.Location = New System.Drawing.Point(286, 92)
        Me.PictureBoxMemoDDLang.Name = "PictureBoxMemoDDLang"
        Me.PictureBoxMemoDDLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoDDLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoDDLang.TabIndex = 627
        Me.PictureBoxMemoDDLang.TabStop = False
        '
        'PictureBoxMemoWaiJornLang
        '
        Me.PictureBoxMemoWaiJornLang.Location = New System.Drawing.Point(445, 92)
        Me.PictureBoxMemoWaiJornLang.Name = "PictureBoxMemoWaiJornLang"
        Me.PictureBoxMemoWaiJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoWaiJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoWaiJornLang.TabIndex = 634
        Me.PictureBoxMemoWaiJornLang.TabStop = False
        '
        'LabelMemoDD
        '
        Me.LabelMemoDD.AutoSize = True
        Me.LabelMemoDD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoDD.ForeColor = System.Drawing.Color.Black
        Me.LabelMemoDD.Location = New System.Drawing.Point(280, 34)
        Me.LabelMemoDD.Name = "LabelMemoDD"
        Me.LabelMemoDD.Size = New System.Drawing.Size(39, 13)
        Me.LabelMemoDD.TabIndex = 637
        Me.LabelMemoDD.Text = "วันเกิด"
        '
        'PictureBoxMemoTTBon
        '
        Me.PictureBoxMemoTTBon.Location = New System.Drawing.Point(238, 58)
        Me.PictureBoxMemoTTBon.Name = "PictureBoxMemoTTBon"
        Me.PictureBoxMemoTTBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoTTBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoTTBon.TabIndex = 624
        Me.PictureBoxMemoTTBon.TabStop = False
        '
        'PictureBoxMemoMMLang
        '
        Me.PictureBoxMemoMMLang.Location = New System.Drawing.Point(334, 92)
        Me.PictureBoxMemoMMLang.Name = "PictureBoxMemoMMLang"
        Me.PictureBoxMemoMMLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoMMLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoMMLang.TabIndex = 626
        Me.PictureBoxMemoMMLang.TabStop = False
        '
        'LabelMemoYY
        '
        Me.LabelMemoYY.AutoSize = True
        Me.LabelMemoYY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoYY.ForeColor = System.Drawing.Color.Black
        Me.LabelMemoYY.Location = New System.Drawing.Point(378, 34)
        Me.LabelMemoYY.Name = "LabelMemoYY"
        Me.LabelMemoYY.Size = New System.Drawing.Size(34, 13)
        Me.LabelMemoYY.TabIndex = 635
        Me.LabelMemoYY.Text = "ปีเกิด"
        '
        'LabelMemoMM
        '
        Me.LabelMemoMM.AutoSize = True
        Me.LabelMemoMM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMemoMM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelMemoMM.Location = New System.Drawing.Point(321, 34)
        Me.LabelMemoMM.Name = "LabelMemoMM"
        Me.LabelMemoMM.Size = New System.Drawing.Size(52, 13)
        Me.LabelMemoMM.TabIndex = 636
        Me.LabelMemoMM.Text = "เดือนเกิด"
        '
        'PictureBoxMemoYYLang
        '
        Me.PictureBoxMemoYYLang.Location = New System.Drawing.Point(382, 92)
        Me.PictureBoxMemoYYLang.Name = "PictureBoxMemoYYLang"
        Me.PictureBoxMemoYYLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxMemoYYLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMemoYYLang.TabIndex = 625
        Me.PictureBoxMemoYYLang.TabStop = False
        '
        'ButtonLineMemo
        '
        Me.ButtonLineMemo.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))

    End Sub

End Class
