Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Me.LabelTheiyngXuy1.TabIndex = 473
        Me.LabelTheiyngXuy1.Text = "ราศีเทียงอุย" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( หมอเทพ )"
        Me.LabelTheiyngXuy1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXaKarKhxngXwaywa24
        '
        Me.LabelXaKarKhxngXwaywa24.AutoSize = True
        Me.LabelXaKarKhxngXwaywa24.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa24.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa24.Location = New System.Drawing.Point(300, 592)
        Me.LabelXaKarKhxngXwaywa24.Name = "LabelXaKarKhxngXwaywa24"
        Me.LabelXaKarKhxngXwaywa24.Size = New System.Drawing.Size(111, 18)
        Me.LabelXaKarKhxngXwaywa24.TabIndex = 101
        Me.LabelXaKarKhxngXwaywa24.Text = "ธาตุไฟถูกทำลาย"
        '
        'LabelXaKarKhxngXwaywa3
        '
        Me.LabelXaKarKhxngXwaywa3.AutoSize = True
        Me.LabelXaKarKhxngXwaywa3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa3.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa3.Location = New System.Drawing.Point(186, 615)
        Me.LabelXaKarKhxngXwaywa3.Name = "LabelXaKarKhxngXwaywa3"
        Me.LabelXaKarKhxngXwaywa3.Size = New System.Drawing.Size(36, 18)
        Me.LabelXaKarKhxngXwaywa3.TabIndex = 102
        Me.LabelXaKarKhxngXwaywa3.Text = "ม้าม"
        '
        'LabelRasiKabRangKayWaiJorn
        '
        Me.LabelRasiKabRangKayWaiJorn.AutoSize = True
        Me.LabelRasiKabRangKayWaiJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayWaiJorn.ForeColor = System.Drawing.Color.Black
        Me.LabelRasiKabRangKayWaiJorn.Location = New System.Drawing.Point(62, 283)
        Me.LabelRasiKabRangKayWaiJorn.Name = "LabelRasiKabRangKayWaiJorn"
        Me.LabelRasiKabRangKayWaiJorn.Size = New System.Drawing.Size(38, 18)
        Me.LabelRasiKabRangKayWaiJorn.TabIndex = 204
        Me.LabelRasiKabRangKayWaiJorn.Text = "วัยจร"
        '
        'LabelXaKarKhxngXwaywa31
        '
        Me.LabelXaKarKhxngXwaywa31.AutoSize = True
        Me.LabelXaKarKhxngXwaywa31.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa31.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa31.Location = New System.Drawing.Point(233, 615)
        Me.LabelXaKarKhxngXwaywa31.Name = "LabelXaKarKhxngXwaywa31"
        Me.LabelXaKarKhxngXwaywa31.Size = New System.Drawing.Size(46, 18)
        Me.LabelXaKarKhxngXwaywa31.TabIndex = 103
        Me.LabelXaKarKhxngXwaywa31.Text = "อาการ"
        '
        'LabelRasiKabRangKayYearJorn
        '
        Me.LabelRasiKabRangKayYearJorn.AutoSize = True
        Me.LabelRasiKabRangKayYearJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYearJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasiKabRangKayYearJorn.Location = New System.Drawing.Point(161, 283)
        Me.LabelRasiKabRangKayYearJorn.Name = "LabelRasiKabRangKayYearJorn"
        Me.LabelRasiKabRangKayYearJorn.Size = New System.Drawing.Size(31, 18)
        Me.LabelRasiKabRangKayYearJorn.TabIndex = 203
        Me.LabelRasiKabRangKayYearJorn.Text = "ปีจร"
        '
        'LabelXaKarKhxngXwaywa32
        '
        Me.LabelXaKarKhxngXwaywa32.AutoSize = True
        Me.LabelXaKarKhxngXwaywa32.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa32.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa32.Location = New System.Drawing.Point(300, 615)
        Me.LabelXaKarKhxngXwaywa32.Name = "LabelXaKarKhxngXwaywa32"
        Me.LabelXaKarKhxngXwaywa32.Size = New System.Drawing.Size(405, 18)
        Me.LabelXaKarKhxngXwaywa32.TabIndex = 104
        Me.LabelXaKarKhxngXwaywa32.Text = "การบวม ขาบวม ตัวเหลือง บวม มีกลิ่นปาก กระเพาะปั่นป่วน ป่วยไข้"
        '
        'LabelRasiKabRangKayLNJorn
        '
        Me.LabelRasiKabRangKayLNJorn.AutoSize = True
        Me.LabelRasiKabRangKayLNJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLNJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasiKabRangKayLNJorn.Location = New System.Drawing.Point(352, 283)
        Me.LabelRasiKabRangKayLNJorn.Name = "LabelRasiKabRangKayLNJorn"
        Me.LabelRasiKabRangKayLNJorn.Size = New System.Drawing.Size(56, 18)
        Me.LabelRasiKabRangKayLNJorn.TabIndex = 202
        Me.LabelRasiKabRangKayLNJorn.Text = "ลัคนาจร"
        '
        'LabelXaKarKhxngXwaywa33
        '
        Me.LabelXaKarKhxngXwaywa33.AutoSize = True
        Me.LabelXaKarKhxngXwaywa33.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa33.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa33.Location = New System.Drawing.Point(233, 637)
        Me.LabelXaKarKhxngXwaywa33.Name = "LabelXaKarKhxngXwaywa33"
        Me.LabelXaKarKhxngXwaywa33.Size = New System.Drawing.Size(55, 18)
        Me.LabelXaKarKhxngXwaywa33.TabIndex = 105
        Me.LabelXaKarKhxngXwaywa33.Text = "เกิดจาก"
        '
        'LabelRasiKabRangKayMonthJorn
        '
        Me.LabelRasiKabRangKayMonthJorn.AutoSize = True
        Me.LabelRasiKabRangKayMonthJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMonthJorn.ForeColor = System.Drawing.Color.Black
        Me.LabelRasiKabRangKayMonthJorn.Location = New System.Drawing.Point(244, 283)
        Me.LabelRasiKabRangKayMonthJorn.Name = "LabelRasiKabRangKayMonthJorn"
        Me.LabelRasiKabRangKayMonthJorn.Size = New System.Drawing.Size(54, 18)
        Me.LabelRasiKabRangKayMonthJorn.TabIndex = 201
        Me.LabelRasiKabRangKayMonthJorn.Text = "เดือนจร"
        '
        'LabelXaKarKhxngXwaywa34
        '
        Me.LabelXaKarKhxngXwaywa34.AutoSize = True
        Me.LabelXaKarKhxngXwaywa34.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa34.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa34.Location = New System.Drawing.Point(300, 637)
        Me.LabelXaKarKhxngXwaywa34.Name = "LabelXaKarKhxngXwaywa34"
        Me.LabelXaKarKhxngXwaywa34.Size = New System.Drawing.Size(111, 18)
        Me.LabelXaKarKhxngXwaywa34.TabIndex = 106
        Me.LabelXaKarKhxngXwaywa34.Text = "ธาตุดินถูกทำลาย"
        '
        'LabelRasiKabRangKayLS
        '
        Me.LabelRasiKabRangKayLS.AutoSize = True
        Me.LabelRasiKabRangKayLS.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLS.ForeColor = System.Drawing.Color.Black
        Me.LabelRasiKabRangKayLS.Location = New System.Drawing.Point(37, 62)
        Me.LabelRasiKabRangKayLS.Name = "LabelRasiKabRangKayLS"
        Me.LabelRasiKabRangKayLS.Size = New System.Drawing.Size(88, 18)
        Me.LabelRasiKabRangKayLS.TabIndex = 200
        Me.LabelRasiKabRangKayLS.Text = "ลัคนาสมบูรณ์"
        '
        'LabelXaKarKhxngXwaywa4
        '
        Me.LabelXaKarKhxngXwaywa4.AutoSize = True
        Me.LabelXaKarKhxngXwaywa4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa4.Location = New System.Drawing.Point(186, 660)
        Me.LabelXaKarKhxngXwaywa4.Name = "LabelXaKarKhxngXwaywa4"
        Me.LabelXaKarKhxngXwaywa4.Size = New System.Drawing.Size(38, 18)
        Me.LabelXaKarKhxngXwaywa4.TabIndex = 107
        Me.LabelXaKarKhxngXwaywa4.Text = "ปอด"
        '
        'LabelRasiKabRangKayPT
        '
        Me.LabelRasiKabRangKayPT.AutoSize = True
        Me.LabelRasiKabRangKayPT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayPT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasiKabRangKayPT.Location = New System.Drawing.Point(150, 62)
        Me.LabelRasiKabRangKayPT.Name = "LabelRasiKabRangKayPT"
        Me.LabelRasiKabRangKayPT.Size = New System.Drawing.Size(52, 18)
        Me.LabelRasiKabRangKayPT.TabIndex = 199
        Me.LabelRasiKabRangKayPT.Text = "ปฏิสนธิ"
        '
        'LabelXaKarKhxngXwaywa41
        '
        Me.LabelXaKarKhxngXwaywa41.AutoSize = True
        Me.LabelXaKarKhxngXwaywa41.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa41.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa41.Location = New System.Drawing.Point(233, 660)
        Me.LabelXaKarKhxngXwaywa41.Name = "LabelXaKarKhxngXwaywa41"
        Me.LabelXaKarKhxngXwaywa41.Size = New System.Drawing.Size(46, 18)
        Me.LabelXaKarKhxngXwaywa41.TabIndex = 108
        Me.LabelXaKarKhxngXwaywa41.Text = "อาการ"
        '
        'LabelRasiKabRangKayLN
        '
        Me.LabelRasiKabRangKayLN.AutoSize = True
        Me.LabelRasiKabRangKayLN.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLN.ForeColor = System.Drawing.Color.Black
        Me.LabelRasiKabRangKayLN.Location = New System.Drawing.Point(250, 62)
        Me.LabelRasiKabRangKayLN.Name = "LabelRasiKabRangKayLN"
        Me.LabelRasiKabRangKayLN.Size = New System.Drawing.Size(42, 18)
        Me.LabelRasiKabRangKayLN.TabIndex = 198
        Me.LabelRasiKabRangKayLN.Text = "ลัคนา"
        '
        'LabelXaKarKhxngXwaywa42
        '
        Me.LabelXaKarKhxngXwaywa42.AutoSize = True
        Me.LabelXaKarKhxngXwaywa42.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa42.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa42.Location = New System.Drawing.Point(300, 660)
        Me.LabelXaKarKhxngXwaywa42.Name = "LabelXaKarKhxngXwaywa42"
        Me.LabelXaKarKhxngXwaywa42.Size = New System.Drawing.Size(202, 18)
        Me.LabelXaKarKhxngXwaywa42.TabIndex = 109
        Me.LabelXaKarKhxngXwaywa42.Text = "คัดจมูก เสียงผิดเพี้ยน ไอ อึดอัด"
        '
        'LabelRasiKabRangKayTT
        '
        Me.LabelRasiKabRangKayTT.AutoSize = True
        Me.LabelRasiKabRangKayTT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayTT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasiKabRangKayTT.Location = New System.Drawing.Point(352, 62)
        Me.LabelRasiKabRangKayTT.Name = "LabelRasiKabRangKayTT"
        Me.LabelRasiKabRangKayTT.Size = New System.Drawing.Size(56, 18)
        Me.LabelRasiKabRangKayTT.TabIndex = 197
        Me.LabelRasiKabRangKayTT.Text = "ยามเกิด"
        '
        'LabelXaKarKhxngXwaywa43
        '
        Me.LabelXaKarKhxngXwaywa43.AutoSize = True
        Me.LabelXaKarKhxngXwaywa43.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa43.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa43.Location = New System.Drawing.Point(233, 682)
        Me.LabelXaKarKhxngXwaywa43.Name = "LabelXaKarKhxngXwaywa43"
        Me.LabelXaKarKhxngXwaywa43.Size = New System.Drawing.Size(55, 18)
        Me.LabelXaKarKhxngXwaywa43.TabIndex = 110
        Me.LabelXaKarKhxngXwaywa43.Text = "เกิดจาก"
        '
        'LabelRasiKabRangKayDD
        '
        Me.LabelRasiKabRangKayDD.AutoSize = True
        Me.LabelRasiKabRangKayDD.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayDD.ForeColor = System.Drawing.Color.Black
        Me.LabelRasiKabRangKayDD.Location = New System.Drawing.Point(452, 62)
        Me.LabelRasiKabRangKayDD.Name = "LabelRasiKabRangKayDD"
        Me.LabelRasiKabRangKayDD.Size = New System.Drawing.Size(47, 18)
        Me.LabelRasiKabRangKayDD.TabIndex = 196
        Me.LabelRasiKabRangKayDD.Text = "วันเกิด"
        '
        'LabelXaKarKhxngXwaywa44
        '
        Me.LabelXaKarKhxngXwaywa44.AutoSize = True
        Me.LabelXaKarKhxngXwaywa44.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa44.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelXaKarKhxngXwaywa44.Location = New System.Drawing.Point(300, 682)
        Me.LabelXaKarKhxngXwaywa44.Name = "LabelXaKarKhxngXwaywa44"
        Me.LabelXaKarKhxngXwaywa44.Size = New System.Drawing.Size(120, 18)
        Me.LabelXaKarKhxngXwaywa44.TabIndex = 111
        Me.LabelXaKarKhxngXwaywa44.Text = "ธาตุทองถูกทำลาย"
        '
        'LabelRasiKabRangKayMM
        '
        Me.LabelRasiKabRangKayMM.AutoSize = True
        Me.LabelRasiKabRangKayMM.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasiKabRangKayMM.Location = New System.Drawing.Point(539, 62)
        Me.LabelRasiKabRangKayMM.Name = "LabelRasiKabRangKayMM"
        Me.LabelRasiKabRangKayMM.Size = New System.Drawing.Size(63, 18)
        Me.LabelRasiKabRangKayMM.TabIndex = 195
        Me.LabelRasiKabRangKayMM.Text = "เดือนเกิด"
        '
        'LabelXaKarKhxngXwaywa5
        '
        Me.LabelXaKarKhxngXwaywa5.AutoSize = True
        Me.LabelXaKarKhxngXwaywa5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa5.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa5.Location = New System.Drawing.Point(186, 705)
        Me.LabelXaKarKhxngXwaywa5.Name = "LabelXaKarKhxngXwaywa5"
        Me.LabelXaKarKhxngXwaywa5.Size = New System.Drawing.Size(26, 18)
        Me.LabelXaKarKhxngXwaywa5.TabIndex = 112
        Me.LabelXaKarKhxngXwaywa5.Text = "ไต"
        '
        'LabelRasiKabRangKayYY
        '
        Me.LabelRasiKabRangKayYY.AutoSize = True
        Me.LabelRasiKabRangKayYY.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYY.ForeColor = System.Drawing.Color.Black
        Me.LabelRasiKabRangKayYY.Location = New System.Drawing.Point(645, 62)
        Me.LabelRasiKabRangKayYY.Name = "LabelRasiKabRangKayYY"
        Me.LabelRasiKabRangKayYY.Size = New System.Drawing.Size(40, 18)
        Me.LabelRasiKabRangKayYY.TabIndex = 194
        Me.LabelRasiKabRangKayYY.Text = "ปีเกิด"
        '
        'LabelXaKarKhxngXwaywa51
        '
        Me.LabelXaKarKhxngXwaywa51.AutoSize = True
        Me.LabelXaKarKhxngXwaywa51.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa51.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa51.Location = New System.Drawing.Point(233, 705)
        Me.LabelXaKarKhxngXwaywa51.Name = "LabelXaKarKhxngXwaywa51"
        Me.LabelXaKarKhxngXwaywa51.Size = New System.Drawing.Size(46, 18)
        Me.LabelXaKarKhxngXwaywa51.TabIndex = 113
        Me.LabelXaKarKhxngXwaywa51.Text = "อาการ"
        '
        'LabelRasiKabRangKayWaiJornLang2
        '
        Me.LabelRasiKabRangKayWaiJornLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayWaiJornLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayWaiJornLang2.Location = New System.Drawing.Point(39, 463)
        Me.LabelRasiKabRangKayWaiJornLang2.Name = "LabelRasiKabRangKayWaiJornLang2"
        Me.LabelRasiKabRangKayWaiJornLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayWaiJornLang2.TabIndex = 193
        Me.LabelRasiKabRangKayWaiJornLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayWaiJornLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXaKarKhxngXwaywa52
        '
        Me.LabelXaKarKhxngXwaywa52.AutoSize = True
        Me.LabelXaKarKhxngXwaywa52.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa52.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa52.Location = New System.Drawing.Point(300, 705)
        Me.LabelXaKarKhxngXwaywa52.Name = "LabelXaKarKhxngXwaywa52"
        Me.LabelXaKarKhxngXwaywa52.Size = New System.Drawing.Size(272, 18)
        Me.LabelXaKarKhxngXwaywa52.TabIndex = 114
        Me.LabelXaKarKhxngXwaywa52.Text = "หญิงตกขาว ถ่ายท้อง หนาว ๆ ร้อน ๆ อัณฑะ"
        '
        'LabelRasiKabRangKayYearJornLang2
        '
        Me.LabelRasiKabRangKayYearJornLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYearJornLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayYearJornLang2.Location = New System.Drawing.Point(134, 463)
        Me.LabelRasiKabRangKayYearJornLang2.Name = "LabelRasiKabRangKayYearJornLang2"
        Me.LabelRasiKabRangKayYearJornLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayYearJornLang2.TabIndex = 192
        Me.LabelRasiKabRangKayYearJornLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayYearJornLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXaKarKhxngXwaywa53
        '
        Me.LabelXaKarKhxngXwaywa53.AutoSize = True
        Me.LabelXaKarKhxngXwaywa53.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa53.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa53.Location = New System.Drawing.Point(233, 727)
        Me.LabelXaKarKhxngXwaywa53.Name = "LabelXaKarKhxngXwaywa53"
        Me.LabelXaKarKhxngXwaywa53.Size = New System.Drawing.Size(55, 18)
        Me.LabelXaKarKhxngXwaywa53.TabIndex = 115
        Me.LabelXaKarKhxngXwaywa53.Text = "เกิดจาก"
        '
        'LabelRasiKabRangKayLNJornLang2
        '
        Me.LabelRasiKabRangKayLNJornLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLNJornLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLNJornLang2.Location = New System.Drawing.Point(338, 463)
        Me.LabelRasiKabRangKayLNJornLang2.Name = "LabelRasiKabRangKayLNJornLang2"
        Me.LabelRasiKabRangKayLNJornLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLNJornLang2.TabIndex = 191
        Me.LabelRasiKabRangKayLNJornLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLNJornLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXaKarKhxngXwaywa54
        '
        Me.LabelXaKarKhxngXwaywa54.AutoSize = True
        Me.LabelXaKarKhxngXwaywa54.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXaKarKhxngXwaywa54.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelXaKarKhxngXwaywa54.Location = New System.Drawing.Point(300, 727)
        Me.LabelXaKarKhxngXwaywa54.Name = "LabelXaKarKhxngXwaywa54"
        Me.LabelXaKarKhxngXwaywa54.Size = New System.Drawing.Size(109, 18)
        Me.LabelXaKarKhxngXwaywa54.TabIndex = 116
        Me.LabelXaKarKhxngXwaywa54.Text = "ธาตุน้ำถูกทำลาย"
        '
        'LabelRasiKabRangKayMonthJornLang2
        '
        Me.LabelRasiKabRangKayMonthJornLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMonthJornLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayMonthJornLang2.Location = New System.Drawing.Point(229, 463)
        Me.LabelRasiKabRangKayMonthJornLang2.Name = "LabelRasiKabRangKayMonthJornLang2"
        Me.LabelRasiKabRangKayMonthJornLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayMonthJornLang2.TabIndex = 190
        Me.LabelRasiKabRangKayMonthJornLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayMonthJornLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayYYBon
        '
        Me.PictureBoxRaSiKabRangKayYYBon.Location = New System.Drawing.Point(652, 145)
        Me.PictureBoxRaSiKabRangKayYYBon.Name = "PictureBoxRaSiKabRangKayYYBon"
        Me.PictureBoxRaSiKabRangKayYYBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayYYBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayYYBon.TabIndex = 118
        Me.PictureBoxRaSiKabRangKayYYBon.TabStop = False
        '
        'LabelRasiKabRangKayWaiJornLang1
        '
        Me.LabelRasiKabRangKayWaiJornLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayWaiJornLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayWaiJornLang1.Location = New System.Drawing.Point(39, 435)
        Me.LabelRasiKabRangKayWaiJornLang1.Name = "LabelRasiKabRangKayWaiJornLang1"
        Me.LabelRasiKabRangKayWaiJornLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayWaiJornLang1.TabIndex = 189
        Me.LabelRasiKabRangKayWaiJornLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayWaiJornLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayMMBon
        '
        Me.PictureBoxRaSiKabRangKayMMBon.Location = New System.Drawing.Point(557, 145)
        Me.PictureBoxRaSiKabRangKayMMBon.Name = "PictureBoxRaSiKabRangKayMMBon"
        Me.PictureBoxRaSiKabRangKayMMBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayMMBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayMMBon.TabIndex = 119
        Me.PictureBoxRaSiKabRangKayMMBon.TabStop = False
        '
        'LabelRasiKabRangKayYearJornLang1
        '
        Me.LabelRasiKabRangKayYearJornLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYearJornLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayYearJornLang1.Location = New System.Drawing.Point(134, 435)
        Me.LabelRasiKabRangKayYearJornLang1.Name = "LabelRasiKabRangKayYearJornLang1"
        Me.LabelRasiKabRangKayYearJornLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayYearJornLang1.TabIndex = 188
        Me.LabelRasiKabRangKayYearJornLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayYearJornLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayDDBon
        '
        Me.PictureBoxRaSiKabRangKayDDBon.Location = New System.Drawing.Point(462, 145)
        Me.PictureBoxRaSiKabRangKayDDBon.Name = "PictureBoxRaSiKabRangKayDDBon"
        Me.PictureBoxRaSiKabRangKayDDBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayDDBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayDDBon.TabIndex = 120
        Me.PictureBoxRaSiKabRangKayDDBon.TabStop = False
        '
        'LabelRasiKabRangKayLNJornLang1
        '
        Me.LabelRasiKabRangKayLNJornLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLNJornLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLNJornLang1.Location = New System.Drawing.Point(338, 435)
        Me.LabelRasiKabRangKayLNJornLang1.Name = "LabelRasiKabRangKayLNJornLang1"
        Me.LabelRasiKabRangKayLNJornLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLNJornLang1.TabIndex = 187
        Me.LabelRasiKabRangKayLNJornLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLNJornLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayTTBon
        '
        Me.PictureBoxRaSiKabRangKayTTBon.Location = New System.Drawing.Point(367, 145)
        Me.PictureBoxRaSiKabRangKayTTBon.Name = "PictureBoxRaSiKabRangKayTTBon"
        Me.PictureBoxRaSiKabRangKayTTBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayTTBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayTTBon.TabIndex = 121
        Me.PictureBoxRaSiKabRangKayTTBon.TabStop = False
        '
        'LabelRasiKabRangKayMonthJornLang1
        '
        Me.LabelRasiKabRangKayMonthJornLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMonthJornLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayMonthJornLang1.Location = New System.Drawing.Point(229, 435)
        Me.LabelRasiKabRangKayMonthJornLang1.Name = "LabelRasiKabRangKayMonthJornLang1"
        Me.LabelRasiKabRangKayMonthJornLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayMonthJornLang1.TabIndex = 186
        Me.LabelRasiKabRangKayMonthJornLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayMonthJornLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayPTBon
        '
        Me.PictureBoxRaSiKabRangKayPTBon.Location = New System.Drawing.Point(163, 145)
        Me.PictureBoxRaSiKabRangKayPTBon.Name = "PictureBoxRaSiKabRangKayPTBon"
        Me.PictureBoxRaSiKabRangKayPTBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayPTBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayPTBon.TabIndex = 122
        Me.PictureBoxRaSiKabRangKayPTBon.TabStop = False
        '
        'LabelRasiKabRangKayWaiJornBon2
        '
        Me.LabelRasiKabRangKayWaiJornBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayWaiJornBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayWaiJornBon2.Location = New System.Drawing.Point(39, 339)
        Me.LabelRasiKabRangKayWaiJornBon2.Name = "LabelRasiKabRangKayWaiJornBon2"
        Me.LabelRasiKabRangKayWaiJornBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayWaiJornBon2.TabIndex = 185
        Me.LabelRasiKabRangKayWaiJornBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayWaiJornBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayLNBon
        '
        Me.PictureBoxRaSiKabRangKayLNBon.Location = New System.Drawing.Point(258, 145)
        Me.PictureBoxRaSiKabRangKayLNBon.Name = "PictureBoxRaSiKabRangKayLNBon"
        Me.PictureBoxRaSiKabRangKayLNBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayLNBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayLNBon.TabIndex = 123
        Me.PictureBoxRaSiKabRangKayLNBon.TabStop = False
        '
        'LabelRasiKabRangKayYearJornBon2
        '
        Me.LabelRasiKabRangKayYearJornBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYearJornBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayYearJornBon2.Location = New System.Drawing.Point(134, 339)
        Me.LabelRasiKabRangKayYearJornBon2.Name = "LabelRasiKabRangKayYearJornBon2"
        Me.LabelRasiKabRangKayYearJornBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayYearJornBon2.TabIndex = 184
        Me.LabelRasiKabRangKayYearJornBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayYearJornBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayLSBon
        '
        Me.PictureBoxRaSiKabRangKayLSBon.Location = New System.Drawing.Point(68, 145)
        Me.PictureBoxRaSiKabRangKayLSBon.Name = "PictureBoxRaSiKabRangKayLSBon"
        Me.PictureBoxRaSiKabRangKayLSBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayLSBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayLSBon.TabIndex = 124
        Me.PictureBoxRaSiKabRangKayLSBon.TabStop = False
        '
        'LabelRasiKabRangKayLNJornBon2
        '
        Me.LabelRasiKabRangKayLNJornBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLNJornBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLNJornBon2.Location = New System.Drawing.Point(338, 339)
        Me.LabelRasiKabRangKayLNJornBon2.Name = "LabelRasiKabRangKayLNJornBon2"
        Me.LabelRasiKabRangKayLNJornBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLNJornBon2.TabIndex = 183
        Me.LabelRasiKabRangKayLNJornBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLNJornBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayYYLang
        '
        Me.PictureBoxRaSiKabRangKayYYLang.Location = New System.Drawing.Point(652, 179)
        Me.PictureBoxRaSiKabRangKayYYLang.Name = "PictureBoxRaSiKabRangKayYYLang"
        Me.PictureBoxRaSiKabRangKayYYLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayYYLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayYYLang.TabIndex = 125
        Me.PictureBoxRaSiKabRangKayYYLang.TabStop = False
        '
        'LabelRasiKabRangKayMonthJornBon2
        '
        Me.LabelRasiKabRangKayMonthJornBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMonthJornBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayMonthJornBon2.Location = New System.Drawing.Point(229, 339)
        Me.LabelRasiKabRangKayMonthJornBon2.Name = "LabelRasiKabRangKayMonthJornBon2"
        Me.LabelRasiKabRangKayMonthJornBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayMonthJornBon2.TabIndex = 182
        Me.LabelRasiKabRangKayMonthJornBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayMonthJornBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayMMLang
        '
        Me.PictureBoxRaSiKabRangKayMMLang.Location = New System.Drawing.Point(557, 179)
        Me.PictureBoxRaSiKabRangKayMMLang.Name = "PictureBoxRaSiKabRangKayMMLang"
        Me.PictureBoxRaSiKabRangKayMMLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayMMLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayMMLang.TabIndex = 126
        Me.PictureBoxRaSiKabRangKayMMLang.TabStop = False
        '
        'LabelRasiKabRangKayWaiJornBon1
        '
        Me.LabelRasiKabRangKayWaiJornBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayWaiJornBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayWaiJornBon1.Location = New System.Drawing.Point(39, 311)
        Me.LabelRasiKabRangKayWaiJornBon1.Name = "LabelRasiKabRangKayWaiJornBon1"
        Me.LabelRasiKabRangKayWaiJornBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayWaiJornBon1.TabIndex = 181
        Me.LabelRasiKabRangKayWaiJornBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayWaiJornBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayDDLang
        '
        Me.PictureBoxRaSiKabRangKayDDLang.Location = New System.Drawing.Point(462, 179)
        Me.PictureBoxRaSiKabRangKayDDLang.Name = "PictureBoxRaSiKabRangKayDDLang"
        Me.PictureBoxRaSiKabRangKayDDLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayDDLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayDDLang.TabIndex = 127
        Me.PictureBoxRaSiKabRangKayDDLang.TabStop = False
        '
        'LabelRasiKabRangKayYearJornBon1
        '
        Me.LabelRasiKabRangKayYearJornBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYearJornBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayYearJornBon1.Location = New System.Drawing.Point(134, 311)
        Me.LabelRasiKabRangKayYearJornBon1.Name = "LabelRasiKabRangKayYearJornBon1"
        Me.LabelRasiKabRangKayYearJornBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayYearJornBon1.TabIndex = 180
        Me.LabelRasiKabRangKayYearJornBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayYearJornBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayTTLang
        '
        Me.PictureBoxRaSiKabRangKayTTLang.Location = New System.Drawing.Point(367, 179)
        Me.PictureBoxRaSiKabRangKayTTLang.Name = "PictureBoxRaSiKabRangKayTTLang"
        Me.PictureBoxRaSiKabRangKayTTLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayTTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayTTLang.TabIndex = 128
        Me.PictureBoxRaSiKabRangKayTTLang.TabStop = False
        '
        'LabelRasiKabRangKayLNJornBon1
        '
        Me.LabelRasiKabRangKayLNJornBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLNJornBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLNJornBon1.Location = New System.Drawing.Point(338, 311)
        Me.LabelRasiKabRangKayLNJornBon1.Name = "LabelRasiKabRangKayLNJornBon1"
        Me.LabelRasiKabRangKayLNJornBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLNJornBon1.TabIndex = 179
        Me.LabelRasiKabRangKayLNJornBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLNJornBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayLNLang
        '
        Me.PictureBoxRaSiKabRangKayLNLang.Location = New System.Drawing.Point(258, 179)
        Me.PictureBoxRaSiKabRangKayLNLang.Name = "PictureBoxRaSiKabRangKayLNLang"
        Me.PictureBoxRaSiKabRangKayLNLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayLNLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayLNLang.TabIndex = 129
        Me.PictureBoxRaSiKabRangKayLNLang.TabStop = False
        '
        'LabelRasiKabRangKayMonthJornBon1
        '
        Me.LabelRasiKabRangKayMonthJornBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMonthJornBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayMonthJornBon1.Location = New System.Drawing.Point(229, 311)
        Me.LabelRasiKabRangKayMonthJornBon1.Name = "LabelRasiKabRangKayMonthJornBon1"
        Me.LabelRasiKabRangKayMonthJornBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayMonthJornBon1.TabIndex = 178
        Me.LabelRasiKabRangKayMonthJornBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayMonthJornBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayPTLang
        '
        Me.PictureBoxRaSiKabRangKayPTLang.Location = New System.Drawing.Point(163, 179)
        Me.PictureBoxRaSiKabRangKayPTLang.Name = "PictureBoxRaSiKabRangKayPTLang"
        Me.PictureBoxRaSiKabRangKayPTLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayPTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayPTLang.TabIndex = 130
        Me.PictureBoxRaSiKabRangKayPTLang.TabStop = False
        '
        'PictureBoxRaSiKabRangKayYearJornLang
        '
        Me.PictureBoxRaSiKabRangKayYearJornLang.Location = New System.Drawing.Point(163, 400)
        Me.PictureBoxRaSiKabRangKayYearJornLang.Name = "PictureBoxRaSiKabRangKayYearJornLang"
        Me.PictureBoxRaSiKabRangKayYearJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayYearJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayYearJornLang.TabIndex = 176
        Me.PictureBoxRaSiKabRangKayYearJornLang.TabStop = False
        '
        'PictureBoxRaSiKabRangKayLSLang
        '
        Me.PictureBoxRaSiKabRangKayLSLang.Location = New System.Drawing.Point(68, 179)
        Me.PictureBoxRaSiKabRangKayLSLang.Name = "PictureBoxRaSiKabRangKayLSLang"
        Me.PictureBoxRaSiKabRangKayLSLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayLSLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayLSLang.TabIndex = 131
        Me.PictureBoxRaSiKabRangKayLSLang.TabStop = False
        '
        'PictureBoxRaSiKabRangKayLNJornLang
        '
        Me.PictureBoxRaSiKabRangKayLNJornLang.Location = New System.Drawing.Point(367, 400)
        Me.PictureBoxRaSiKabRangKayLNJornLang.Name = "PictureBoxRaSiKabRangKayLNJornLang"
        Me.PictureBoxRaSiKabRangKayLNJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayLNJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayLNJornLang.TabIndex = 175
        Me.PictureBoxRaSiKabRangKayLNJornLang.TabStop = False
        '
        'PictureBoxRaSiKabRangKayWaiJornLang
        '
        Me.PictureBoxRaSiKabRangKayWaiJornLang.Location = New System.Drawing.Point(68, 400)
        Me.PictureBoxRaSiKabRangKayWaiJornLang.Name = "PictureBoxRaSiKabRangKayWaiJornLang"
        Me.PictureBoxRaSiKabRangKayWaiJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayWaiJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayWaiJornLang.TabIndex = 132
        Me.PictureBoxRaSiKabRangKayWaiJornLang.TabStop = False
        '
        'PictureBoxRaSiKabRangKayMonthJornLang
        '
        Me.PictureBoxRaSiKabRangKayMonthJornLang.Location = New System.Drawing.Point(258, 400)
        Me.PictureBoxRaSiKabRangKayMonthJornLang.Name = "PictureBoxRaSiKabRangKayMonthJornLang"
        Me.PictureBoxRaSiKabRangKayMonthJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayMonthJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayMonthJornLang.TabIndex = 174
        Me.PictureBoxRaSiKabRangKayMonthJornLang.TabStop = False
        '
        'PictureBoxRaSiKabRangKayWaiJornBon
        '
        Me.PictureBoxRaSiKabRangKayWaiJornBon.Location = New System.Drawing.Point(68, 366)
        Me.PictureBoxRaSiKabRangKayWaiJornBon.Name = "PictureBoxRaSiKabRangKayWaiJornBon"
        Me.PictureBoxRaSiKabRangKayWaiJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayWaiJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayWaiJornBon.TabIndex = 133
        Me.PictureBoxRaSiKabRangKayWaiJornBon.TabStop = False
        '
        'PictureBoxRaSiKabRangKayYearJornBon
        '
        Me.PictureBoxRaSiKabRangKayYearJornBon.Location = New System.Drawing.Point(163, 366)
        Me.PictureBoxRaSiKabRangKayYearJornBon.Name = "PictureBoxRaSiKabRangKayYearJornBon"
        Me.PictureBoxRaSiKabRangKayYearJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayYearJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayYearJornBon.TabIndex = 172
        Me.PictureBoxRaSiKabRangKayYearJornBon.TabStop = False
        '
        'LabelRasiKabRangKayBonLang
        '
        Me.LabelRasiKabRangKayBonLang.AutoSize = True
        Me.LabelRasiKabRangKayBonLang.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayBonLang.ForeColor = System.Drawing.Color.Blue
        Me.LabelRasiKabRangKayBonLang.Location = New System.Drawing.Point(34, 29)
        Me.LabelRasiKabRangKayBonLang.Name = "LabelRasiKabRangKayBonLang"
        Me.LabelRasiKabRangKayBonLang.Size = New System.Drawing.Size(378, 23)
        Me.LabelRasiKabRangKayBonLang.TabIndex = 140
        Me.LabelRasiKabRangKayBonLang.Text = "บทบาทของราศีที่เกี่ยวกับร่างกายและอวัยวะ"
        '
        'PictureBoxRaSiKabRangKayLNJornBon
        '
        Me.PictureBoxRaSiKabRangKayLNJornBon.Location = New System.Drawing.Point(367, 366)
        Me.PictureBoxRaSiKabRangKayLNJornBon.Name = "PictureBoxRaSiKabRangKayLNJornBon"
        Me.PictureBoxRaSiKabRangKayLNJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayLNJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayLNJornBon.TabIndex = 171
        Me.PictureBoxRaSiKabRangKayLNJornBon.TabStop = False
        '
        'LabelRasiKabRangKayYYBon1
        '
        Me.LabelRasiKabRangKayYYBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYYBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayYYBon1.Location = New System.Drawing.Point(623, 90)
        Me.LabelRasiKabRangKayYYBon1.Name = "LabelRasiKabRangKayYYBon1"
        Me.LabelRasiKabRangKayYYBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayYYBon1.TabIndex = 141
        Me.LabelRasiKabRangKayYYBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayYYBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRaSiKabRangKayMonthJornBon
        '
        Me.PictureBoxRaSiKabRangKayMonthJornBon.Location = New System.Drawing.Point(258, 366)
        Me.PictureBoxRaSiKabRangKayMonthJornBon.Name = "PictureBoxRaSiKabRangKayMonthJornBon"
        Me.PictureBoxRaSiKabRangKayMonthJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSiKabRangKayMonthJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRaSiKabRangKayMonthJornBon.TabIndex = 170
        Me.PictureBoxRaSiKabRangKayMonthJornBon.TabStop = False
        '
        'LabelRasiKabRangKayMMBon1
        '
        Me.LabelRasiKabRangKayMMBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMMBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayMMBon1.Location = New System.Drawing.Point(528, 90)
        Me.LabelRasiKabRangKayMMBon1.Name = "LabelRasiKabRangKayMMBon1"
        Me.LabelRasiKabRangKayMMBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayMMBon1.TabIndex = 142
        Me.LabelRasiKabRangKayMMBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayMMBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayLSLang2
        '
        Me.LabelRasiKabRangKayLSLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLSLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLSLang2.Location = New System.Drawing.Point(39, 242)
        Me.LabelRasiKabRangKayLSLang2.Name = "LabelRasiKabRangKayLSLang2"
        Me.LabelRasiKabRangKayLSLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLSLang2.TabIndex = 169
        Me.LabelRasiKabRangKayLSLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLSLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayDDBon1
        '
        Me.LabelRasiKabRangKayDDBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayDDBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayDDBon1.Location = New System.Drawing.Point(433, 90)
        Me.LabelRasiKabRangKayDDBon1.Name = "LabelRasiKabRangKayDDBon1"
        Me.LabelRasiKabRangKayDDBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayDDBon1.TabIndex = 143
        Me.LabelRasiKabRangKayDDBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayDDBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayPTLang2
        '
        Me.LabelRasiKabRangKayPTLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayPTLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayPTLang2.Location = New System.Drawing.Point(134, 242)
        Me.LabelRasiKabRangKayPTLang2.Name = "LabelRasiKabRangKayPTLang2"
        Me.LabelRasiKabRangKayPTLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayPTLang2.TabIndex = 168
        Me.LabelRasiKabRangKayPTLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayPTLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayTTBon1
        '
        Me.LabelRasiKabRangKayTTBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayTTBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayTTBon1.Location = New System.Drawing.Point(338, 90)
        Me.LabelRasiKabRangKayTTBon1.Name = "LabelRasiKabRangKayTTBon1"
        Me.LabelRasiKabRangKayTTBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayTTBon1.TabIndex = 144
        Me.LabelRasiKabRangKayTTBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayTTBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayLNLang2
        '
        Me.LabelRasiKabRangKayLNLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLNLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLNLang2.Location = New System.Drawing.Point(229, 242)
        Me.LabelRasiKabRangKayLNLang2.Name = "LabelRasiKabRangKayLNLang2"
        Me.LabelRasiKabRangKayLNLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLNLang2.TabIndex = 167
        Me.LabelRasiKabRangKayLNLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLNLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayLNBon1
        '
        Me.LabelRasiKabRangKayLNBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLNBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLNBon1.Location = New System.Drawing.Point(229, 90)
        Me.LabelRasiKabRangKayLNBon1.Name = "LabelRasiKabRangKayLNBon1"
        Me.LabelRasiKabRangKayLNBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLNBon1.TabIndex = 146
        Me.LabelRasiKabRangKayLNBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLNBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayLSLang1
        '
        Me.LabelRasiKabRangKayLSLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLSLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLSLang1.Location = New System.Drawing.Point(39, 214)
        Me.LabelRasiKabRangKayLSLang1.Name = "LabelRasiKabRangKayLSLang1"
        Me.LabelRasiKabRangKayLSLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLSLang1.TabIndex = 166
        Me.LabelRasiKabRangKayLSLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLSLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayPTBon1
        '
        Me.LabelRasiKabRangKayPTBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayPTBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayPTBon1.Location = New System.Drawing.Point(134, 90)
        Me.LabelRasiKabRangKayPTBon1.Name = "LabelRasiKabRangKayPTBon1"
        Me.LabelRasiKabRangKayPTBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayPTBon1.TabIndex = 147
        Me.LabelRasiKabRangKayPTBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayPTBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayPTLang1
        '
        Me.LabelRasiKabRangKayPTLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayPTLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayPTLang1.Location = New System.Drawing.Point(134, 214)
        Me.LabelRasiKabRangKayPTLang1.Name = "LabelRasiKabRangKayPTLang1"
        Me.LabelRasiKabRangKayPTLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayPTLang1.TabIndex = 165
        Me.LabelRasiKabRangKayPTLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayPTLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayLSBon1
        '
        Me.LabelRasiKabRangKayLSBon1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLSBon1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLSBon1.Location = New System.Drawing.Point(39, 90)
        Me.LabelRasiKabRangKayLSBon1.Name = "LabelRasiKabRangKayLSBon1"
        Me.LabelRasiKabRangKayLSBon1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLSBon1.TabIndex = 148
        Me.LabelRasiKabRangKayLSBon1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLSBon1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayLNLang1
        '
        Me.LabelRasiKabRangKayLNLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLNLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLNLang1.Location = New System.Drawing.Point(229, 214)
        Me.LabelRasiKabRangKayLNLang1.Name = "LabelRasiKabRangKayLNLang1"
        Me.LabelRasiKabRangKayLNLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLNLang1.TabIndex = 164
        Me.LabelRasiKabRangKayLNLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLNLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayYYBon2
        '
        Me.LabelRasiKabRangKayYYBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYYBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayYYBon2.Location = New System.Drawing.Point(623, 118)
        Me.LabelRasiKabRangKayYYBon2.Name = "LabelRasiKabRangKayYYBon2"
        Me.LabelRasiKabRangKayYYBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayYYBon2.TabIndex = 149
        Me.LabelRasiKabRangKayYYBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayYYBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayTTLang2
        '
        Me.LabelRasiKabRangKayTTLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayTTLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayTTLang2.Location = New System.Drawing.Point(338, 242)
        Me.LabelRasiKabRangKayTTLang2.Name = "LabelRasiKabRangKayTTLang2"
        Me.LabelRasiKabRangKayTTLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayTTLang2.TabIndex = 163
        Me.LabelRasiKabRangKayTTLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayTTLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayMMBon2
        '
        Me.LabelRasiKabRangKayMMBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMMBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayMMBon2.Location = New System.Drawing.Point(528, 118)
        Me.LabelRasiKabRangKayMMBon2.Name = "LabelRasiKabRangKayMMBon2"
        Me.LabelRasiKabRangKayMMBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayMMBon2.TabIndex = 150
        Me.LabelRasiKabRangKayMMBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayMMBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayDDLang2
        '
        Me.LabelRasiKabRangKayDDLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayDDLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayDDLang2.Location = New System.Drawing.Point(433, 242)
        Me.LabelRasiKabRangKayDDLang2.Name = "LabelRasiKabRangKayDDLang2"
        Me.LabelRasiKabRangKayDDLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayDDLang2.TabIndex = 162
        Me.LabelRasiKabRangKayDDLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayDDLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayDDBon2
        '
        Me.LabelRasiKabRangKayDDBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayDDBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayDDBon2.Location = New System.Drawing.Point(433, 118)
        Me.LabelRasiKabRangKayDDBon2.Name = "LabelRasiKabRangKayDDBon2"
        Me.LabelRasiKabRangKayDDBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayDDBon2.TabIndex = 151
        Me.LabelRasiKabRangKayDDBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayDDBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayMMLang2
        '
        Me.LabelRasiKabRangKayMMLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMMLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayMMLang2.Location = New System.Drawing.Point(528, 242)
        Me.LabelRasiKabRangKayMMLang2.Name = "LabelRasiKabRangKayMMLang2"
        Me.LabelRasiKabRangKayMMLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayMMLang2.TabIndex = 161
        Me.LabelRasiKabRangKayMMLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayMMLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayTTBon2
        '
        Me.LabelRasiKabRangKayTTBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayTTBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayTTBon2.Location = New System.Drawing.Point(338, 118)
        Me.LabelRasiKabRangKayTTBon2.Name = "LabelRasiKabRangKayTTBon2"
        Me.LabelRasiKabRangKayTTBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayTTBon2.TabIndex = 152
        Me.LabelRasiKabRangKayTTBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayTTBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayYYLang2
        '
        Me.LabelRasiKabRangKayYYLang2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYYLang2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayYYLang2.Location = New System.Drawing.Point(623, 242)
        Me.LabelRasiKabRangKayYYLang2.Name = "LabelRasiKabRangKayYYLang2"
        Me.LabelRasiKabRangKayYYLang2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayYYLang2.TabIndex = 160
        Me.LabelRasiKabRangKayYYLang2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayYYLang2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayLNBon2
        '
        Me.LabelRasiKabRangKayLNBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLNBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLNBon2.Location = New System.Drawing.Point(229, 118)
        Me.LabelRasiKabRangKayLNBon2.Name = "LabelRasiKabRangKayLNBon2"
        Me.LabelRasiKabRangKayLNBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLNBon2.TabIndex = 153
        Me.LabelRasiKabRangKayLNBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLNBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasiKabRangKayTTLang1
        '
        Me.LabelRasiKabRangKayTTLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayTTLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayTTLang1.Location = New System.Drawing.Point(338, 214)
        Me.LabelRasiKabRangKayTTLang1.Name = "LabelRasiKabRangKayTTLang1"
        Me.LabelRasiKabRangKayTTLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayTTLang1.TabIndex = 159
        Me.LabelRasiKabRangKayTTLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayTTLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
    End Sub

End Class
