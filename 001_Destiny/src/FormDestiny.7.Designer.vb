Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'PictureBoxCabXakTiPiMM
        '
        Me.PictureBoxCabXakTiPiMM.Name = "PictureBoxCabXakTiPiMM"
        Me.PictureBoxCabXakTiPiMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabXakTiPiMM.TabIndex = 777
        Me.PictureBoxCabXakTiPiMM.TabStop = False
        '
        'LabelKhngBwng
        '
        Me.LabelKhngBwng.AutoSize = True
        Me.LabelKhngBwng.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhngBwng.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelKhngBwng.Location = New System.Drawing.Point(482, 458)
        Me.LabelKhngBwng.Name = "LabelKhngBwng"
        Me.LabelKhngBwng.Size = New System.Drawing.Size(47, 18)
        Me.LabelKhngBwng.TabIndex = 590
        Me.LabelKhngBwng.Text = "คงบ้วง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelKhngBwng, "ว่างเปล่า หมดสภาพทั้งดีหรือไม่ดี")
        '
        'PictureBoxSumKeyYY
        '
        Me.PictureBoxSumKeyYY.Location = New System.Drawing.Point(233, 755)
        Me.PictureBoxSumKeyYY.Name = "PictureBoxSumKeyYY"
        Me.PictureBoxSumKeyYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxSumKeyYY.TabIndex = 775
        Me.PictureBoxSumKeyYY.TabStop = False
        '
        'LabelXeiYabe
        '
        Me.LabelXeiYabe.AutoSize = True
        Me.LabelXeiYabe.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXeiYabe.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXeiYabe.Location = New System.Drawing.Point(482, 308)
        Me.LabelXeiYabe.Name = "LabelXeiYabe"
        Me.LabelXeiYabe.Size = New System.Drawing.Size(52, 18)
        Me.LabelXeiYabe.TabIndex = 583
        Me.LabelXeiYabe.Text = "เอี๊ยะเบ้"
        Me.ToolTipDestiny.SetToolTip(Me.LabelXeiYabe, "รวดเร็ว โยกย้าย เดินทางและมีเสน่ห์")
        '
        'PictureBoxCabXakTiPiYY
        '
        Me.PictureBoxCabXakTiPiYY.Location = New System.Drawing.Point(233, 725)
        Me.PictureBoxCabXakTiPiYY.Name = "PictureBoxCabXakTiPiYY"
        Me.PictureBoxCabXakTiPiYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabXakTiPiYY.TabIndex = 774
        Me.PictureBoxCabXakTiPiYY.TabStop = False
        '
        'LabelKowSing
        '
        Me.LabelKowSing.AutoSize = True
        Me.LabelKowSing.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKowSing.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelKowSing.Location = New System.Drawing.Point(482, 488)
        Me.LabelKowSing.Name = "LabelKowSing"
        Me.LabelKowSing.Size = New System.Drawing.Size(48, 18)
        Me.LabelKowSing.TabIndex = 591
        Me.LabelKowSing.Text = "โกวซิ้ง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelKowSing, "สันโดษ พลัดพราก")
        '
        'PictureBoxSumKeyWaiJorn
        '
        Me.PictureBoxSumKeyWaiJorn.Location = New System.Drawing.Point(299, 755)
        Me.PictureBoxSumKeyWaiJorn.Name = "PictureBoxSumKeyWaiJorn"
        Me.PictureBoxSumKeyWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxSumKeyWaiJorn.TabIndex = 772
        Me.PictureBoxSumKeyWaiJorn.TabStop = False
        '
        'LabelXangXeiymSawa
        '
        Me.LabelXangXeiymSawa.AutoSize = True
        Me.LabelXangXeiymSawa.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXangXeiymSawa.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXangXeiymSawa.Location = New System.Drawing.Point(482, 278)
        Me.LabelXangXeiymSawa.Name = "LabelXangXeiymSawa"
        Me.LabelXangXeiymSawa.Size = New System.Drawing.Size(79, 18)
        Me.LabelXangXeiymSawa.TabIndex = 582
        Me.LabelXangXeiymSawa.Text = "อั้งเอียมสั่วะ"
        Me.ToolTipDestiny.SetToolTip(Me.LabelXangXeiymSawa, "ดวงสมดุลจะมีเสน่ห์ หากไม่เจ้าชู้")
        '
        'PictureBoxCabXakTiPiWaiJorn
        '
        Me.PictureBoxCabXakTiPiWaiJorn.Location = New System.Drawing.Point(299, 725)
        Me.PictureBoxCabXakTiPiWaiJorn.Name = "PictureBoxCabXakTiPiWaiJorn"
        Me.PictureBoxCabXakTiPiWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabXakTiPiWaiJorn.TabIndex = 771
        Me.PictureBoxCabXakTiPiWaiJorn.TabStop = False
        '
        'LabelKawSawa
        '
        Me.LabelKawSawa.AutoSize = True
        Me.LabelKawSawa.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKawSawa.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelKawSawa.Location = New System.Drawing.Point(482, 518)
        Me.LabelKawSawa.Name = "LabelKawSawa"
        Me.LabelKawSawa.Size = New System.Drawing.Size(47, 18)
        Me.LabelKawSawa.TabIndex = 592
        Me.LabelKawSawa.Text = "กัวสัวะ"
        Me.ToolTipDestiny.SetToolTip(Me.LabelKawSawa, "สันโดษ พลัดพราก")
        '
        'PictureBoxSumKeyYearJorn
        '
        Me.PictureBoxSumKeyYearJorn.Location = New System.Drawing.Point(365, 755)
        Me.PictureBoxSumKeyYearJorn.Name = "PictureBoxSumKeyYearJorn"
        Me.PictureBoxSumKeyYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxSumKeyYearJorn.TabIndex = 769
        Me.PictureBoxSumKeyYearJorn.TabStop = False
        '
        'LabelHakTing
        '
        Me.LabelHakTing.AutoSize = True
        Me.LabelHakTing.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelHakTing.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelHakTing.Location = New System.Drawing.Point(482, 248)
        Me.LabelHakTing.Name = "LabelHakTing"
        Me.LabelHakTing.Size = New System.Drawing.Size(42, 18)
        Me.LabelHakTing.TabIndex = 581
        Me.LabelHakTing.Text = "ฮักตึ้ง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelHakTing, "มีสติปัญญา มุ่งมั่นการศึกษา หาความรู้")
        '
        'PictureBoxCabXakTiPiYearJorn
        '
        Me.PictureBoxCabXakTiPiYearJorn.Location = New System.Drawing.Point(365, 725)
        Me.PictureBoxCabXakTiPiYearJorn.Name = "PictureBoxCabXakTiPiYearJorn"
        Me.PictureBoxCabXakTiPiYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabXakTiPiYearJorn.TabIndex = 768
        Me.PictureBoxCabXakTiPiYearJorn.TabStop = False
        '
        'LabelJingSing
        '
        Me.LabelJingSing.AutoSize = True
        Me.LabelJingSing.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelJingSing.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelJingSing.Location = New System.Drawing.Point(482, 548)
        Me.LabelJingSing.Name = "LabelJingSing"
        Me.LabelJingSing.Size = New System.Drawing.Size(40, 18)
        Me.LabelJingSing.TabIndex = 593
        Me.LabelJingSing.Text = "จิ้งซิ้ง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelJingSing, "ก้าวหน้า เด่นดัง มีชื่อเสียง")
        '
        'PictureBoxSumKeyMonthJorn
        '
        Me.PictureBoxSumKeyMonthJorn.Location = New System.Drawing.Point(431, 755)
        Me.PictureBoxSumKeyMonthJorn.Name = "PictureBoxSumKeyMonthJorn"
        Me.PictureBoxSumKeyMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxSumKeyMonthJorn.TabIndex = 766
        Me.PictureBoxSumKeyMonthJorn.TabStop = False
        '
        'LabelBungChang
        '
        Me.LabelBungChang.AutoSize = True
        Me.LabelBungChang.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBungChang.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelBungChang.Location = New System.Drawing.Point(482, 218)
        Me.LabelBungChang.Name = "LabelBungChang"
        Me.LabelBungChang.Size = New System.Drawing.Size(54, 18)
        Me.LabelBungChang.TabIndex = 580
        Me.LabelBungChang.Text = "บุ่งเชียง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelBungChang, "เป็นเอกด้านการศึกษา ปราชญ์ ผู้ทรงความรู้")
        '
        'PictureBoxCabXakTiPiMonthJorn
        '
        Me.PictureBoxCabXakTiPiMonthJorn.Location = New System.Drawing.Point(431, 725)
        Me.PictureBoxCabXakTiPiMonthJorn.Name = "PictureBoxCabXakTiPiMonthJorn"
        Me.PictureBoxCabXakTiPiMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabXakTiPiMonthJorn.TabIndex = 765
        Me.PictureBoxCabXakTiPiMonthJorn.TabStop = False
        '
        'LabelTengSiang
        '
        Me.LabelTengSiang.AutoSize = True
        Me.LabelTengSiang.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTengSiang.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelTengSiang.Location = New System.Drawing.Point(482, 578)
        Me.LabelTengSiang.Name = "LabelTengSiang"
        Me.LabelTengSiang.Size = New System.Drawing.Size(63, 18)
        Me.LabelTengSiang.TabIndex = 594
        Me.LabelTengSiang.Text = "เทียงเสี่ย"
        Me.ToolTipDestiny.SetToolTip(Me.LabelTengSiang, "ได้รับการอภัยจากฟ้า สวรรค์ยินดี มีลางสังหรณ์")
        '
        'PictureBoxCabLengTT
        '
        Me.PictureBoxCabLengTT.Location = New System.Drawing.Point(50, 695)
        Me.PictureBoxCabLengTT.Name = "PictureBoxCabLengTT"
        Me.PictureBoxCabLengTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabLengTT.TabIndex = 764
        Me.PictureBoxCabLengTT.TabStop = False
        '
        'LabelLkSing
        '
        Me.LabelLkSing.AutoSize = True
        Me.LabelLkSing.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLkSing.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelLkSing.Location = New System.Drawing.Point(482, 188)
        Me.LabelLkSing.Name = "LabelLkSing"
        Me.LabelLkSing.Size = New System.Drawing.Size(43, 18)
        Me.LabelLkSing.TabIndex = 579
        Me.LabelLkSing.Text = "ลกซิ้ง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelLkSing, "ได้รับการส่งเสริม ยกย่อง มีผู้ช่วยเหลือ มีวาสนา")
        '
        'PictureBoxCabLengDD
        '
        Me.PictureBoxCabLengDD.Location = New System.Drawing.Point(111, 695)
        Me.PictureBoxCabLengDD.Name = "PictureBoxCabLengDD"
        Me.PictureBoxCabLengDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabLengDD.TabIndex = 763
        Me.PictureBoxCabLengDD.TabStop = False
        '
        'LabelKhumKhlang
        '
        Me.LabelKhumKhlang.AutoSize = True
        Me.LabelKhumKhlang.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhumKhlang.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelKhumKhlang.Location = New System.Drawing.Point(482, 158)
        Me.LabelKhumKhlang.Name = "LabelKhumKhlang"
        Me.LabelKhumKhlang.Size = New System.Drawing.Size(48, 18)
        Me.LabelKhumKhlang.TabIndex = 578
        Me.LabelKhumKhlang.Text = "ไฉ่โข่ว"
        Me.ToolTipDestiny.SetToolTip(Me.LabelKhumKhlang, "หีบสมบัติ หรือ คลังทรัพย์")
        '
        'PictureBoxCabLengMM
        '
        Me.PictureBoxCabLengMM.Location = New System.Drawing.Point(172, 695)
        Me.PictureBoxCabLengMM.Name = "PictureBoxCabLengMM"
        Me.PictureBoxCabLengMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabLengMM.TabIndex = 762
        Me.PictureBoxCabLengMM.TabStop = False
        '
        'LabelHeng
        '
        Me.LabelHeng.AutoSize = True
        Me.LabelHeng.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelHeng.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelHeng.Location = New System.Drawing.Point(482, 8)
        Me.LabelHeng.Name = "LabelHeng"
        Me.LabelHeng.Size = New System.Drawing.Size(29, 18)
        Me.LabelHeng.TabIndex = 481
        Me.LabelHeng.Text = "เฮ้ง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelHeng, "เบียดเบียน")
        '
        'PictureBoxCabLengYY
        '
        Me.PictureBoxCabLengYY.Location = New System.Drawing.Point(233, 695)
        Me.PictureBoxCabLengYY.Name = "PictureBoxCabLengYY"
        Me.PictureBoxCabLengYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabLengYY.TabIndex = 761
        Me.PictureBoxCabLengYY.TabStop = False
        '
        'PictureBoxHengRasriMonthJornLang
        '
        Me.PictureBoxHengRasriMonthJornLang.Location = New System.Drawing.Point(431, 5)
        Me.PictureBoxHengRasriMonthJornLang.Name = "PictureBoxHengRasriMonthJornLang"
        Me.PictureBoxHengRasriMonthJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHengRasriMonthJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHengRasriMonthJornLang.TabIndex = 539
        Me.PictureBoxHengRasriMonthJornLang.TabStop = False
        '
        'PictureBoxCabLengWaiJorn
        '
        Me.PictureBoxCabLengWaiJorn.Location = New System.Drawing.Point(299, 695)
        Me.PictureBoxCabLengWaiJorn.Name = "PictureBoxCabLengWaiJorn"
        Me.PictureBoxCabLengWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabLengWaiJorn.TabIndex = 760
        Me.PictureBoxCabLengWaiJorn.TabStop = False
        '
        'LabelPhaw
        '
        Me.LabelPhaw.AutoSize = True
        Me.LabelPhaw.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhaw.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelPhaw.Location = New System.Drawing.Point(482, 38)
        Me.LabelPhaw.Name = "LabelPhaw"
        Me.LabelPhaw.Size = New System.Drawing.Size(24, 18)
        Me.LabelPhaw.TabIndex = 482
        Me.LabelPhaw.Text = "ผั่ว"
        Me.ToolTipDestiny.SetToolTip(Me.LabelPhaw, "แตกหัก")
        '
        'PictureBoxCabLengYearJorn
        '
        Me.PictureBoxCabLengYearJorn.Location = New System.Drawing.Point(365, 695)
        Me.PictureBoxCabLengYearJorn.Name = "PictureBoxCabLengYearJorn"
        Me.PictureBoxCabLengYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabLengYearJorn.TabIndex = 759
        Me.PictureBoxCabLengYearJorn.TabStop = False
        '
        'PictureBoxPhawRasriMonthJornLang
        '
        Me.PictureBoxPhawRasriMonthJornLang.Location = New System.Drawing.Point(431, 35)
        Me.PictureBoxPhawRasriMonthJornLang.Name = "PictureBoxPhawRasriMonthJornLang"
        Me.PictureBoxPhawRasriMonthJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxPhawRasriMonthJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhawRasriMonthJornLang.TabIndex = 540
        Me.PictureBoxPhawRasriMonthJornLang.TabStop = False
        '
        'PictureBoxCabLengMonthJorn
        '
        Me.PictureBoxCabLengMonthJorn.Location = New System.Drawing.Point(431, 695)
        Me.PictureBoxCabLengMonthJorn.Name = "PictureBoxCabLengMonthJorn"
        Me.PictureBoxCabLengMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabLengMonthJorn.TabIndex = 758
        Me.PictureBoxCabLengMonthJorn.TabStop = False
        '
        'LabelHi
        '
        Me.LabelHi.AutoSize = True
        Me.LabelHi.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelHi.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelHi.Location = New System.Drawing.Point(482, 68)
        Me.LabelHi.Name = "LabelHi"
        Me.LabelHi.Size = New System.Drawing.Size(26, 18)
        Me.LabelHi.TabIndex = 483
        Me.LabelHi.Text = "ไห่"
        Me.ToolTipDestiny.SetToolTip(Me.LabelHi, "ให้ร้าย")
        '
        'PictureBoxKhwyKangTT
        '
        Me.PictureBoxKhwyKangTT.Location = New System.Drawing.Point(50, 665)
        Me.PictureBoxKhwyKangTT.Name = "PictureBoxKhwyKangTT"
        Me.PictureBoxKhwyKangTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyKangTT.TabIndex = 757
        Me.PictureBoxKhwyKangTT.TabStop = False
        '
        'PictureBoxHiRasriMonthJornLang
        '
        Me.PictureBoxHiRasriMonthJornLang.Location = New System.Drawing.Point(431, 65)
        Me.PictureBoxHiRasriMonthJornLang.Name = "PictureBoxHiRasriMonthJornLang"
        Me.PictureBoxHiRasriMonthJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHiRasriMonthJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHiRasriMonthJornLang.TabIndex = 541
        Me.PictureBoxHiRasriMonthJornLang.TabStop = False
        '
        'PictureBoxLakSiwTT
        '
        Me.PictureBoxLakSiwTT.Location = New System.Drawing.Point(50, 635)
        Me.PictureBoxLakSiwTT.Name = "PictureBoxLakSiwTT"
        Me.PictureBoxLakSiwTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLakSiwTT.TabIndex = 756
        Me.PictureBoxLakSiwTT.TabStop = False
        '
        'PictureBoxHengRasriYearJornLang
        '
        Me.PictureBoxHengRasriYearJornLang.Location = New System.Drawing.Point(365, 5)
        Me.PictureBoxHengRasriYearJornLang.Name = "PictureBoxHengRasriYearJornLang"
        Me.PictureBoxHengRasriYearJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHengRasriYearJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHengRasriYearJornLang.TabIndex = 542
        Me.PictureBoxHengRasriYearJornLang.TabStop = False
        '
        'PictureBoxKimSingTT
        '
        Me.PictureBoxKimSingTT.Location = New System.Drawing.Point(50, 605)
        Me.PictureBoxKimSingTT.Name = "PictureBoxKimSingTT"
        Me.PictureBoxKimSingTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKimSingTT.TabIndex = 755
        Me.PictureBoxKimSingTT.TabStop = False
        '
        'PictureBoxPhawRasriYearJornLang
        '
        Me.PictureBoxPhawRasriYearJornLang.Location = New System.Drawing.Point(365, 35)
        Me.PictureBoxPhawRasriYearJornLang.Name = "PictureBoxPhawRasriYearJornLang"
        Me.PictureBoxPhawRasriYearJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxPhawRasriYearJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhawRasriYearJornLang.TabIndex = 543
        Me.PictureBoxPhawRasriYearJornLang.TabStop = False
        '
        'PictureBoxKhwyKangDD
        '
        Me.PictureBoxKhwyKangDD.Location = New System.Drawing.Point(111, 665)
        Me.PictureBoxKhwyKangDD.Name = "PictureBoxKhwyKangDD"
        Me.PictureBoxKhwyKangDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyKangDD.TabIndex = 754
        Me.PictureBoxKhwyKangDD.TabStop = False
        '
        'PictureBoxHiRasriYearJornLang
        '
        Me.PictureBoxHiRasriYearJornLang.Location = New System.Drawing.Point(365, 65)
        Me.PictureBoxHiRasriYearJornLang.Name = "PictureBoxHiRasriYearJornLang"
        Me.PictureBoxHiRasriYearJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHiRasriYearJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHiRasriYearJornLang.TabIndex = 544
        Me.PictureBoxHiRasriYearJornLang.TabStop = False
        '
        'PictureBoxLakSiwDD
        '
        Me.PictureBoxLakSiwDD.Location = New System.Drawing.Point(111, 635)
        Me.PictureBoxLakSiwDD.Name = "PictureBoxLakSiwDD"
        Me.PictureBoxLakSiwDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLakSiwDD.TabIndex = 753
        Me.PictureBoxLakSiwDD.TabStop = False
        '
        'PictureBoxHengRasriWaiJornLang
        '
        Me.PictureBoxHengRasriWaiJornLang.Location = New System.Drawing.Point(299, 5)
        Me.PictureBoxHengRasriWaiJornLang.Name = "PictureBoxHengRasriWaiJornLang"
        Me.PictureBoxHengRasriWaiJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHengRasriWaiJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHengRasriWaiJornLang.TabIndex = 545
        Me.PictureBoxHengRasriWaiJornLang.TabStop = False
        '
        'PictureBoxKimSingDD
        '
        Me.PictureBoxKimSingDD.Location = New System.Drawing.Point(111, 605)
        Me.PictureBoxKimSingDD.Name = "PictureBoxKimSingDD"
        Me.PictureBoxKimSingDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKimSingDD.TabIndex = 752
        Me.PictureBoxKimSingDD.TabStop = False
        '
        'PictureBoxPhawRasriWaiJornLang
        '
        Me.PictureBoxPhawRasriWaiJornLang.Location = New System.Drawing.Point(299, 35)
        Me.PictureBoxPhawRasriWaiJornLang.Name = "PictureBoxPhawRasriWaiJornLang"
        Me.PictureBoxPhawRasriWaiJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxPhawRasriWaiJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhawRasriWaiJornLang.TabIndex = 546
        Me.PictureBoxPhawRasriWaiJornLang.TabStop = False
        '
        'PictureBoxKhwyKangMM
        '
        Me.PictureBoxKhwyKangMM.Location = New System.Drawing.Point(172, 665)
        Me.PictureBoxKhwyKangMM.Name = "PictureBoxKhwyKangMM"
        Me.PictureBoxKhwyKangMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyKangMM.TabIndex = 751
        Me.PictureBoxKhwyKangMM.TabStop = False
        '
        'PictureBoxHiRasriWaiJornLang
        '
        Me.PictureBoxHiRasriWaiJornLang.Location = New System.Drawing.Point(299, 65)
        Me.PictureBoxHiRasriWaiJornLang.Name = "PictureBoxHiRasriWaiJornLang"
        Me.PictureBoxHiRasriWaiJornLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHiRasriWaiJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHiRasriWaiJornLang.TabIndex = 547
        Me.PictureBoxHiRasriWaiJornLang.TabStop = False
        '
        'PictureBoxLakSiwMM
        '
        Me.PictureBoxLakSiwMM.Location = New System.Drawing.Point(172, 635)
        Me.PictureBoxLakSiwMM.Name = "PictureBoxLakSiwMM"
        Me.PictureBoxLakSiwMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLakSiwMM.TabIndex = 750
        Me.PictureBoxLakSiwMM.TabStop = False
        '
        'PictureBoxHengRasriYYLang
        '
        Me.PictureBoxHengRasriYYLang.Location = New System.Drawing.Point(233, 5)
        Me.PictureBoxHengRasriYYLang.Name = "PictureBoxHengRasriYYLang"
        Me.PictureBoxHengRasriYYLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHengRasriYYLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHengRasriYYLang.TabIndex = 548
        Me.PictureBoxHengRasriYYLang.TabStop = False
        '
        'PictureBoxKimSingMM
        '
        Me.PictureBoxKimSingMM.Location = New System.Drawing.Point(172, 605)
        Me.PictureBoxKimSingMM.Name = "PictureBoxKimSingMM"
        Me.PictureBoxKimSingMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKimSingMM.TabIndex = 749
        Me.PictureBoxKimSingMM.TabStop = False
        '
        'PictureBoxPhawRasriYYLang
        '
        Me.PictureBoxPhawRasriYYLang.Location = New System.Drawing.Point(233, 35)
        Me.PictureBoxPhawRasriYYLang.Name = "PictureBoxPhawRasriYYLang"
        Me.PictureBoxPhawRasriYYLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxPhawRasriYYLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhawRasriYYLang.TabIndex = 549
        Me.PictureBoxPhawRasriYYLang.TabStop = False
        '
        'PictureBoxKhwyKangYY
        '
        Me.PictureBoxKhwyKangYY.Location = New System.Drawing.Point(233, 665)
        Me.PictureBoxKhwyKangYY.Name = "PictureBoxKhwyKangYY"
        Me.PictureBoxKhwyKangYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyKangYY.TabIndex = 748
        Me.PictureBoxKhwyKangYY.TabStop = False
        '
        'PictureBoxHiRasriYYLang
        '
        Me.PictureBoxHiRasriYYLang.Location = New System.Drawing.Point(233, 65)
        Me.PictureBoxHiRasriYYLang.Name = "PictureBoxHiRasriYYLang"
        Me.PictureBoxHiRasriYYLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHiRasriYYLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHiRasriYYLang.TabIndex = 550
        Me.PictureBoxHiRasriYYLang.TabStop = False
        '
        'PictureBoxLakSiwYY
        '
        Me.PictureBoxLakSiwYY.Location = New System.Drawing.Point(233, 635)
        Me.PictureBoxLakSiwYY.Name = "PictureBoxLakSiwYY"
        Me.PictureBoxLakSiwYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLakSiwYY.TabIndex = 747
        Me.PictureBoxLakSiwYY.TabStop = False
        '
        'PictureBoxHengRasriMMLang
        '
        Me.PictureBoxHengRasriMMLang.Location = New System.Drawing.Point(172, 5)
        Me.PictureBoxHengRasriMMLang.Name = "PictureBoxHengRasriMMLang"
        Me.PictureBoxHengRasriMMLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHengRasriMMLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHengRasriMMLang.TabIndex = 551
        Me.PictureBoxHengRasriMMLang.TabStop = False
        '
        'PictureBoxKimSingYY
        '
        Me.PictureBoxKimSingYY.Location = New System.Drawing.Point(233, 605)
        Me.PictureBoxKimSingYY.Name = "PictureBoxKimSingYY"
        Me.PictureBoxKimSingYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKimSingYY.TabIndex = 746
        Me.PictureBoxKimSingYY.TabStop = False
        '
        'PictureBoxPhawRasriMMLang
        '
        Me.PictureBoxPhawRasriMMLang.Location = New System.Drawing.Point(172, 35)
        Me.PictureBoxPhawRasriMMLang.Name = "PictureBoxPhawRasriMMLang"
        Me.PictureBoxPhawRasriMMLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxPhawRasriMMLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhawRasriMMLang.TabIndex = 552
        Me.PictureBoxPhawRasriMMLang.TabStop = False
        '
        'PictureBoxKhwyKangWaiJorn
        '
        Me.PictureBoxKhwyKangWaiJorn.Location = New System.Drawing.Point(299, 665)
        Me.PictureBoxKhwyKangWaiJorn.Name = "PictureBoxKhwyKangWaiJorn"
        Me.PictureBoxKhwyKangWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyKangWaiJorn.TabIndex = 745
        Me.PictureBoxKhwyKangWaiJorn.TabStop = False
        '
        'PictureBoxHiRasriMMLang
        '
        Me.PictureBoxHiRasriMMLang.Location = New System.Drawing.Point(172, 65)
        Me.PictureBoxHiRasriMMLang.Name = "PictureBoxHiRasriMMLang"
        Me.PictureBoxHiRasriMMLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHiRasriMMLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHiRasriMMLang.TabIndex = 553
        Me.PictureBoxHiRasriMMLang.TabStop = False
        '
        'PictureBoxLakSiwWaiJorn
        '
        Me.PictureBoxLakSiwWaiJorn.Location = New System.Drawing.Point(299, 635)
        Me.PictureBoxLakSiwWaiJorn.Name = "PictureBoxLakSiwWaiJorn"
        Me.PictureBoxLakSiwWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLakSiwWaiJorn.TabIndex = 744
        Me.PictureBoxLakSiwWaiJorn.TabStop = False
        '
        'PictureBoxHengRasriDDLang
        '
        Me.PictureBoxHengRasriDDLang.Location = New System.Drawing.Point(111, 5)
        Me.PictureBoxHengRasriDDLang.Name = "PictureBoxHengRasriDDLang"
        Me.PictureBoxHengRasriDDLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHengRasriDDLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHengRasriDDLang.TabIndex = 554
        Me.PictureBoxHengRasriDDLang.TabStop = False
        '
        'PictureBoxKimSingWaiJorn
        '
        Me.PictureBoxKimSingWaiJorn.Location = New System.Drawing.Point(299, 605)
        Me.PictureBoxKimSingWaiJorn.Name = "PictureBoxKimSingWaiJorn"
        Me.PictureBoxKimSingWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKimSingWaiJorn.TabIndex = 743
        Me.PictureBoxKimSingWaiJorn.TabStop = False
        '
        'PictureBoxPhawRasriDDLang
        '
        Me.PictureBoxPhawRasriDDLang.Location = New System.Drawing.Point(111, 35)
        Me.PictureBoxPhawRasriDDLang.Name = "PictureBoxPhawRasriDDLang"
        Me.PictureBoxPhawRasriDDLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxPhawRasriDDLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhawRasriDDLang.TabIndex = 555
        Me.PictureBoxPhawRasriDDLang.TabStop = False
        '
        'PictureBoxKhwyKangYearJorn
        '
        Me.PictureBoxKhwyKangYearJorn.Location = New System.Drawing.Point(365, 665)
        Me.PictureBoxKhwyKangYearJorn.Name = "PictureBoxKhwyKangYearJorn"
        Me.PictureBoxKhwyKangYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyKangYearJorn.TabIndex = 742
        Me.PictureBoxKhwyKangYearJorn.TabStop = False
        '
        'PictureBoxHiRasriDDLang
        '
        Me.PictureBoxHiRasriDDLang.Location = New System.Drawing.Point(111, 65)
        Me.PictureBoxHiRasriDDLang.Name = "PictureBoxHiRasriDDLang"
        Me.PictureBoxHiRasriDDLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHiRasriDDLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHiRasriDDLang.TabIndex = 556
        Me.PictureBoxHiRasriDDLang.TabStop = False
        '
        'PictureBoxLakSiwYearJorn
        '
        Me.PictureBoxLakSiwYearJorn.Location = New System.Drawing.Point(365, 635)
        Me.PictureBoxLakSiwYearJorn.Name = "PictureBoxLakSiwYearJorn"
        Me.PictureBoxLakSiwYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLakSiwYearJorn.TabIndex = 741
        Me.PictureBoxLakSiwYearJorn.TabStop = False
        '
        'PictureBoxPhawRasriTTLang
        '
        Me.PictureBoxPhawRasriTTLang.Location = New System.Drawing.Point(50, 35)
        Me.PictureBoxPhawRasriTTLang.Name = "PictureBoxPhawRasriTTLang"
        Me.PictureBoxPhawRasriTTLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxPhawRasriTTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPhawRasriTTLang.TabIndex = 558
        Me.PictureBoxPhawRasriTTLang.TabStop = False
        '
        'PictureBoxKimSingYearJorn
        '
        Me.PictureBoxKimSingYearJorn.Location = New System.Drawing.Point(365, 605)
        Me.PictureBoxKimSingYearJorn.Name = "PictureBoxKimSingYearJorn"
        Me.PictureBoxKimSingYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKimSingYearJorn.TabIndex = 740
        Me.PictureBoxKimSingYearJorn.TabStop = False
        '
        'PictureBoxHiRasriTTLang
        '
        Me.PictureBoxHiRasriTTLang.Location = New System.Drawing.Point(50, 65)
        Me.PictureBoxHiRasriTTLang.Name = "PictureBoxHiRasriTTLang"
        Me.PictureBoxHiRasriTTLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHiRasriTTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHiRasriTTLang.TabIndex = 559
        Me.PictureBoxHiRasriTTLang.TabStop = False
        '
        'PictureBoxKhwyKangMonthJorn
        '
        Me.PictureBoxKhwyKangMonthJorn.Location = New System.Drawing.Point(431, 665)
        Me.PictureBoxKhwyKangMonthJorn.Name = "PictureBoxKhwyKangMonthJorn"
        Me.PictureBoxKhwyKangMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyKangMonthJorn.TabIndex = 739
        Me.PictureBoxKhwyKangMonthJorn.TabStop = False
        '
        'PictureBoxKhumKhlangMonthJorn
        '
        Me.PictureBoxKhumKhlangMonthJorn.Location = New System.Drawing.Point(431, 155)
        Me.PictureBoxKhumKhlangMonthJorn.Name = "PictureBoxKhumKhlangMonthJorn"
        Me.PictureBoxKhumKhlangMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhumKhlangMonthJorn.TabIndex = 599
        Me.PictureBoxKhumKhlangMonthJorn.TabStop = False
        '
        'PictureBoxLakSiwMonthJorn
        '
        Me.PictureBoxLakSiwMonthJorn.Location = New System.Drawing.Point(431, 635)
        Me.PictureBoxLakSiwMonthJorn.Name = "PictureBoxLakSiwMonthJorn"
        Me.PictureBoxLakSiwMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLakSiwMonthJorn.TabIndex = 738
        Me.PictureBoxLakSiwMonthJorn.TabStop = False
        '
        'PictureBoxLkSingMonthJorn
        '
        Me.PictureBoxLkSingMonthJorn.Location = New System.Drawing.Point(431, 185)
        Me.PictureBoxLkSingMonthJorn.Name = "PictureBoxLkSingMonthJorn"
        Me.PictureBoxLkSingMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLkSingMonthJorn.TabIndex = 600
        Me.PictureBoxLkSingMonthJorn.TabStop = False
        '
        'PictureBoxKimSingMonthJorn
        '
        Me.PictureBoxKimSingMonthJorn.Location = New System.Drawing.Point(431, 605)
        Me.PictureBoxKimSingMonthJorn.Name = "PictureBoxKimSingMonthJorn"
        Me.PictureBoxKimSingMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKimSingMonthJorn.TabIndex = 737
        Me.PictureBoxKimSingMonthJorn.TabStop = False
        '
        'PictureBoxBungChangMonthJorn
        '
        Me.PictureBoxBungChangMonthJorn.Location = New System.Drawing.Point(431, 215)
        Me.PictureBoxBungChangMonthJorn.Name = "PictureBoxBungChangMonthJorn"
        Me.PictureBoxBungChangMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxBungChangMonthJorn.TabIndex = 601
        Me.PictureBoxBungChangMonthJorn.TabStop = False
        '
        'PictureBoxTengSiangTT
        '
        Me.PictureBoxTengSiangTT.Location = New System.Drawing.Point(50, 575)
        Me.PictureBoxTengSiangTT.Name = "PictureBoxTengSiangTT"
        Me.PictureBoxTengSiangTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTengSiangTT.TabIndex = 736
        Me.PictureBoxTengSiangTT.TabStop = False
        '
        'PictureBoxKhumKhlangYearJorn
        '
        Me.PictureBoxKhumKhlangYearJorn.Location = New System.Drawing.Point(365, 155)
        Me.PictureBoxKhumKhlangYearJorn.Name = "PictureBoxKhumKhlangYearJorn"
        Me.PictureBoxKhumKhlangYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhumKhlangYearJorn.TabIndex = 602
        Me.PictureBoxKhumKhlangYearJorn.TabStop = False
        '
        'PictureBoxJingSingTT
        '
        Me.PictureBoxJingSingTT.Location = New System.Drawing.Point(50, 545)
        Me.PictureBoxJingSingTT.Name = "PictureBoxJingSingTT"
        Me.PictureBoxJingSingTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxJingSingTT.TabIndex = 735
        Me.PictureBoxJingSingTT.TabStop = False
        '
        'PictureBoxLkSingYearJorn
        '
        Me.PictureBoxLkSingYearJorn.Location = New System.Drawing.Point(365, 185)
        Me.PictureBoxLkSingYearJorn.Name = "PictureBoxLkSingYearJorn"
        Me.PictureBoxLkSingYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLkSingYearJorn.TabIndex = 603
        Me.PictureBoxLkSingYearJorn.TabStop = False
        '
        'PictureBoxTengSiangDD
        '
        Me.PictureBoxTengSiangDD.Location = New System.Drawing.Point(111, 575)
        Me.PictureBoxTengSiangDD.Name = "PictureBoxTengSiangDD"
        Me.PictureBoxTengSiangDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTengSiangDD.TabIndex = 734
        Me.PictureBoxTengSiangDD.TabStop = False
        '
        'PictureBoxBungChangYearJorn
        '
        Me.PictureBoxBungChangYearJorn.Location = New System.Drawing.Point(365, 215)
        Me.PictureBoxBungChangYearJorn.Name = "PictureBoxBungChangYearJorn"
        Me.PictureBoxBungChangYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxBungChangYearJorn.TabIndex = 604
        Me.PictureBoxBungChangYearJorn.TabStop = False
        '
        'PictureBoxJingSingDD
        '
        Me.PictureBoxJingSingDD.Location = New System.Drawing.Point(111, 545)
        Me.PictureBoxJingSingDD.Name = "PictureBoxJingSingDD"
        Me.PictureBoxJingSingDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxJingSingDD.TabIndex = 733
        Me.PictureBoxJingSingDD.TabStop = False
        '
        'PictureBoxKhumKhlangWaiJorn
        '
        Me.PictureBoxKhumKhlangWaiJorn.Location = New System.Drawing.Point(299, 155)
        Me.PictureBoxKhumKhlangWaiJorn.Name = "PictureBoxKhumKhlangWaiJorn"
        Me.PictureBoxKhumKhlangWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhumKhlangWaiJorn.TabIndex = 605
        Me.PictureBoxKhumKhlangWaiJorn.TabStop = False
        '
        'PictureBoxTengSiangMM
        '
        Me.PictureBoxTengSiangMM.Location = New System.Drawing.Point(172, 575)
        Me.PictureBoxTengSiangMM.Name = "PictureBoxTengSiangMM"
        Me.PictureBoxTengSiangMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTengSiangMM.TabIndex = 732
        Me.PictureBoxTengSiangMM.TabStop = False
        '
        'PictureBoxLkSingWaiJorn
        '
        Me.PictureBoxLkSingWaiJorn.Location = New System.Drawing.Point(299, 185)
        Me.PictureBoxLkSingWaiJorn.Name = "PictureBoxLkSingWaiJorn"
        Me.PictureBoxLkSingWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLkSingWaiJorn.TabIndex = 606
        Me.PictureBoxLkSingWaiJorn.TabStop = False
        '
        'PictureBoxJingSingMM
        '
        Me.PictureBoxJingSingMM.Location = New System.Drawing.Point(172, 545)
        Me.PictureBoxJingSingMM.Name = "PictureBoxJingSingMM"
        Me.PictureBoxJingSingMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxJingSingMM.TabIndex = 731
        Me.PictureBoxJingSingMM.TabStop = False
        '
        'PictureBoxBungChangWaiJorn
        '
        Me.PictureBoxBungChangWaiJorn.Location = New System.Drawing.Point(299, 215)
        Me.PictureBoxBungChangWaiJorn.Name = "PictureBoxBungChangWaiJorn"
        Me.PictureBoxBungChangWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxBungChangWaiJorn.TabIndex = 607
        Me.PictureBoxBungChangWaiJorn.TabStop = False
        '
        'PictureBoxTengSiangYY
        '
        Me.PictureBoxTengSiangYY.Location = New System.Drawing.Point(233, 575)
        Me.PictureBoxTengSiangYY.Name = "PictureBoxTengSiangYY"
        Me.PictureBoxTengSiangYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTengSiangYY.TabIndex = 730
        Me.PictureBoxTengSiangYY.TabStop = False
        '
        'PictureBoxKhumKhlangYY
        '
        Me.PictureBoxKhumKhlangYY.Location = New System.Drawing.Point(233, 155)
        Me.PictureBoxKhumKhlangYY.Name = "PictureBoxKhumKhlangYY"
        Me.PictureBoxKhumKhlangYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhumKhlangYY.TabIndex = 608
        Me.PictureBoxKhumKhlangYY.TabStop = False
        '
        'PictureBoxJingSingYY
        '
        Me.PictureBoxJingSingYY.Location = New System.Drawing.Point(233, 545)
        Me.PictureBoxJingSingYY.Name = "PictureBoxJingSingYY"
        Me.PictureBoxJingSingYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxJingSingYY.TabIndex = 729
        Me.PictureBoxJingSingYY.TabStop = False
        '
        'PictureBoxLkSingYY
        '
        Me.PictureBoxLkSingYY.Location = New System.Drawing.Point(233, 185)
        Me.PictureBoxLkSingYY.Name = "PictureBoxLkSingYY"
        Me.PictureBoxLkSingYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLkSingYY.TabIndex = 609
        Me.PictureBoxLkSingYY.TabStop = False
        '
        'PictureBoxTengSiangWaiJorn
        '
        Me.PictureBoxTengSiangWaiJorn.Location = New System.Drawing.Point(299, 575)
        Me.PictureBoxTengSiangWaiJorn.Name = "PictureBoxTengSiangWaiJorn"
        Me.PictureBoxTengSiangWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTengSiangWaiJorn.TabIndex = 728
        Me.PictureBoxTengSiangWaiJorn.TabStop = False
        '
        'PictureBoxBungChangYY
        '
        Me.PictureBoxBungChangYY.Location = New System.Drawing.Point(233, 215)
        Me.PictureBoxBungChangYY.Name = "PictureBoxBungChangYY"
        Me.PictureBoxBungChangYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxBungChangYY.TabIndex = 610
        Me.PictureBoxBungChangYY.TabStop = False
        '
        'PictureBoxJingSingWaiJorn
        '
        Me.PictureBoxJingSingWaiJorn.Location = New System.Drawing.Point(299, 545)
        Me.PictureBoxJingSingWaiJorn.Name = "PictureBoxJingSingWaiJorn"
        Me.PictureBoxJingSingWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxJingSingWaiJorn.TabIndex = 727
        Me.PictureBoxJingSingWaiJorn.TabStop = False
        '
        'PictureBoxKhumKhlangMM
        '
        Me.PictureBoxKhumKhlangMM.Location = New System.Drawing.Point(172, 155)
        Me.PictureBoxKhumKhlangMM.Name = "PictureBoxKhumKhlangMM"
        Me.PictureBoxKhumKhlangMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhumKhlangMM.TabIndex = 611
        Me.PictureBoxKhumKhlangMM.TabStop = False
        '
        'PictureBoxTengSiangYearJorn
        '
        Me.PictureBoxTengSiangYearJorn.Location = New System.Drawing.Point(365, 575)
        Me.PictureBoxTengSiangYearJorn.Name = "PictureBoxTengSiangYearJorn"
        Me.PictureBoxTengSiangYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTengSiangYearJorn.TabIndex = 726
        Me.PictureBoxTengSiangYearJorn.TabStop = False
        '
        'PictureBoxLkSingMM
        '
        Me.PictureBoxLkSingMM.Location = New System.Drawing.Point(172, 185)
        Me.PictureBoxLkSingMM.Name = "PictureBoxLkSingMM"
        Me.PictureBoxLkSingMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLkSingMM.TabIndex = 612
        Me.PictureBoxLkSingMM.TabStop = False
        '
        'PictureBoxJingSingYearJorn
        '
        Me.PictureBoxJingSingYearJorn.Location = New System.Drawing.Point(365, 545)
        Me.PictureBoxJingSingYearJorn.Name = "PictureBoxJingSingYearJorn"
        Me.PictureBoxJingSingYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxJingSingYearJorn.TabIndex = 725
        Me.PictureBoxJingSingYearJorn.TabStop = False
        '
        'PictureBoxBungChangMM
        '
        Me.PictureBoxBungChangMM.Location = New System.Drawing.Point(172, 215)
        Me.PictureBoxBungChangMM.Name = "PictureBoxBungChangMM"
        Me.PictureBoxBungChangMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxBungChangMM.TabIndex = 613
        Me.PictureBoxBungChangMM.TabStop = False
        '
        'PictureBoxTengSiangMonthJorn
        '
        Me.PictureBoxTengSiangMonthJorn.Location = New System.Drawing.Point(431, 575)
        Me.PictureBoxTengSiangMonthJorn.Name = "PictureBoxTengSiangMonthJorn"
        Me.PictureBoxTengSiangMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTengSiangMonthJorn.TabIndex = 724
        Me.PictureBoxTengSiangMonthJorn.TabStop = False
        '
        'PictureBoxKhumKhlangDD
        '
        Me.PictureBoxKhumKhlangDD.Location = New System.Drawing.Point(111, 155)
        Me.PictureBoxKhumKhlangDD.Name = "PictureBoxKhumKhlangDD"
        Me.PictureBoxKhumKhlangDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhumKhlangDD.TabIndex = 614
        Me.PictureBoxKhumKhlangDD.TabStop = False
        '
        'PictureBoxJingSingMonthJorn
        '
        Me.PictureBoxJingSingMonthJorn.Location = New System.Drawing.Point(431, 545)
        Me.PictureBoxJingSingMonthJorn.Name = "PictureBoxJingSingMonthJorn"
        Me.PictureBoxJingSingMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxJingSingMonthJorn.TabIndex = 723
        Me.PictureBoxJingSingMonthJorn.TabStop = False
        '
        'PictureBoxLkSingDD
        '
        Me.PictureBoxLkSingDD.Location = New System.Drawing.Point(111, 185)
        Me.PictureBoxLkSingDD.Name = "PictureBoxLkSingDD"
        Me.PictureBoxLkSingDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLkSingDD.TabIndex = 615
        Me.PictureBoxLkSingDD.TabStop = False
        '
        'LabelSumKey
        '
        Me.LabelSumKey.AutoSize = True
        Me.LabelSumKey.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelSumKey.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelSumKey.Location = New System.Drawing.Point(482, 758)
        Me.LabelSumKey.Name = "LabelSumKey"
        Me.LabelSumKey.Size = New System.Drawing.Size(34, 18)
        Me.LabelSumKey.TabIndex = 721
        Me.LabelSumKey.Text = "ซำคี้"
        Me.ToolTipDestiny.SetToolTip(Me.LabelSumKey, "มีพรสวรรค์พิเศษ เป็นดวงประสบความสำเร็จ")
        '
        'PictureBoxBungChangDD
        '
        Me.PictureBoxBungChangDD.Location = New System.Drawing.Point(111, 215)
        Me.PictureBoxBungChangDD.Name = "PictureBoxBungChangDD"
        Me.PictureBoxBungChangDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxBungChangDD.TabIndex = 616
        Me.PictureBoxBungChangDD.TabStop = False
        '
        'LabelCabXakTiPi
        '
        Me.LabelCabXakTiPi.AutoSize = True
        Me.LabelCabXakTiPi.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCabXakTiPi.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelCabXakTiPi.Location = New System.Drawing.Point(482, 728)
        Me.LabelCabXakTiPi.Name = "LabelCabXakTiPi"
        Me.LabelCabXakTiPi.Size = New System.Drawing.Size(77, 18)
        Me.LabelCabXakTiPi.TabIndex = 720
        Me.LabelCabXakTiPi.Text = "จับอั่กไต่ไป่"
        Me.ToolTipDestiny.SetToolTip(Me.LabelCabXakTiPi, "เร่ร่อน ล้มลุกคลุกคลาน")
        '
        'PictureBoxKhumKhlangTT
        '
        Me.PictureBoxKhumKhlangTT.Location = New System.Drawing.Point(50, 155)
        Me.PictureBoxKhumKhlangTT.Name = "PictureBoxKhumKhlangTT"
        Me.PictureBoxKhumKhlangTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhumKhlangTT.TabIndex = 617
        Me.PictureBoxKhumKhlangTT.TabStop = False
        '
        'LabelKimSing
        '
        Me.LabelKimSing.AutoSize = True
        Me.LabelKimSing.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKimSing.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelKimSing.Location = New System.Drawing.Point(482, 608)
        Me.LabelKimSing.Name = "LabelKimSing"
        Me.LabelKimSing.Size = New System.Drawing.Size(43, 18)
        Me.LabelKimSing.TabIndex = 716
        Me.LabelKimSing.Text = "กิมซิ้ง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelKimSing, "เป็นเกณฑ์แข็งแกร่ง เด็ดขาด เจ้าอารมณ์ หากมีธาตุไฟมาคุม เป็นคนดีเด่น มีชื่อเสียง")
        '
        'PictureBoxLkSingTT
        '
        Me.PictureBoxLkSingTT.Location = New System.Drawing.Point(50, 185)
        Me.PictureBoxLkSingTT.Name = "PictureBoxLkSingTT"
        Me.PictureBoxLkSingTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxLkSingTT.TabIndex = 618
        Me.PictureBoxLkSingTT.TabStop = False
        '
        'LabelCabLeng
        '
        Me.LabelCabLeng.AutoSize = True
        Me.LabelCabLeng.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCabLeng.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelCabLeng.Location = New System.Drawing.Point(482, 698)
        Me.LabelCabLeng.Name = "LabelCabLeng"
        Me.LabelCabLeng.Size = New System.Drawing.Size(46, 18)
        Me.LabelCabLeng.TabIndex = 719
        Me.LabelCabLeng.Text = "จับเล้ง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelCabLeng, "ได้รับการคุ้มครอง เป็นที่รัก ปัญญาดี คล่องแคล่ว ว่องไว")
        '
        'PictureBoxBungChangTT
        '
        Me.PictureBoxBungChangTT.Location = New System.Drawing.Point(50, 215)
        Me.PictureBoxBungChangTT.Name = "PictureBoxBungChangTT"
        Me.PictureBoxBungChangTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxBungChangTT.TabIndex = 619
        Me.PictureBoxBungChangTT.TabStop = False
        '
        'LabelLakSiw
        '
        Me.LabelLakSiw.AutoSize = True
        Me.LabelLakSiw.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakSiw.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelLakSiw.Location = New System.Drawing.Point(482, 638)
        Me.LabelLakSiw.Name = "LabelLakSiw"
        Me.LabelLakSiw.Size = New System.Drawing.Size(43, 18)
        Me.LabelLakSiw.TabIndex = 717
        Me.LabelLakSiw.Text = "ลักซิ่ว"
        Me.ToolTipDestiny.SetToolTip(Me.LabelLakSiw, "มีมารยาทงาม นุ่มนวล ฉลาด ว่องไว มีเสน่ห์ มีมนุษย์สัมพันธ์")
        '
        'PictureBoxHakTingMonthJorn
        '
        Me.PictureBoxHakTingMonthJorn.Location = New System.Drawing.Point(431, 245)
        Me.PictureBoxHakTingMonthJorn.Name = "PictureBoxHakTingMonthJorn"
        Me.PictureBoxHakTingMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHakTingMonthJorn.TabIndex = 623
        Me.PictureBoxHakTingMonthJorn.TabStop = False
        '
        'LabelKhwyKang
        '
        Me.LabelKhwyKang.AutoSize = True
        Me.LabelKhwyKang.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyKang.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelKhwyKang.Location = New System.Drawing.Point(482, 668)
        Me.LabelKhwyKang.Name = "LabelKhwyKang"
        Me.LabelKhwyKang.Size = New System.Drawing.Size(49, 18)
        Me.LabelKhwyKang.TabIndex = 718
        Me.LabelKhwyKang.Text = "ควยกัง"
        Me.ToolTipDestiny.SetToolTip(Me.LabelKhwyKang, "จะยากจน")
        '
        'PictureBoxKawSawaTT
        '
        Me.PictureBoxKawSawaTT.Location = New System.Drawing.Point(50, 515)
        Me.PictureBoxKawSawaTT.Name = "PictureBoxKawSawaTT"
        Me.PictureBoxKawSawaTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKawSawaTT.TabIndex = 715
        Me.PictureBoxKawSawaTT.TabStop = False
        '
        'PictureBoxXeiYabeMonthJorn
        '
        Me.PictureBoxXeiYabeMonthJorn.Location = New System.Drawing.Point(431, 305)
        Me.PictureBoxXeiYabeMonthJorn.Name = "PictureBoxXeiYabeMonthJorn"
        Me.PictureBoxXeiYabeMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXeiYabeMonthJorn.TabIndex = 625
        Me.PictureBoxXeiYabeMonthJorn.TabStop = False
        '
        'PictureBoxKowSingTT
        '
        Me.PictureBoxKowSingTT.Location = New System.Drawing.Point(50, 485)
        Me.PictureBoxKowSingTT.Name = "PictureBoxKowSingTT"
        Me.PictureBoxKowSingTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKowSingTT.TabIndex = 714
        Me.PictureBoxKowSingTT.TabStop = False
        '
        'PictureBoxHakTingYearJorn
        '
        Me.PictureBoxHakTingYearJorn.Location = New System.Drawing.Point(365, 245)
        Me.PictureBoxHakTingYearJorn.Name = "PictureBoxHakTingYearJorn"
        Me.PictureBoxHakTingYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHakTingYearJorn.TabIndex = 626
        Me.PictureBoxHakTingYearJorn.TabStop = False
        '
        'PictureBoxKhngBwngTT
        '
        Me.PictureBoxKhngBwngTT.Location = New System.Drawing.Point(50, 455)
        Me.PictureBoxKhngBwngTT.Name = "PictureBoxKhngBwngTT"
        Me.PictureBoxKhngBwngTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhngBwngTT.TabIndex = 713
        Me.PictureBoxKhngBwngTT.TabStop = False
        '
        'PictureBoxKawSawaDD
        '
        Me.PictureBoxKawSawaDD.Location = New System.Drawing.Point(111, 515)
        Me.PictureBoxKawSawaDD.Name = "PictureBoxKawSawaDD"
        Me.PictureBoxKawSawaDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKawSawaDD.TabIndex = 712
        Me.PictureBoxKawSawaDD.TabStop = False
        '
        'PictureBoxXeiYabeYearJorn
        '
        Me.PictureBoxXeiYabeYearJorn.Location = New System.Drawing.Point(365, 305)
        Me.PictureBoxXeiYabeYearJorn.Name = "PictureBoxXeiYabeYearJorn"
        Me.PictureBoxXeiYabeYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXeiYabeYearJorn.TabIndex = 628
        Me.PictureBoxXeiYabeYearJorn.TabStop = False
        '
        'PictureBoxKowSingDD
        '
        Me.PictureBoxKowSingDD.Location = New System.Drawing.Point(111, 485)
        Me.PictureBoxKowSingDD.Name = "PictureBoxKowSingDD"
        Me.PictureBoxKowSingDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKowSingDD.TabIndex = 711
        Me.PictureBoxKowSingDD.TabStop = False
        '
        'PictureBoxHakTingWaiJorn
        '
        Me.PictureBoxHakTingWaiJorn.Location = New System.Drawing.Point(299, 245)
        Me.PictureBoxHakTingWaiJorn.Name = "PictureBoxHakTingWaiJorn"
        Me.PictureBoxHakTingWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHakTingWaiJorn.TabIndex = 629
        Me.PictureBoxHakTingWaiJorn.TabStop = False
        '
        'PictureBoxKhngBwngDD
        '
        Me.PictureBoxKhngBwngDD.Location = New System.Drawing.Point(111, 455)
        Me.PictureBoxKhngBwngDD.Name = "PictureBoxKhngBwngDD"
        Me.PictureBoxKhngBwngDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhngBwngDD.TabIndex = 710
        Me.PictureBoxKhngBwngDD.TabStop = False
        '
        'PictureBoxKawSawaMM
        '
        Me.PictureBoxKawSawaMM.Location = New System.Drawing.Point(172, 515)
        Me.PictureBoxKawSawaMM.Name = "PictureBoxKawSawaMM"
        Me.PictureBoxKawSawaMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKawSawaMM.TabIndex = 709
        Me.PictureBoxKawSawaMM.TabStop = False
        '
        'PictureBoxXeiYabeWaiJorn
        '
        Me.PictureBoxXeiYabeWaiJorn.Location = New System.Drawing.Point(299, 305)
        Me.PictureBoxXeiYabeWaiJorn.Name = "PictureBoxXeiYabeWaiJorn"
        Me.PictureBoxXeiYabeWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXeiYabeWaiJorn.TabIndex = 631
        Me.PictureBoxXeiYabeWaiJorn.TabStop = False
        '
        'PictureBoxKowSingMM
        '
        Me.PictureBoxKowSingMM.Location = New System.Drawing.Point(172, 485)
        Me.PictureBoxKowSingMM.Name = "PictureBoxKowSingMM"
        Me.PictureBoxKowSingMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKowSingMM.TabIndex = 708
        Me.PictureBoxKowSingMM.TabStop = False
        '
        'PictureBoxHakTingYY
        '
        Me.PictureBoxHakTingYY.Location = New System.Drawing.Point(233, 245)
        Me.PictureBoxHakTingYY.Name = "PictureBoxHakTingYY"
        Me.PictureBoxHakTingYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHakTingYY.TabIndex = 632
        Me.PictureBoxHakTingYY.TabStop = False
        '
        'PictureBoxKhngBwngMM
        '
        Me.PictureBoxKhngBwngMM.Location = New System.Drawing.Point(172, 455)
        Me.PictureBoxKhngBwngMM.Name = "PictureBoxKhngBwngMM"
        Me.PictureBoxKhngBwngMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhngBwngMM.TabIndex = 707
        Me.PictureBoxKhngBwngMM.TabStop = False
        '
        'PictureBoxKawSawaYY
        '
        Me.PictureBoxKawSawaYY.Location = New System.Drawing.Point(233, 515)
        Me.PictureBoxKawSawaYY.Name = "PictureBoxKawSawaYY"
        Me.PictureBoxKawSawaYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKawSawaYY.TabIndex = 706
        Me.PictureBoxKawSawaYY.TabStop = False
        '
        'PictureBoxXeiYabeYY
        '
        Me.PictureBoxXeiYabeYY.Location = New System.Drawing.Point(233, 305)
        Me.PictureBoxXeiYabeYY.Name = "PictureBoxXeiYabeYY"
        Me.PictureBoxXeiYabeYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXeiYabeYY.TabIndex = 634
        Me.PictureBoxXeiYabeYY.TabStop = False
        '
        'PictureBoxKowSingYY
        '
        Me.PictureBoxKowSingYY.Location = New System.Drawing.Point(233, 485)
        Me.PictureBoxKowSingYY.Name = "PictureBoxKowSingYY"
        Me.PictureBoxKowSingYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKowSingYY.TabIndex = 705
        Me.PictureBoxKowSingYY.TabStop = False
        '
        'PictureBoxHakTingMM
        '
        Me.PictureBoxHakTingMM.Location = New System.Drawing.Point(172, 245)
        Me.PictureBoxHakTingMM.Name = "PictureBoxHakTingMM"
        Me.PictureBoxHakTingMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHakTingMM.TabIndex = 635
        Me.PictureBoxHakTingMM.TabStop = False
        '
        'PictureBoxKhngBwngYY
        '
        Me.PictureBoxKhngBwngYY.Location = New System.Drawing.Point(233, 455)
        Me.PictureBoxKhngBwngYY.Name = "PictureBoxKhngBwngYY"
        Me.PictureBoxKhngBwngYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhngBwngYY.TabIndex = 704
        Me.PictureBoxKhngBwngYY.TabStop = False
        '
        'PictureBoxKawSawaWaiJorn
        '
        Me.PictureBoxKawSawaWaiJorn.Location = New System.Drawing.Point(299, 515)
        Me.PictureBoxKawSawaWaiJorn.Name = "PictureBoxKawSawaWaiJorn"
        Me.PictureBoxKawSawaWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKawSawaWaiJorn.TabIndex = 703
        Me.PictureBoxKawSawaWaiJorn.TabStop = False
        '
        'PictureBoxXeiYabeMM
        '
        Me.PictureBoxXeiYabeMM.Location = New System.Drawing.Point(172, 305)
        Me.PictureBoxXeiYabeMM.Name = "PictureBoxXeiYabeMM"
        Me.PictureBoxXeiYabeMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXeiYabeMM.TabIndex = 637
        Me.PictureBoxXeiYabeMM.TabStop = False
        '
        'PictureBoxKowSingWaiJorn
        '
        Me.PictureBoxKowSingWaiJorn.Location = New System.Drawing.Point(299, 485)
        Me.PictureBoxKowSingWaiJorn.Name = "PictureBoxKowSingWaiJorn"
        Me.PictureBoxKowSingWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKowSingWaiJorn.TabIndex = 702
        Me.PictureBoxKowSingWaiJorn.TabStop = False
        '
        'PictureBoxHakTingDD
        '
        Me.PictureBoxHakTingDD.Location = New System.Drawing.Point(111, 245)
        Me.PictureBoxHakTingDD.Name = "PictureBoxHakTingDD"
        Me.PictureBoxHakTingDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHakTingDD.TabIndex = 638
        Me.PictureBoxHakTingDD.TabStop = False
        '
        'PictureBoxKhngBwngWaiJorn
        '
        Me.PictureBoxKhngBwngWaiJorn.Location = New System.Drawing.Point(299, 455)
        Me.PictureBoxKhngBwngWaiJorn.Name = "PictureBoxKhngBwngWaiJorn"
        Me.PictureBoxKhngBwngWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhngBwngWaiJorn.TabIndex = 701
        Me.PictureBoxKhngBwngWaiJorn.TabStop = False
        '
        'PictureBoxKawSawaYearJorn
        '
        Me.PictureBoxKawSawaYearJorn.Location = New System.Drawing.Point(365, 515)
        Me.PictureBoxKawSawaYearJorn.Name = "PictureBoxKawSawaYearJorn"
        Me.PictureBoxKawSawaYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKawSawaYearJorn.TabIndex = 700
        Me.PictureBoxKawSawaYearJorn.TabStop = False
        '
        'PictureBoxXeiYabeDD
        '
        Me.PictureBoxXeiYabeDD.Location = New System.Drawing.Point(111, 305)
        Me.PictureBoxXeiYabeDD.Name = "PictureBoxXeiYabeDD"
        Me.PictureBoxXeiYabeDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXeiYabeDD.TabIndex = 640
        Me.PictureBoxXeiYabeDD.TabStop = False
        '
        'PictureBoxKowSingYearJorn
        '
        Me.PictureBoxKowSingYearJorn.Location = New System.Drawing.Point(365, 485)
        Me.PictureBoxKowSingYearJorn.Name = "PictureBoxKowSingYearJorn"
        Me.PictureBoxKowSingYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKowSingYearJorn.TabIndex = 699
        Me.PictureBoxKowSingYearJorn.TabStop = False
        '
        'PictureBoxHakTingTT
        '
        Me.PictureBoxHakTingTT.Location = New System.Drawing.Point(50, 245)
        Me.PictureBoxHakTingTT.Name = "PictureBoxHakTingTT"
        Me.PictureBoxHakTingTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHakTingTT.TabIndex = 641
        Me.PictureBoxHakTingTT.TabStop = False
        '
        'PictureBoxKhngBwngYearJorn
        '
        Me.PictureBoxKhngBwngYearJorn.Location = New System.Drawing.Point(365, 455)
        Me.PictureBoxKhngBwngYearJorn.Name = "PictureBoxKhngBwngYearJorn"
        Me.PictureBoxKhngBwngYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhngBwngYearJorn.TabIndex = 698
        Me.PictureBoxKhngBwngYearJorn.TabStop = False
        '
        'PictureBoxKawSawaMonthJorn
        '
        Me.PictureBoxKawSawaMonthJorn.Location = New System.Drawing.Point(431, 515)
        Me.PictureBoxKawSawaMonthJorn.Name = "PictureBoxKawSawaMonthJorn"
        Me.PictureBoxKawSawaMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKawSawaMonthJorn.TabIndex = 697
        Me.PictureBoxKawSawaMonthJorn.TabStop = False
        '
        'PictureBoxXeiYabeTT
        '
        Me.PictureBoxXeiYabeTT.Location = New System.Drawing.Point(50, 305)
        Me.PictureBoxXeiYabeTT.Name = "PictureBoxXeiYabeTT"
        Me.PictureBoxXeiYabeTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXeiYabeTT.TabIndex = 643
        Me.PictureBoxXeiYabeTT.TabStop = False
        '
        'PictureBoxKowSingMonthJorn
        '
        Me.PictureBoxKowSingMonthJorn.Location = New System.Drawing.Point(431, 485)
        Me.PictureBoxKowSingMonthJorn.Name = "PictureBoxKowSingMonthJorn"
        Me.PictureBoxKowSingMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKowSingMonthJorn.TabIndex = 696
        Me.PictureBoxKowSingMonthJorn.TabStop = False
        '
    End Sub

End Class
