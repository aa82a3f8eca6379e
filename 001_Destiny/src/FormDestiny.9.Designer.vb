Imports System.ComponentModel

Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'หมายเหตุ: ขั้นตอนต่อไปนี้จำเป็นสำหรับตัวออกแบบฟอร์ม Windows
    'คุณสามารถแก้ไขขั้นตอนนี้โดยใช้ตัวออกแบบฟอร์ม Windows  
    'แต่ห้ามแก้ไขโดยใช้ตัวแก้ไขโค้ด
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(FormDestiny))
        Me.TabPageKenthHoraSastrList.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageKenthHoraSastrList.Size = New System.Drawing.Size(74, 0)
        Me.TabPageKenthHoraSastrList.TabIndex = 1
        Me.TabPageKenthHoraSastrList.Text = "ความหมายเกณฑ์"
        Me.TabPageKenthHoraSastrList.UseVisualStyleBackColor = True
        '
        'PanelKenthHoraSastrList
        '
        Me.PanelKenthHoraSastrList.AutoScroll = True
        Me.PanelKenthHoraSastrList.BackColor = System.Drawing.Color.White
        Me.PanelKenthHoraSastrList.Controls.Add(Me.ButtonPrintImageKenthHoraSastrList)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark15)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark14)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark13)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark12)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark11)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark10)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark9)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark8)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark7)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark6)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark5)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark4)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark3)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxMark1)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelProgrammer13)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelCriterionAstrology2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriKhumKhlang)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelOtherCriterionAstrology)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriKawSawa2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelProgrammer6)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriXangXeiymSawa)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriKowSing2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriTianTek)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriThiseasiw)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriXeiYabe1)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriPhawngwy)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriTianTek)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriKawSawa1)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriHakTing)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriKowSing1)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriNgoyTek)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriKhumKhlang)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriXeiYabe2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriThiseasiw)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriNgoyTek)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriLkSing)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriBungChang)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriPhawngwy)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriBungChang)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriCeiYngchae1)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriKawSawa)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriHakTing)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriLkSing)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriKowSing)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriXangXeiymSawa)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriCeiYngchae2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriXeiYabe)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriKhngBwng2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriCeiYngchae)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriKhngBwng1)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriHawKi1)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriHawKi)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriKudNung2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriThxHwy)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriKudNung1)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriHawKi2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriKudNung)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriThxHwy2)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.PictureBoxRasriThxHwy1)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.LabelRasriKhngBwng)
        Me.PanelKenthHoraSastrList.Controls.Add(Me.ShapeContainer14)
        Me.PanelKenthHoraSastrList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelKenthHoraSastrList.Location = New System.Drawing.Point(3, 3)
        Me.PanelKenthHoraSastrList.Name = "PanelKenthHoraSastrList"
        Me.PanelKenthHoraSastrList.Size = New System.Drawing.Size(68, 0)
        Me.PanelKenthHoraSastrList.TabIndex = 0
        '
        'ButtonPrintImageKenthHoraSastrList
        '
        Me.ButtonPrintImageKenthHoraSastrList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageKenthHoraSastrList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageKenthHoraSastrList.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageKenthHoraSastrList.Location = New System.Drawing.Point(690, 0)
        Me.ButtonPrintImageKenthHoraSastrList.Name = "ButtonPrintImageKenthHoraSastrList"
        Me.ButtonPrintImageKenthHoraSastrList.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageKenthHoraSastrList.TabIndex = 688
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageKenthHoraSastrList, "บันทึกรูปภาพ")
        Me.ButtonPrintImageKenthHoraSastrList.UseVisualStyleBackColor = True
        Me.ButtonPrintImageKenthHoraSastrList.Visible = False
        '
        'PictureBoxMark15
        '
        Me.PictureBoxMark15.Location = New System.Drawing.Point(13, 561)
        Me.PictureBoxMark15.Name = "PictureBoxMark15"
        Me.PictureBoxMark15.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark15.TabIndex = 594
        Me.PictureBoxMark15.TabStop = False
        '
        'PictureBoxMark14
        '
        Me.PictureBoxMark14.Location = New System.Drawing.Point(13, 527)
        Me.PictureBoxMark14.Name = "PictureBoxMark14"
        Me.PictureBoxMark14.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark14.TabIndex = 593
        Me.PictureBoxMark14.TabStop = False
        '
        'PictureBoxMark13
        '
        Me.PictureBoxMark13.Location = New System.Drawing.Point(14, 493)
        Me.PictureBoxMark13.Name = "PictureBoxMark13"
        Me.PictureBoxMark13.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark13.TabIndex = 592
        Me.PictureBoxMark13.TabStop = False
        '
        'PictureBoxMark12
        '
        Me.PictureBoxMark12.Location = New System.Drawing.Point(14, 454)
        Me.PictureBoxMark12.Name = "PictureBoxMark12"
        Me.PictureBoxMark12.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark12.TabIndex = 591
        Me.PictureBoxMark12.TabStop = False
        '
        'PictureBoxMark11
        '
        Me.PictureBoxMark11.Location = New System.Drawing.Point(14, 420)
        Me.PictureBoxMark11.Name = "PictureBoxMark11"
        Me.PictureBoxMark11.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark11.TabIndex = 590
        Me.PictureBoxMark11.TabStop = False
        '
        'PictureBoxMark10
        '
        Me.PictureBoxMark10.Location = New System.Drawing.Point(14, 386)
        Me.PictureBoxMark10.Name = "PictureBoxMark10"
        Me.PictureBoxMark10.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark10.TabIndex = 589
        Me.PictureBoxMark10.TabStop = False
        '
        'PictureBoxMark9
        '
        Me.PictureBoxMark9.Location = New System.Drawing.Point(14, 347)
        Me.PictureBoxMark9.Name = "PictureBoxMark9"
        Me.PictureBoxMark9.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark9.TabIndex = 588
        Me.PictureBoxMark9.TabStop = False
        '
        'PictureBoxMark8
        '
        Me.PictureBoxMark8.Location = New System.Drawing.Point(14, 313)
        Me.PictureBoxMark8.Name = "PictureBoxMark8"
        Me.PictureBoxMark8.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark8.TabIndex = 587
        Me.PictureBoxMark8.TabStop = False
        '
        'PictureBoxMark7
        '
        Me.PictureBoxMark7.Location = New System.Drawing.Point(14, 279)
        Me.PictureBoxMark7.Name = "PictureBoxMark7"
        Me.PictureBoxMark7.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark7.TabIndex = 586
        Me.PictureBoxMark7.TabStop = False
        '
        'PictureBoxMark6
        '
        Me.PictureBoxMark6.Location = New System.Drawing.Point(14, 240)
        Me.PictureBoxMark6.Name = "PictureBoxMark6"
        Me.PictureBoxMark6.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark6.TabIndex = 585
        Me.PictureBoxMark6.TabStop = False
        '
        'PictureBoxMark5
        '
        Me.PictureBoxMark5.Location = New System.Drawing.Point(14, 206)
        Me.PictureBoxMark5.Name = "PictureBoxMark5"
        Me.PictureBoxMark5.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark5.TabIndex = 584
        Me.PictureBoxMark5.TabStop = False
        '
        'PictureBoxMark4
        '
        Me.PictureBoxMark4.Location = New System.Drawing.Point(14, 172)
        Me.PictureBoxMark4.Name = "PictureBoxMark4"
        Me.PictureBoxMark4.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark4.TabIndex = 583
        Me.PictureBoxMark4.TabStop = False
        '
        'PictureBoxMark3
        '
        Me.PictureBoxMark3.Location = New System.Drawing.Point(14, 133)
        Me.PictureBoxMark3.Name = "PictureBoxMark3"
        Me.PictureBoxMark3.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark3.TabIndex = 582
        Me.PictureBoxMark3.TabStop = False
        '
        'PictureBoxMark2
        '
        Me.PictureBoxMark2.Location = New System.Drawing.Point(14, 98)
        Me.PictureBoxMark2.Name = "PictureBoxMark2"
        Me.PictureBoxMark2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark2.TabIndex = 581
        Me.PictureBoxMark2.TabStop = False
        '
        'PictureBoxMark1
        '
        Me.PictureBoxMark1.Location = New System.Drawing.Point(14, 64)
        Me.PictureBoxMark1.Name = "PictureBoxMark1"
        Me.PictureBoxMark1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMark1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMark1.TabIndex = 580
        Me.PictureBoxMark1.TabStop = False
        '
        'LabelProgrammer13
        '
        Me.LabelProgrammer13.AutoSize = True
        Me.LabelProgrammer13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer13.Location = New System.Drawing.Point(0, 0)
        Me.LabelProgrammer13.Name = "LabelProgrammer13"
        Me.LabelProgrammer13.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer13.TabIndex = 578
        Me.LabelProgrammer13.Text = "โปรแกรมโดย นายสมชาย ใจดีงาม ศิษย์รุ่นที่ 27"
        '
        'LabelCriterionAstrology2
        '
        Me.LabelCriterionAstrology2.AutoSize = True
        Me.LabelCriterionAstrology2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCriterionAstrology2.ForeColor = System.Drawing.Color.Blue
        Me.LabelCriterionAstrology2.Location = New System.Drawing.Point(34, 29)
        Me.LabelCriterionAstrology2.Name = "LabelCriterionAstrology2"
        Me.LabelCriterionAstrology2.Size = New System.Drawing.Size(191, 23)
        Me.LabelCriterionAstrology2.TabIndex = 577
        Me.LabelCriterionAstrology2.Text = "เกณฑ์โหราศาสตร์จีน"
        '
        'PictureBoxRasriKhumKhlang
        '
        Me.PictureBoxRasriKhumKhlang.Location = New System.Drawing.Point(40, 133)
        Me.PictureBoxRasriKhumKhlang.Name = "PictureBoxRasriKhumKhlang"
        Me.PictureBoxRasriKhumKhlang.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriKhumKhlang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriKhumKhlang.TabIndex = 48
        Me.PictureBoxRasriKhumKhlang.TabStop = False
        '
        'LabelOtherCriterionAstrology
        '
        Me.LabelOtherCriterionAstrology.AutoSize = True
        Me.LabelOtherCriterionAstrology.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelOtherCriterionAstrology.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelOtherCriterionAstrology.Location = New System.Drawing.Point(36, 596)
        Me.LabelOtherCriterionAstrology.Name = "LabelOtherCriterionAstrology"
        Me.LabelOtherCriterionAstrology.Size = New System.Drawing.Size(83, 19)
        Me.LabelOtherCriterionAstrology.TabIndex = 47
        Me.LabelOtherCriterionAstrology.Text = "เกณฑ์อื่น ๆ"
        '
        'PictureBoxRasriKawSawa2
        '
        Me.PictureBoxRasriKawSawa2.Location = New System.Drawing.Point(67, 561)
        Me.PictureBoxRasriKawSawa2.Name = "PictureBoxRasriKawSawa2"
        Me.PictureBoxRasriKawSawa2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriKawSawa2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriKawSawa2.TabIndex = 480
        Me.PictureBoxRasriKawSawa2.TabStop = False
        '
        'LabelProgrammer6
        '
        Me.LabelProgrammer6.AutoSize = True
        Me.LabelProgrammer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer6.Location = New System.Drawing.Point(3, 752)
        Me.LabelProgrammer6.Name = "LabelProgrammer6"
        Me.LabelProgrammer6.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer6.TabIndex = 473
        Me.LabelProgrammer6.Text = "โปรแกรมโดย นายสมชาย ใจดีงาม ศิษย์รุ่นที่ 27"
        '
        'PictureBoxRasriXangXeiymSawa
        '
        Me.PictureBoxRasriXangXeiymSawa.Location = New System.Drawing.Point(40, 279)
        Me.PictureBoxRasriXangXeiymSawa.Name = "PictureBoxRasriXangXeiymSawa"
        Me.PictureBoxRasriXangXeiymSawa.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriXangXeiymSawa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriXangXeiymSawa.TabIndex = 52
        Me.PictureBoxRasriXangXeiymSawa.TabStop = False
        '
        'PictureBoxRasriKowSing2
        '
        Me.PictureBoxRasriKowSing2.Location = New System.Drawing.Point(67, 527)
        Me.PictureBoxRasriKowSing2.Name = "PictureBoxRasriKowSing2"
        Me.PictureBoxRasriKowSing2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriKowSing2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriKowSing2.TabIndex = 479
        Me.PictureBoxRasriKowSing2.TabStop = False
        '
        'PictureBoxRasriTianTek
        '
        Me.PictureBoxRasriTianTek.Location = New System.Drawing.Point(40, 65)
        Me.PictureBoxRasriTianTek.Name = "PictureBoxRasriTianTek"
        Me.PictureBoxRasriTianTek.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriTianTek.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriTianTek.TabIndex = 575
        Me.PictureBoxRasriTianTek.TabStop = False
        '
        'PictureBoxRasriThiseasiw
        '
        Me.PictureBoxRasriThiseasiw.Location = New System.Drawing.Point(70, 737)
        Me.PictureBoxRasriThiseasiw.Name = "PictureBoxRasriThiseasiw"
        Me.PictureBoxRasriThiseasiw.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxRasriThiseasiw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriThiseasiw.TabIndex = 478
        Me.PictureBoxRasriThiseasiw.TabStop = False
        Me.PictureBoxRasriThiseasiw.Visible = False
        '
        'PictureBoxRasriXeiYabe1
        '
        Me.PictureBoxRasriXeiYabe1.Location = New System.Drawing.Point(40, 313)
        Me.PictureBoxRasriXeiYabe1.Name = "PictureBoxRasriXeiYabe1"
        Me.PictureBoxRasriXeiYabe1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriXeiYabe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriXeiYabe1.TabIndex = 53
        Me.PictureBoxRasriXeiYabe1.TabStop = False
        '
        'PictureBoxRasriPhawngwy
        '
        Me.PictureBoxRasriPhawngwy.Location = New System.Drawing.Point(23, 737)
        Me.PictureBoxRasriPhawngwy.Name = "PictureBoxRasriPhawngwy"
        Me.PictureBoxRasriPhawngwy.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxRasriPhawngwy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriPhawngwy.TabIndex = 477
        Me.PictureBoxRasriPhawngwy.TabStop = False
        Me.PictureBoxRasriPhawngwy.Visible = False
        '
        'LabelRasriTianTek
        '
        Me.LabelRasriTianTek.AutoSize = True
        Me.LabelRasriTianTek.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriTianTek.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasriTianTek.Location = New System.Drawing.Point(72, 67)
        Me.LabelRasriTianTek.Name = "LabelRasriTianTek"
        Me.LabelRasriTianTek.Size = New System.Drawing.Size(428, 18)
        Me.LabelRasriTianTek.TabIndex = 574
        Me.LabelRasriTianTek.Text = "เทียงเต็ก เป็นราศีมงคล คุ้มครอง ส่งเสริม เหมือนแสงสว่างส่องทางชีวิต"
        '
        'PictureBoxRasriKawSawa1
        '
        Me.PictureBoxRasriKawSawa1.Location = New System.Drawing.Point(40, 561)
        Me.PictureBoxRasriKawSawa1.Name = "PictureBoxRasriKawSawa1"
        Me.PictureBoxRasriKawSawa1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriKawSawa1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriKawSawa1.TabIndex = 476
        Me.PictureBoxRasriKawSawa1.TabStop = False
        '
        'PictureBoxRasriHakTing
        '
        Me.PictureBoxRasriHakTing.Location = New System.Drawing.Point(40, 240)
        Me.PictureBoxRasriHakTing.Name = "PictureBoxRasriHakTing"
        Me.PictureBoxRasriHakTing.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriHakTing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriHakTing.TabIndex = 51
        Me.PictureBoxRasriHakTing.TabStop = False
        '
        'PictureBoxRasriKowSing1
        '
        Me.PictureBoxRasriKowSing1.Location = New System.Drawing.Point(40, 527)
        Me.PictureBoxRasriKowSing1.Name = "PictureBoxRasriKowSing1"
        Me.PictureBoxRasriKowSing1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriKowSing1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriKowSing1.TabIndex = 475
        Me.PictureBoxRasriKowSing1.TabStop = False
        '
        'PictureBoxRasriNgoyTek
        '
        Me.PictureBoxRasriNgoyTek.Location = New System.Drawing.Point(40, 99)
        Me.PictureBoxRasriNgoyTek.Name = "PictureBoxRasriNgoyTek"
        Me.PictureBoxRasriNgoyTek.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriNgoyTek.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriNgoyTek.TabIndex = 572
        Me.PictureBoxRasriNgoyTek.TabStop = False
        '
        'LabelRasriKhumKhlang
        '
        Me.LabelRasriKhumKhlang.AutoSize = True
        Me.LabelRasriKhumKhlang.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriKhumKhlang.Location = New System.Drawing.Point(72, 135)
        Me.LabelRasriKhumKhlang.Name = "LabelRasriKhumKhlang"
        Me.LabelRasriKhumKhlang.Size = New System.Drawing.Size(298, 18)
        Me.LabelRasriKhumKhlang.TabIndex = 35
        Me.LabelRasriKhumKhlang.Text = "เป็นไฉ่โข่ว (ขุมคลัง) - หีบสมบัติ หรือ คลังทรัพย์"
        '
        'PictureBoxRasriXeiYabe2
        '
        Me.PictureBoxRasriXeiYabe2.Location = New System.Drawing.Point(67, 313)
        Me.PictureBoxRasriXeiYabe2.Name = "PictureBoxRasriXeiYabe2"
        Me.PictureBoxRasriXeiYabe2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriXeiYabe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriXeiYabe2.TabIndex = 54
        Me.PictureBoxRasriXeiYabe2.TabStop = False
        '
        'LabelRasriThiseasiw
        '
        Me.LabelRasriThiseasiw.AutoSize = True
        Me.LabelRasriThiseasiw.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriThiseasiw.ForeColor = System.Drawing.Color.Gray
        Me.LabelRasriThiseasiw.Location = New System.Drawing.Point(83, 734)
        Me.LabelRasriThiseasiw.Name = "LabelRasriThiseasiw"
        Me.LabelRasriThiseasiw.Size = New System.Drawing.Size(18, 18)
        Me.LabelRasriThiseasiw.TabIndex = 69
        Me.LabelRasriThiseasiw.Text = "T"
        '
        'LabelRasriNgoyTek
        '
        Me.LabelRasriNgoyTek.AutoSize = True
        Me.LabelRasriNgoyTek.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriNgoyTek.Location = New System.Drawing.Point(72, 101)
        Me.LabelRasriNgoyTek.Name = "LabelRasriNgoyTek"
        Me.LabelRasriNgoyTek.Size = New System.Drawing.Size(419, 18)
        Me.LabelRasriNgoyTek.TabIndex = 570
        Me.LabelRasriNgoyTek.Text = "ง้วยเต็ก เป็นราศีมงคล คุ้มครอง ส่งเสริม เหมือนแสงสว่างส่องทางชีวิต"
        '
        'LabelRasriLkSing
        '
        Me.LabelRasriLkSing.AutoSize = True
        Me.LabelRasriLkSing.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriLkSing.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasriLkSing.Location = New System.Drawing.Point(72, 174)
        Me.LabelRasriLkSing.Name = "LabelRasriLkSing"
        Me.LabelRasriLkSing.Size = New System.Drawing.Size(356, 18)
        Me.LabelRasriLkSing.TabIndex = 36
        Me.LabelRasriLkSing.Text = "เทพลกซิ้ง ได้รับการส่งเสริม ยกย่อง มีผู้ช่วยเหลือ มีวาสนา"
        '
        'PictureBoxRasriBungChang
        '
        Me.PictureBoxRasriBungChang.Location = New System.Drawing.Point(40, 206)
        Me.PictureBoxRasriBungChang.Name = "PictureBoxRasriBungChang"
        Me.PictureBoxRasriBungChang.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriBungChang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriBungChang.TabIndex = 50
        Me.PictureBoxRasriBungChang.TabStop = False
        '
        'LabelRasriPhawngwy
        '
        Me.LabelRasriPhawngwy.AutoSize = True
        Me.LabelRasriPhawngwy.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriPhawngwy.ForeColor = System.Drawing.Color.Gray
        Me.LabelRasriPhawngwy.Location = New System.Drawing.Point(36, 734)
        Me.LabelRasriPhawngwy.Name = "LabelRasriPhawngwy"
        Me.LabelRasriPhawngwy.Size = New System.Drawing.Size(16, 18)
        Me.LabelRasriPhawngwy.TabIndex = 68
        Me.LabelRasriPhawngwy.Text = "P"
        '
        'LabelRasriBungChang
        '
        Me.LabelRasriBungChang.AutoSize = True
        Me.LabelRasriBungChang.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriBungChang.Location = New System.Drawing.Point(72, 208)
        Me.LabelRasriBungChang.Name = "LabelRasriBungChang"
        Me.LabelRasriBungChang.Size = New System.Drawing.Size(339, 18)
        Me.LabelRasriBungChang.TabIndex = 37
        Me.LabelRasriBungChang.Text = "เทพบุ่งเชียง เป็นเอกด้านการศึกษา ปราชญ์ ผู้ทรงความรู้"
        '
        'PictureBoxRasriCeiYngchae1
        '
        Me.PictureBoxRasriCeiYngchae1.Location = New System.Drawing.Point(40, 347)
        Me.PictureBoxRasriCeiYngchae1.Name = "PictureBoxRasriCeiYngchae1"
        Me.PictureBoxRasriCeiYngchae1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriCeiYngchae1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriCeiYngchae1.TabIndex = 55
        Me.PictureBoxRasriCeiYngchae1.TabStop = False
        '
        'LabelRasriKawSawa
        '
        Me.LabelRasriKawSawa.AutoSize = True
        Me.LabelRasriKawSawa.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriKawSawa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasriKawSawa.Location = New System.Drawing.Point(99, 563)
        Me.LabelRasriKawSawa.Name = "LabelRasriKawSawa"
        Me.LabelRasriKawSawa.Size = New System.Drawing.Size(164, 18)
        Me.LabelRasriKawSawa.TabIndex = 67
        Me.LabelRasriKawSawa.Text = "กัวสัวะ สันโดษ พลัดพราก"
        '
        'LabelRasriHakTing
        '
        Me.LabelRasriHakTing.AutoSize = True
        Me.LabelRasriHakTing.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriHakTing.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasriHakTing.Location = New System.Drawing.Point(72, 242)
        Me.LabelRasriHakTing.Name = "LabelRasriHakTing"
        Me.LabelRasriHakTing.Size = New System.Drawing.Size(298, 18)
        Me.LabelRasriHakTing.TabIndex = 38
        Me.LabelRasriHakTing.Text = "เทพฮักตึ้ง มีสติปัญญา มุ่งมั่นการศึกษา หาความรู้"
        '
        'PictureBoxRasriLkSing
        '
        Me.PictureBoxRasriLkSing.Location = New System.Drawing.Point(40, 172)
        Me.PictureBoxRasriLkSing.Name = "PictureBoxRasriLkSing"
        Me.PictureBoxRasriLkSing.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriLkSing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriLkSing.TabIndex = 49
        Me.PictureBoxRasriLkSing.TabStop = False
        '
        'LabelRasriKowSing
        '
        Me.LabelRasriKowSing.AutoSize = True
        Me.LabelRasriKowSing.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriKowSing.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasriKowSing.Location = New System.Drawing.Point(99, 529)
        Me.LabelRasriKowSing.Name = "LabelRasriKowSing"
        Me.LabelRasriKowSing.Size = New System.Drawing.Size(165, 18)
        Me.LabelRasriKowSing.TabIndex = 66
        Me.LabelRasriKowSing.Text = "โกวซิ้ง สันโดษ พลัดพราก"
        '
        'LabelRasriXangXeiymSawa
        '
        Me.LabelRasriXangXeiymSawa.AutoSize = True
        Me.LabelRasriXangXeiymSawa.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriXangXeiymSawa.Location = New System.Drawing.Point(72, 281)
        Me.LabelRasriXangXeiymSawa.Name = "LabelRasriXangXeiymSawa"
        Me.LabelRasriXangXeiymSawa.Size = New System.Drawing.Size(277, 18)
        Me.LabelRasriXangXeiymSawa.TabIndex = 39
        Me.LabelRasriXangXeiymSawa.Text = "อั้งเอี่ยมสั่วะ ดวงสมดุลจะมีเสน่ห์ หากไม่เจ้าชู้"
        '
        'PictureBoxRasriCeiYngchae2
        '
        Me.PictureBoxRasriCeiYngchae2.Location = New System.Drawing.Point(67, 347)
        Me.PictureBoxRasriCeiYngchae2.Name = "PictureBoxRasriCeiYngchae2"
        Me.PictureBoxRasriCeiYngchae2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriCeiYngchae2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriCeiYngchae2.TabIndex = 56
        Me.PictureBoxRasriCeiYngchae2.TabStop = False
        '
        'LabelRasriXeiYabe
        '
        Me.LabelRasriXeiYabe.AutoSize = True
        Me.LabelRasriXeiYabe.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriXeiYabe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasriXeiYabe.Location = New System.Drawing.Point(99, 315)
        Me.LabelRasriXeiYabe.Name = "LabelRasriXeiYabe"
        Me.LabelRasriXeiYabe.Size = New System.Drawing.Size(299, 18)
        Me.LabelRasriXeiYabe.TabIndex = 40
        Me.LabelRasriXeiYabe.Text = "เทพเอี๊ยะเบ้ รวดเร็ว โยกย้าย เดินทางและมีเสน่ห์"
        '
        'PictureBoxRasriKhngBwng2
        '
        Me.PictureBoxRasriKhngBwng2.Location = New System.Drawing.Point(67, 493)
        Me.PictureBoxRasriKhngBwng2.Name = "PictureBoxRasriKhngBwng2"
        Me.PictureBoxRasriKhngBwng2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriKhngBwng2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriKhngBwng2.TabIndex = 64
        Me.PictureBoxRasriKhngBwng2.TabStop = False
        '
        'LabelRasriCeiYngchae
        '
        Me.LabelRasriCeiYngchae.AutoSize = True
        Me.LabelRasriCeiYngchae.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriCeiYngchae.Location = New System.Drawing.Point(99, 349)
        Me.LabelRasriCeiYngchae.Name = "LabelRasriCeiYngchae"
        Me.LabelRasriCeiYngchae.Size = New System.Drawing.Size(318, 18)
        Me.LabelRasriCeiYngchae.TabIndex = 41
        Me.LabelRasriCeiYngchae.Text = "เทพเจี้ยงแช ดวงบู๊ บุกเบิก มีความกล้าหาญ เป็นผู้นำ"
        '
        'PictureBoxRasriKhngBwng1
        '
        Me.PictureBoxRasriKhngBwng1.Location = New System.Drawing.Point(40, 493)
        Me.PictureBoxRasriKhngBwng1.Name = "PictureBoxRasriKhngBwng1"
        Me.PictureBoxRasriKhngBwng1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriKhngBwng1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriKhngBwng1.TabIndex = 63
        Me.PictureBoxRasriKhngBwng1.TabStop = False
        '
        'PictureBoxRasriHawKi1
        '
        Me.PictureBoxRasriHawKi1.Location = New System.Drawing.Point(40, 386)
        Me.PictureBoxRasriHawKi1.Name = "PictureBoxRasriHawKi1"
        Me.PictureBoxRasriHawKi1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriHawKi1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriHawKi1.TabIndex = 57
        Me.PictureBoxRasriHawKi1.TabStop = False
        '
        'LabelRasriHawKi
        '
        Me.LabelRasriHawKi.AutoSize = True
        Me.LabelRasriHawKi.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriHawKi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasriHawKi.Location = New System.Drawing.Point(99, 388)
        Me.LabelRasriHawKi.Name = "LabelRasriHawKi"
        Me.LabelRasriHawKi.Size = New System.Drawing.Size(327, 18)
        Me.LabelRasriHawKi.TabIndex = 42
        Me.LabelRasriHawKi.Text = "เทพฮัวไก่ เป็นดวงศิลปะ ศิลปิน รักสันโดษ มีพรสวรรค์"
        '
        'PictureBoxRasriKudNung2
        '
        Me.PictureBoxRasriKudNung2.Location = New System.Drawing.Point(67, 454)
        Me.PictureBoxRasriKudNung2.Name = "PictureBoxRasriKudNung2"
        Me.PictureBoxRasriKudNung2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriKudNung2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriKudNung2.TabIndex = 62
        Me.PictureBoxRasriKudNung2.TabStop = False
        '
        'LabelRasriThxHwy
        '
        Me.LabelRasriThxHwy.AutoSize = True
        Me.LabelRasriThxHwy.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriThxHwy.Location = New System.Drawing.Point(99, 422)
        Me.LabelRasriThxHwy.Name = "LabelRasriThxHwy"
        Me.LabelRasriThxHwy.Size = New System.Drawing.Size(154, 18)
        Me.LabelRasriThxHwy.TabIndex = 43
        Me.LabelRasriThxHwy.Text = "ราศีถ่อฮวย มีเสน่ห์ เจ้าชู้"
        '
        'PictureBoxRasriKudNung1
        '
        Me.PictureBoxRasriKudNung1.Location = New System.Drawing.Point(40, 454)
        Me.PictureBoxRasriKudNung1.Name = "PictureBoxRasriKudNung1"
        Me.PictureBoxRasriKudNung1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriKudNung1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriKudNung1.TabIndex = 61
        Me.PictureBoxRasriKudNung1.TabStop = False
        '
        'PictureBoxRasriHawKi2
        '
        Me.PictureBoxRasriHawKi2.Location = New System.Drawing.Point(67, 386)
        Me.PictureBoxRasriHawKi2.Name = "PictureBoxRasriHawKi2"
        Me.PictureBoxRasriHawKi2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriHawKi2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriHawKi2.TabIndex = 58
        Me.PictureBoxRasriHawKi2.TabStop = False
        '
        'LabelRasriKudNung
        '
        Me.LabelRasriKudNung.AutoSize = True
        Me.LabelRasriKudNung.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriKudNung.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRasriKudNung.Location = New System.Drawing.Point(99, 456)
        Me.LabelRasriKudNung.Name = "LabelRasriKudNung"
        Me.LabelRasriKudNung.Size = New System.Drawing.Size(299, 18)
        Me.LabelRasriKudNung.TabIndex = 44
        Me.LabelRasriKudNung.Text = "เทียงอิก เป็นราศีปกป้อง คุ้มครองจากเรื่องเลวร้าย"
        '
        'PictureBoxRasriThxHwy2
        '
        Me.PictureBoxRasriThxHwy2.Location = New System.Drawing.Point(67, 420)
        Me.PictureBoxRasriThxHwy2.Name = "PictureBoxRasriThxHwy2"
        Me.PictureBoxRasriThxHwy2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriThxHwy2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriThxHwy2.TabIndex = 60
        Me.PictureBoxRasriThxHwy2.TabStop = False
        '
        'PictureBoxRasriThxHwy1
        '
        Me.PictureBoxRasriThxHwy1.Location = New System.Drawing.Point(40, 420)
        Me.PictureBoxRasriThxHwy1.Name = "PictureBoxRasriThxHwy1"
        Me.PictureBoxRasriThxHwy1.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxRasriThxHwy1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriThxHwy1.TabIndex = 59
        Me.PictureBoxRasriThxHwy1.TabStop = False
        '
        'LabelRasriKhngBwng
        '
        Me.LabelRasriKhngBwng.AutoSize = True
        Me.LabelRasriKhngBwng.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriKhngBwng.Location = New System.Drawing.Point(99, 495)
        Me.LabelRasriKhngBwng.Name = "LabelRasriKhngBwng"
        Me.LabelRasriKhngBwng.Size = New System.Drawing.Size(250, 18)
        Me.LabelRasriKhngBwng.TabIndex = 45
        Me.LabelRasriKhngBwng.Text = "คงบ้วง ว่างเปล่า หมดสภาพทั้งดีหรือไม่ดี"
        '
        'ShapeContainer14
        '
        Me.ShapeContainer14.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer14.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer14.Name = "ShapeContainer14"
        Me.ShapeContainer14.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapeKenthHoraSastrList4, Me.LineShapeKenthHoraSastrList3, Me.LineShapeKenthHoraSastrList2, Me.LineShapeKenthHoraSastrList1})
        Me.ShapeContainer14.Size = New System.Drawing.Size(726, 765)
        Me.ShapeContainer14.TabIndex = 579
        Me.ShapeContainer14.TabStop = False
        '
        'LineShapeKenthHoraSastrList4
        '
        Me.LineShapeKenthHoraSastrList4.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeKenthHoraSastrList4.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeKenthHoraSastrList4.Name = "LineShapeKenthHoraSastrList4"
        Me.LineShapeKenthHoraSastrList4.X1 = 40
        Me.LineShapeKenthHoraSastrList4.X2 = 578
        Me.LineShapeKenthHoraSastrList4.Y1 = 484
        Me.LineShapeKenthHoraSastrList4.Y2 = 484
        '
        'LineShapeKenthHoraSastrList3
        '
        Me.LineShapeKenthHoraSastrList3.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeKenthHoraSastrList3.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeKenthHoraSastrList3.Name = "LineShapeKenthHoraSastrList3"
        Me.LineShapeKenthHoraSastrList3.X1 = 40
        Me.LineShapeKenthHoraSastrList3.X2 = 578
        Me.LineShapeKenthHoraSastrList3.Y1 = 378
        Me.LineShapeKenthHoraSastrList3.Y2 = 378
        '
        'LineShapeKenthHoraSastrList2
        '
        Me.LineShapeKenthHoraSastrList2.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeKenthHoraSastrList2.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeKenthHoraSastrList2.Name = "LineShapeKenthHoraSastrList2"
        Me.LineShapeKenthHoraSastrList2.X1 = 40
        Me.LineShapeKenthHoraSastrList2.X2 = 578
        Me.LineShapeKenthHoraSastrList2.Y1 = 271
        Me.LineShapeKenthHoraSastrList2.Y2 = 271
        '
        'LineShapeKenthHoraSastrList1
        '
        Me.LineShapeKenthHoraSastrList1.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeKenthHoraSastrList1.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeKenthHoraSastrList1.Name = "LineShapeKenthHoraSastrList1"
        Me.LineShapeKenthHoraSastrList1.X1 = 40
        Me.LineShapeKenthHoraSastrList1.X2 = 578
        Me.LineShapeKenthHoraSastrList1.Y1 = 163
        Me.LineShapeKenthHoraSastrList1.Y2 = 163
        '
        'TabPageHoraSastrBookCalendar
        '
        Me.TabPageHoraSastrBookCalendar.BackColor = System.Drawing.Color.White
        Me.TabPageHoraSastrBookCalendar.Controls.Add(Me.PanelBookCalendar)
        Me.TabPageHoraSastrBookCalendar.Location = New System.Drawing.Point(4, 106)
        Me.TabPageHoraSastrBookCalendar.Name = "TabPageHoraSastrBookCalendar"
        Me.TabPageHoraSastrBookCalendar.Size = New System.Drawing.Size(74, 0)
        Me.TabPageHoraSastrBookCalendar.TabIndex = 2
        Me.TabPageHoraSastrBookCalendar.Text = "หนังสือ"
        '
        'PanelBookCalendar
        '
        Me.PanelBookCalendar.AutoScroll = True
        Me.PanelBookCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBookCalendar.Controls.Add(Me.LinkLabelRennotra)
        Me.PanelBookCalendar.Controls.Add(Me.PictureBoxBookCalendar)
        Me.PanelBookCalendar.Controls.Add(Me.LabelBookCalendar4)
        Me.PanelBookCalendar.Controls.Add(Me.LabelBookCalendar3)
        Me.PanelBookCalendar.Controls.Add(Me.LabelBookCalendar2)
        Me.PanelBookCalendar.Controls.Add(Me.LabelBookCalendar1)
        Me.PanelBookCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelBookCalendar.Location = New System.Drawing.Point(0, 0)
        Me.PanelBookCalendar.Name = "PanelBookCalendar"
        Me.PanelBookCalendar.Size = New System.Drawing.Size(74, 0)
        Me.PanelBookCalendar.TabIndex = 0
        '
        'LinkLabelRennotra
        '
        Me.LinkLabelRennotra.AutoSize = True
        Me.LinkLabelRennotra.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LinkLabelRennotra.LinkVisited = True
        Me.LinkLabelRennotra.Location = New System.Drawing.Point(79, 765)
        Me.LinkLabelRennotra.Name = "LinkLabelRennotra"
        Me.LinkLabelRennotra.Size = New System.Drawing.Size(503, 21)
        Me.LinkLabelRennotra.TabIndex = 5
        Me.LinkLabelRennotra.TabStop = True
        Me.LinkLabelRennotra.Text = "http://www.bookshop.example/tools-download/fengshui-book.htm"
        Me.LinkLabelRennotra.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'PictureBoxBookCalendar
        '
        Me.PictureBoxBookCalendar.Location = New System.Drawing.Point(30, 28)
        Me.PictureBoxBookCalendar.Name = "PictureBoxBookCalendar"
        Me.PictureBoxBookCalendar.Size = New System.Drawing.Size(600, 392)
        Me.PictureBoxBookCalendar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxBookCalendar.TabIndex = 4
        Me.PictureBoxBookCalendar.TabStop = False
        '
        'LabelBookCalendar4
        '
        Me.LabelBookCalendar4.AutoSize = True
        Me.LabelBookCalendar4.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBookCalendar4.Location = New System.Drawing.Point(31, 598)
        Me.LabelBookCalendar4.Name = "LabelBookCalendar4"
        Me.LabelBookCalendar4.Size = New System.Drawing.Size(598, 252)
        Me.LabelBookCalendar4.TabIndex = 3
        Me.LabelBookCalendar4.Text = resources.GetString("LabelBookCalendar4.Text")
        Me.LabelBookCalendar4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBookCalendar3
        '
        Me.LabelBookCalendar3.AutoSize = True
        Me.LabelBookCalendar3.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBookCalendar3.ForeColor = System.Drawing.Color.Blue
        Me.LabelBookCalendar3.Location = New System.Drawing.Point(122, 522)
        Me.LabelBookCalendar3.Name = "LabelBookCalendar3"
        Me.LabelBookCalendar3.Size = New System.Drawing.Size(416, 63)
        Me.LabelBookCalendar3.TabIndex = 2
        Me.LabelBookCalendar3.Text = "การผูก ดวงจีน อาศัยราศีจีนทั้งหมด 22 ตัว " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "หมายถึง ธาตุทั้งห้า ทอง น้ำ ไม้ ไฟ และดิน " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "โดยได้แบ่งราศีทั้งหมดเป็น ราศีบน 1" & _
            "0 ตัวและ ราศีล่าง 12 ตัว"
        Me.LabelBookCalendar3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBookCalendar2
        '
        Me.LabelBookCalendar2.AutoSize = True
        Me.LabelBookCalendar2.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBookCalendar2.Location = New System.Drawing.Point(145, 467)
        Me.LabelBookCalendar2.Name = "LabelBookCalendar2"
        Me.LabelBookCalendar2.Size = New System.Drawing.Size(370, 42)
        Me.LabelBookCalendar2.TabIndex = 1
        Me.LabelBookCalendar2.Text = "ประกอบด้วย ผูกดวงจีน ด้วยรหัสตัวเลข " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ดาวจร ระบบเฮี่ยงคง และ 3 ภาษา ( ไทย จีน สากล ) " & _
            ""
        Me.LabelBookCalendar2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBookCalendar1
        '
        Me.LabelBookCalendar1.AutoSize = True
        Me.LabelBookCalendar1.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBookCalendar1.ForeColor = System.Drawing.Color.Red
        Me.LabelBookCalendar1.Location = New System.Drawing.Point(215, 433)
        Me.LabelBookCalendar1.Name = "LabelBookCalendar1"
        Me.LabelBookCalendar1.Size = New System.Drawing.Size(231, 21)
        Me.LabelBookCalendar1.TabIndex = 0
        Me.LabelBookCalendar1.Text = "ปฏิทินจีนร้อยปี 3 ภาษา 5 ระบบ "
        Me.LabelBookCalendar1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPageCheiyngSae
        '
        Me.TabPageCheiyngSae.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageCheiyngSae.Controls.Add(Me.PanelCheiyngSae)
        Me.TabPageCheiyngSae.Location = New System.Drawing.Point(4, 33)
        Me.TabPageCheiyngSae.Name = "TabPageCheiyngSae"
        Me.TabPageCheiyngSae.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCheiyngSae.Size = New System.Drawing.Size(92, 63)
        Me.TabPageCheiyngSae.TabIndex = 3
        Me.TabPageCheiyngSae.Text = "ทำนายเฉี่ยงแซ"
        Me.TabPageCheiyngSae.UseVisualStyleBackColor = True
        '
        'PanelCheiyngSae
        '
        Me.PanelCheiyngSae.AutoScroll = True
        Me.PanelCheiyngSae.BackColor = System.Drawing.Color.White
        Me.PanelCheiyngSae.Controls.Add(Me.ButtonPrintImageCheiyngSae)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphMonthJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphYearJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphWaiJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphYY)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphMM)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphDD)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphTT)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelProgrammer11)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphRasriTT)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelBthBath12CheiyngSaeThanTT)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxBthBathPhphYY)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelBthBath12CheiyngSaeThanDD)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphRasriWaiJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelBthBath12CheiyngSae_2)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriYYBon)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelBthBath12CheiyngSaeThanMM)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxBthBathPhphMM)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelBthBath12CheiyngSaeThanWaiJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphRasriYearJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelBthBath12CheiyngSaeThanYY)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriMMBon)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelBthBath12CheiyngSaeThanYearJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxBthBathPhphDD)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelBthBath12CheiyngSae_1)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphRasriMonthJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelBthBath12CheiyngSaeThanMonthJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriDDBon)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelProgrammer5)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxBthBathPhphTT)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxCheiyngSaeThanWaiJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphRasriDD)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxCheiyngSaeThanYearJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriTTBon)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxCheiyngSaeThanTT)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxBthBathPhphMonthJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxCheiyngSaeThanDD)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphRasriMM)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxCheiyngSaeThanMonthJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriYYLang)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxCheiyngSaeThanMM)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxBthBathPhphYearJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxCheiyngSaeThanYY)
        Me.PanelCheiyngSae.Controls.Add(Me.LabelPhphRasriYY)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriYearJornBon)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriMMLang)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriMonthJornBon)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxBthBathPhphWaiJorn)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriWaiJornBon)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriWaiJornLang)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriMonthJornLang)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriDDLang)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriTTLang)
        Me.PanelCheiyngSae.Controls.Add(Me.PictureBoxPhphRasriYearJornLang)
        Me.PanelCheiyngSae.Controls.Add(Me.ShapeContainer9)
        Me.PanelCheiyngSae.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCheiyngSae.Location = New System.Drawing.Point(3, 3)
        Me.PanelCheiyngSae.Name = "PanelCheiyngSae"
        Me.PanelCheiyngSae.Size = New System.Drawing.Size(82, 53)
        Me.PanelCheiyngSae.TabIndex = 607
        '
        'ButtonPrintImageCheiyngSae
        '
        Me.ButtonPrintImageCheiyngSae.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageCheiyngSae.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageCheiyngSae.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageCheiyngSae.Location = New System.Drawing.Point(690, 0)
        Me.ButtonPrintImageCheiyngSae.Name = "ButtonPrintImageCheiyngSae"
        Me.ButtonPrintImageCheiyngSae.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageCheiyngSae.TabIndex = 689
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageCheiyngSae, "บันทึกรูปภาพ")
        Me.ButtonPrintImageCheiyngSae.UseVisualStyleBackColor = True
        Me.ButtonPrintImageCheiyngSae.Visible = False
        '
        'LabelPhphMonthJorn
        '
        Me.LabelPhphMonthJorn.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhphMonthJorn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphMonthJorn.ForeColor = System.Drawing.Color.Olive
        Me.LabelPhphMonthJorn.Location = New System.Drawing.Point(415, 194)
        Me.LabelPhphMonthJorn.Name = "LabelPhphMonthJorn"
        Me.LabelPhphMonthJorn.Size = New System.Drawing.Size(56, 18)
        Me.LabelPhphMonthJorn.TabIndex = 613
        Me.LabelPhphMonthJorn.Text = "เฉี่ยงแซ"
        Me.LabelPhphMonthJorn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPhphYearJorn
        '
        Me.LabelPhphYearJorn.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhphYearJorn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphYearJorn.ForeColor = System.Drawing.Color.Olive
        Me.LabelPhphYearJorn.Location = New System.Drawing.Point(349, 194)
        Me.LabelPhphYearJorn.Name = "LabelPhphYearJorn"
        Me.LabelPhphYearJorn.Size = New System.Drawing.Size(56, 18)
        Me.LabelPhphYearJorn.TabIndex = 612
        Me.LabelPhphYearJorn.Text = "เฉี่ยงแซ"
        Me.LabelPhphYearJorn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPhphWaiJorn
        '
        Me.LabelPhphWaiJorn.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhphWaiJorn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphWaiJorn.ForeColor = System.Drawing.Color.Olive
        Me.LabelPhphWaiJorn.Location = New System.Drawing.Point(283, 194)
        Me.LabelPhphWaiJorn.Name = "LabelPhphWaiJorn"
        Me.LabelPhphWaiJorn.Size = New System.Drawing.Size(56, 18)
        Me.LabelPhphWaiJorn.TabIndex = 611
        Me.LabelPhphWaiJorn.Text = "เฉี่ยงแซ"
        Me.LabelPhphWaiJorn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPhphYY
        '
        Me.LabelPhphYY.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhphYY.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphYY.ForeColor = System.Drawing.Color.Olive
        Me.LabelPhphYY.Location = New System.Drawing.Point(217, 194)
        Me.LabelPhphYY.Name = "LabelPhphYY"
        Me.LabelPhphYY.Size = New System.Drawing.Size(56, 18)
        Me.LabelPhphYY.TabIndex = 610
        Me.LabelPhphYY.Text = "เฉี่ยงแซ"
        Me.LabelPhphYY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPhphMM
        '
        Me.LabelPhphMM.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhphMM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphMM.ForeColor = System.Drawing.Color.Olive
        Me.LabelPhphMM.Location = New System.Drawing.Point(156, 194)
        Me.LabelPhphMM.Name = "LabelPhphMM"
        Me.LabelPhphMM.Size = New System.Drawing.Size(56, 18)
        Me.LabelPhphMM.TabIndex = 609
        Me.LabelPhphMM.Text = "เฉี่ยงแซ"
        Me.LabelPhphMM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPhphDD
        '
        Me.LabelPhphDD.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhphDD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPhphDD.ForeColor = System.Drawing.Color.Olive
        Me.LabelPhphDD.Location = New System.Drawing.Point(95, 194)
        Me.LabelPhphDD.Name = "LabelPhphDD"
        Me.LabelPhphDD.Size = New System.Drawing.Size(56, 18)
        Me.LabelPhphDD.TabIndex = 608
    End Sub
End Class
