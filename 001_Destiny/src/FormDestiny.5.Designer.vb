Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        Me.PictureBoxKalang5ThatuRasriLangWaiJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriLangWaiJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriLangWaiJorn.TabIndex = 613
        Me.PictureBoxKalang5ThatuRasriLangWaiJorn.TabStop = False
        Me.LabelKalang5ThatuRasriDD.AutoSize = True
        Me.LabelKalang5ThatuRasriDD.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKalang5ThatuRasriDD.ForeColor = System.Drawing.Color.Black
        Me.LabelKalang5ThatuRasriDD.Location = New System.Drawing.Point(100, 34)
        Me.LabelKalang5ThatuRasriDD.Name = "LabelKalang5ThatuRasriDD"
        Me.LabelKalang5ThatuRasriDD.Size = New System.Drawing.Size(47, 18)
        Me.LabelKalang5ThatuRasriDD.TabIndex = 616
        Me.LabelKalang5ThatuRasriDD.Text = "วันเกิด"
        Me.PictureBoxKalang5ThatuRasriBonTT.Location = New System.Drawing.Point(49, 62)
        Me.PictureBoxKalang5ThatuRasriBonTT.Name = "PictureBoxKalang5ThatuRasriBonTT"
        Me.PictureBoxKalang5ThatuRasriBonTT.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriBonTT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriBonTT.TabIndex = 603
        Me.PictureBoxKalang5ThatuRasriBonTT.TabStop = False
        Me.PictureBoxKalang5ThatuRasriLangMM.Location = New System.Drawing.Point(171, 96)
        Me.PictureBoxKalang5ThatuRasriLangMM.Name = "PictureBoxKalang5ThatuRasriLangMM"
        Me.PictureBoxKalang5ThatuRasriLangMM.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriLangMM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriLangMM.TabIndex = 605
        Me.PictureBoxKalang5ThatuRasriLangMM.TabStop = False
        Me.LabelKalang5ThatuRasriYY.AutoSize = True
        Me.LabelKalang5ThatuRasriYY.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKalang5ThatuRasriYY.ForeColor = System.Drawing.Color.Black
        Me.LabelKalang5ThatuRasriYY.Location = New System.Drawing.Point(225, 34)
        Me.LabelKalang5ThatuRasriYY.Name = "LabelKalang5ThatuRasriYY"
        Me.LabelKalang5ThatuRasriYY.Size = New System.Drawing.Size(40, 18)
        Me.LabelKalang5ThatuRasriYY.TabIndex = 614
        Me.LabelKalang5ThatuRasriYY.Text = "ปีเกิด"
        Me.LabelKalang5ThatuRasriMM.AutoSize = True
        Me.LabelKalang5ThatuRasriMM.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKalang5ThatuRasriMM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKalang5ThatuRasriMM.Location = New System.Drawing.Point(153, 34)
        Me.LabelKalang5ThatuRasriMM.Name = "LabelKalang5ThatuRasriMM"
        Me.LabelKalang5ThatuRasriMM.Size = New System.Drawing.Size(63, 18)
        Me.LabelKalang5ThatuRasriMM.TabIndex = 615
        Me.LabelKalang5ThatuRasriMM.Text = "เดือนเกิด"
        Me.PictureBoxKalang5ThatuRasriLangYY.Location = New System.Drawing.Point(232, 96)
        Me.PictureBoxKalang5ThatuRasriLangYY.Name = "PictureBoxKalang5ThatuRasriLangYY"
        Me.PictureBoxKalang5ThatuRasriLangYY.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriLangYY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriLangYY.TabIndex = 604
        Me.PictureBoxKalang5ThatuRasriLangYY.TabStop = False
        Me.PictureBoxAnalyzeDestinyIdea.Image = CType(resources.GetObject("PictureBoxAnalyzeDestinyIdea.Image"), System.Drawing.Image)
        Me.PictureBoxAnalyzeDestinyIdea.Location = New System.Drawing.Point(350, 560)
        Me.PictureBoxAnalyzeDestinyIdea.Name = "PictureBoxAnalyzeDestinyIdea"
        Me.PictureBoxAnalyzeDestinyIdea.Size = New System.Drawing.Size(24, 33)
        Me.PictureBoxAnalyzeDestinyIdea.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxAnalyzeDestinyIdea.TabIndex = 586
        Me.PictureBoxAnalyzeDestinyIdea.TabStop = False
        Me.LabelProgrammer7.AutoSize = True
        Me.LabelProgrammer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer7.Location = New System.Drawing.Point(0, 0)
        Me.LabelProgrammer7.Name = "LabelProgrammer7"
        Me.LabelProgrammer7.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer7.TabIndex = 577
        Me.LabelProgrammer7.Text = "โปรแกรมโดย นายสมมติ ตัวอย่าง ศิษย์รุ่นที่ 27"
        Me.LabelBriWar3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBriWar3.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelBriWar3.Location = New System.Drawing.Point(503, 409)
        Me.LabelBriWar3.Name = "LabelBriWar3"
        Me.LabelBriWar3.Size = New System.Drawing.Size(120, 18)
        Me.LabelBriWar3.TabIndex = 584
        Me.LabelBriWar3.Text = "สมดุล"
        Me.LabelBriWar3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PictureBox5e.Location = New System.Drawing.Point(58, 189)
        Me.PictureBox5e.Name = "PictureBox5e"
        Me.PictureBox5e.Size = New System.Drawing.Size(235, 227)
        Me.PictureBox5e.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5e.TabIndex = 462
        Me.PictureBox5e.TabStop = False
        Me.LabelDiThi3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDiThi3.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelDiThi3.Location = New System.Drawing.Point(355, 409)
        Me.LabelDiThi3.Name = "LabelDiThi3"
        Me.LabelDiThi3.Size = New System.Drawing.Size(120, 18)
        Me.LabelDiThi3.TabIndex = 583
        Me.LabelDiThi3.Text = "สมดุล"
        Me.LabelDiThi3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5e2.BackColor = System.Drawing.Color.Transparent
        Me.Label5e2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5e2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5e2.Location = New System.Drawing.Point(288, 234)
        Me.Label5e2.Name = "Label5e2"
        Me.Label5e2.Size = New System.Drawing.Size(37, 23)
        Me.Label5e2.TabIndex = 464
        Me.Label5e2.Text = "0"
        Me.Label5e3.BackColor = System.Drawing.Color.Transparent
        Me.Label5e3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5e3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5e3.Location = New System.Drawing.Point(249, 415)
        Me.Label5e3.Name = "Label5e3"
        Me.Label5e3.Size = New System.Drawing.Size(37, 23)
        Me.Label5e3.TabIndex = 465
        Me.Label5e3.Text = "0"
        Me.Label5e4.BackColor = System.Drawing.Color.Transparent
        Me.Label5e4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5e4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5e4.Location = New System.Drawing.Point(70, 415)
        Me.Label5e4.Name = "Label5e4"
        Me.Label5e4.Size = New System.Drawing.Size(37, 23)
        Me.Label5e4.TabIndex = 466
        Me.Label5e4.Text = "0"
        Me.Label5e4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelBriWar2.AutoSize = True
        Me.LabelBriWar2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBriWar2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelBriWar2.Location = New System.Drawing.Point(520, 380)
        Me.LabelBriWar2.Name = "LabelBriWar2"
        Me.LabelBriWar2.Size = New System.Drawing.Size(86, 19)
        Me.LabelBriWar2.TabIndex = 461
        Me.LabelBriWar2.Text = "กลุ่มบริวาร"
        Me.Label5e5.BackColor = System.Drawing.Color.Transparent
        Me.Label5e5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5e5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5e5.Location = New System.Drawing.Point(28, 234)
        Me.Label5e5.Name = "Label5e5"
        Me.Label5e5.Size = New System.Drawing.Size(37, 23)
        Me.Label5e5.TabIndex = 467
        Me.Label5e5.Text = "0"
        Me.Label5e5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelDiThi2.AutoSize = True
        Me.LabelDiThi2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDiThi2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelDiThi2.Location = New System.Drawing.Point(384, 380)
        Me.LabelDiThi2.Name = "LabelDiThi2"
        Me.LabelDiThi2.Size = New System.Drawing.Size(63, 19)
        Me.LabelDiThi2.TabIndex = 460
        Me.LabelDiThi2.Text = "กลุ่มดิถี"
        Me.LabelBriWar1.AutoSize = True
        Me.LabelBriWar1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBriWar1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelBriWar1.Location = New System.Drawing.Point(520, 357)
        Me.LabelBriWar1.Name = "LabelBriWar1"
        Me.LabelBriWar1.Size = New System.Drawing.Size(86, 19)
        Me.LabelBriWar1.TabIndex = 459
        Me.LabelBriWar1.Text = "กลุ่มบริวาร"
        Me.LabelDiThi1.AutoSize = True
        Me.LabelDiThi1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDiThi1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelDiThi1.Location = New System.Drawing.Point(384, 357)
        Me.LabelDiThi1.Name = "LabelDiThi1"
        Me.LabelDiThi1.Size = New System.Drawing.Size(63, 19)
        Me.LabelDiThi1.TabIndex = 458
        Me.LabelDiThi1.Text = "กลุ่มดิถี"
        Me.PictureBoxElementMeaning5.Location = New System.Drawing.Point(350, 748)
        Me.PictureBoxElementMeaning5.Name = "PictureBoxElementMeaning5"
        Me.PictureBoxElementMeaning5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxElementMeaning5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxElementMeaning5.TabIndex = 481
        Me.PictureBoxElementMeaning5.TabStop = False
        Me.PictureBoxBalance.Location = New System.Drawing.Point(372, 183)
        Me.PictureBoxBalance.Name = "PictureBoxBalance"
        Me.PictureBoxBalance.Size = New System.Drawing.Size(230, 172)
        Me.PictureBoxBalance.TabIndex = 457
        Me.PictureBoxBalance.TabStop = False
        Me.PictureBoxElementMeaning4.Location = New System.Drawing.Point(350, 718)
        Me.PictureBoxElementMeaning4.Name = "PictureBoxElementMeaning4"
        Me.PictureBoxElementMeaning4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxElementMeaning4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxElementMeaning4.TabIndex = 480
        Me.PictureBoxElementMeaning4.TabStop = False
        Me.LabelAnalyzeDestiny.AutoSize = True
        Me.LabelAnalyzeDestiny.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAnalyzeDestiny.ForeColor = System.Drawing.Color.Red
        Me.LabelAnalyzeDestiny.Location = New System.Drawing.Point(376, 567)
        Me.LabelAnalyzeDestiny.Name = "LabelAnalyzeDestiny"
        Me.LabelAnalyzeDestiny.Size = New System.Drawing.Size(98, 19)
        Me.LabelAnalyzeDestiny.TabIndex = 50
        Me.LabelAnalyzeDestiny.Text = "วิเคราะห์ราศี"
        Me.ToolTipDestiny.SetToolTip(Me.LabelAnalyzeDestiny, "วิเคราะห์ธาตุสำคัญ ตามหลักสูตรขั้น 4 ชมรมภูมิโหราศาสตร์")
        Me.PictureBoxElementMeaning3.Location = New System.Drawing.Point(350, 688)
        Me.PictureBoxElementMeaning3.Name = "PictureBoxElementMeaning3"
        Me.PictureBoxElementMeaning3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxElementMeaning3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxElementMeaning3.TabIndex = 479
        Me.PictureBoxElementMeaning3.TabStop = False
        Me.LabelMessageDestiny.AutoSize = True
        Me.LabelMessageDestiny.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMessageDestiny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMessageDestiny.Location = New System.Drawing.Point(350, 537)
        Me.LabelMessageDestiny.Name = "LabelMessageDestiny"
        Me.LabelMessageDestiny.Size = New System.Drawing.Size(81, 18)
        Me.LabelMessageDestiny.TabIndex = 49
        Me.LabelMessageDestiny.Text = "วิเคราะห์ราศี"
        Me.PictureBoxElementMeaning2.Location = New System.Drawing.Point(350, 658)
        Me.PictureBoxElementMeaning2.Name = "PictureBoxElementMeaning2"
        Me.PictureBoxElementMeaning2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxElementMeaning2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxElementMeaning2.TabIndex = 478
        Me.PictureBoxElementMeaning2.TabStop = False
        Me.LabelKaLangBriWar.AutoSize = True
        Me.LabelKaLangBriWar.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKaLangBriWar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelKaLangBriWar.Location = New System.Drawing.Point(350, 507)
        Me.LabelKaLangBriWar.Name = "LabelKaLangBriWar"
        Me.LabelKaLangBriWar.Size = New System.Drawing.Size(75, 18)
        Me.LabelKaLangBriWar.TabIndex = 48
        Me.LabelKaLangBriWar.Text = "กำลังบริวาร"
        Me.PictureBoxElementMeaning1.Location = New System.Drawing.Point(350, 628)
        Me.PictureBoxElementMeaning1.Name = "PictureBoxElementMeaning1"
        Me.PictureBoxElementMeaning1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxElementMeaning1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxElementMeaning1.TabIndex = 477
        Me.PictureBoxElementMeaning1.TabStop = False
        Me.LabelKaLangDiThi.AutoSize = True
        Me.LabelKaLangDiThi.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKaLangDiThi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelKaLangDiThi.Location = New System.Drawing.Point(350, 477)
        Me.LabelKaLangDiThi.Name = "LabelKaLangDiThi"
        Me.LabelKaLangDiThi.Size = New System.Drawing.Size(58, 18)
        Me.LabelKaLangDiThi.TabIndex = 47
        Me.LabelKaLangDiThi.Text = "กำลังดิถี"
        Me.LabelElementMeaning.AutoSize = True
        Me.LabelElementMeaning.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelElementMeaning.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelElementMeaning.Location = New System.Drawing.Point(350, 599)
        Me.LabelElementMeaning.Name = "LabelElementMeaning"
        Me.LabelElementMeaning.Size = New System.Drawing.Size(266, 23)
        Me.LabelElementMeaning.TabIndex = 62
        Me.LabelElementMeaning.Text = "บทบาท 5 ธาตุ (ของเจ้าชะตา)"
        Me.Label5e1.BackColor = System.Drawing.Color.Transparent
        Me.Label5e1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5e1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5e1.Location = New System.Drawing.Point(158, 165)
        Me.Label5e1.Name = "Label5e1"
        Me.Label5e1.Size = New System.Drawing.Size(37, 23)
        Me.Label5e1.TabIndex = 463
        Me.Label5e1.Text = "0"
        Me.Label5e1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelElement3.AutoSize = True
        Me.LabelElement3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelElement3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelElement3.Location = New System.Drawing.Point(379, 689)
        Me.LabelElement3.Name = "LabelElement3"
        Me.LabelElement3.Size = New System.Drawing.Size(32, 18)
        Me.LabelElement3.TabIndex = 65
        Me.LabelElement3.Text = "ธาตุ"
        Me.PictureBoxThermometer.Location = New System.Drawing.Point(58, 521)
        Me.PictureBoxThermometer.Name = "PictureBoxThermometer"
        Me.PictureBoxThermometer.Size = New System.Drawing.Size(90, 192)
        Me.PictureBoxThermometer.TabIndex = 468
        Me.PictureBoxThermometer.TabStop = False
        Me.LabelElement4.AutoSize = True
        Me.LabelElement4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelElement4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelElement4.Location = New System.Drawing.Point(379, 719)
        Me.LabelElement4.Name = "LabelElement4"
        Me.LabelElement4.Size = New System.Drawing.Size(32, 18)
        Me.LabelElement4.TabIndex = 66
        Me.LabelElement4.Text = "ธาตุ"
        Me.LabelThermometer.AutoSize = True
        Me.LabelThermometer.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometer.ForeColor = System.Drawing.Color.Blue
        Me.LabelThermometer.Location = New System.Drawing.Point(35, 477)
        Me.LabelThermometer.Name = "LabelThermometer"
        Me.LabelThermometer.Size = New System.Drawing.Size(142, 23)
        Me.LabelThermometer.TabIndex = 469
        Me.LabelThermometer.Text = "อุณหภูมิพื้นดวง"
        Me.LabelElement2.AutoSize = True
        Me.LabelElement2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelElement2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelElement2.Location = New System.Drawing.Point(379, 659)
        Me.LabelElement2.Name = "LabelElement2"
        Me.LabelElement2.Size = New System.Drawing.Size(32, 18)
        Me.LabelElement2.TabIndex = 64
        Me.LabelElement2.Text = "ธาตุ"
        Me.LabelThermometerTotal.AutoSize = True
        Me.LabelThermometerTotal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometerTotal.ForeColor = System.Drawing.Color.Black
        Me.LabelThermometerTotal.Location = New System.Drawing.Point(152, 535)
        Me.LabelThermometerTotal.Name = "LabelThermometerTotal"
        Me.LabelThermometerTotal.Size = New System.Drawing.Size(63, 19)
        Me.LabelThermometerTotal.TabIndex = 470
        Me.LabelThermometerTotal.Text = "อุณหภูมิ"
        Me.LabelElement5.AutoSize = True
        Me.LabelElement5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelElement5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelElement5.Location = New System.Drawing.Point(379, 749)
        Me.LabelElement5.Name = "LabelElement5"
        Me.LabelElement5.Size = New System.Drawing.Size(32, 18)
        Me.LabelElement5.TabIndex = 67
        Me.LabelElement5.Text = "ธาตุ"
        Me.LabelProgrammer2.AutoSize = True
        Me.LabelProgrammer2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer2.Location = New System.Drawing.Point(4, 790)
        Me.LabelProgrammer2.Name = "LabelProgrammer2"
        Me.LabelProgrammer2.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer2.TabIndex = 471
        Me.LabelProgrammer2.Text = "โปรแกรมโดย นายสมมติ ตัวอย่าง ศิษย์รุ่นที่ 27"
        Me.LabelElement1.AutoSize = True
        Me.LabelElement1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelElement1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelElement1.Location = New System.Drawing.Point(379, 629)
        Me.LabelElement1.Name = "LabelElement1"
        Me.LabelElement1.Size = New System.Drawing.Size(32, 18)
        Me.LabelElement1.TabIndex = 63
        Me.LabelElement1.Text = "ธาตุ"
        Me.LabelThermometerPercent1.AutoSize = True
        Me.LabelThermometerPercent1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometerPercent1.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelThermometerPercent1.Location = New System.Drawing.Point(54, 724)
        Me.LabelThermometerPercent1.Name = "LabelThermometerPercent1"
        Me.LabelThermometerPercent1.Size = New System.Drawing.Size(25, 19)
        Me.LabelThermometerPercent1.TabIndex = 472
        Me.LabelThermometerPercent1.Text = "%"
        Me.Label5e.AutoSize = True
        Me.Label5e.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5e.ForeColor = System.Drawing.Color.Blue
        Me.Label5e.Location = New System.Drawing.Point(35, 145)
        Me.Label5e.Name = "Label5e"
        Me.Label5e.Size = New System.Drawing.Size(89, 23)
        Me.Label5e.TabIndex = 476
        Me.Label5e.Text = "กำลังธาตุ"
        Me.LabelThermometerPercent2.AutoSize = True
        Me.LabelThermometerPercent2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometerPercent2.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelThermometerPercent2.Location = New System.Drawing.Point(54, 749)
        Me.LabelThermometerPercent2.Name = "LabelThermometerPercent2"
        Me.LabelThermometerPercent2.Size = New System.Drawing.Size(25, 19)
        Me.LabelThermometerPercent2.TabIndex = 473
        Me.LabelThermometerPercent2.Text = "%"
        Me.LabelBalance.AutoSize = True
        Me.LabelBalance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBalance.ForeColor = System.Drawing.Color.Blue
        Me.LabelBalance.Location = New System.Drawing.Point(349, 145)
        Me.LabelBalance.Name = "LabelBalance"
        Me.LabelBalance.Size = New System.Drawing.Size(105, 23)
        Me.LabelBalance.TabIndex = 475
        Me.LabelBalance.Text = "น้ำหนักดวง"
        Me.ShapeContainer10.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer10.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer10.Name = "ShapeContainer10"
        Me.ShapeContainer10.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShapeKalang5Thatu3, Me.LineShapeKalang5Thatu2, Me.LineShapeKalang5Thatu1})
        Me.ShapeContainer10.Size = New System.Drawing.Size(1118, 1424)
        Me.ShapeContainer10.TabIndex = 585
        Me.ShapeContainer10.TabStop = False
        Me.LineShape13.BorderColor = System.Drawing.Color.LightGray
        Me.LineShape13.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 409
        Me.LineShape13.X2 = 409
        Me.LineShape13.Y1 = 58
        Me.LineShape13.Y2 = 123
        Me.LineShape12.BorderColor = System.Drawing.Color.LightGray
        Me.LineShape12.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 343
        Me.LineShape12.X2 = 343
        Me.LineShape12.Y1 = 58
        Me.LineShape12.Y2 = 123
        Me.LineShape11.BorderColor = System.Drawing.Color.Gray
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 277
        Me.LineShape11.X2 = 277
        Me.LineShape11.Y1 = 36
        Me.LineShape11.Y2 = 123
        Me.LineShape10.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape10.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 0
        Me.LineShape10.X2 = 3005
        Me.LineShape10.Y1 = 135
        Me.LineShape10.Y2 = 135
        Me.LineShapeKalang5Thatu3.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShapeKalang5Thatu3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShapeKalang5Thatu3.Name = "LineShapeKalang5Thatu3"
        Me.LineShapeKalang5Thatu3.X1 = 0
        Me.LineShapeKalang5Thatu3.X2 = 3005
        Me.LineShapeKalang5Thatu3.Y1 = 785
        Me.LineShapeKalang5Thatu3.Y2 = 785
        Me.LineShapeKalang5Thatu2.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShapeKalang5Thatu2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShapeKalang5Thatu2.Name = "LineShapeKalang5Thatu2"
        Me.LineShapeKalang5Thatu2.X1 = 0
        Me.LineShapeKalang5Thatu2.X2 = 3005
        Me.LineShapeKalang5Thatu2.Y1 = 455
        Me.LineShapeKalang5Thatu2.Y2 = 455
        Me.LineShapeKalang5Thatu1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShapeKalang5Thatu1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShapeKalang5Thatu1.Name = "LineShapeKalang5Thatu1"
        Me.LineShapeKalang5Thatu1.X1 = 331
        Me.LineShapeKalang5Thatu1.X2 = 331
        Me.LineShapeKalang5Thatu1.Y1 = 135
        Me.LineShapeKalang5Thatu1.Y2 = 785
        Me.TabPageQimenDunjia.Controls.Add(Me.PanelQimenDunJia)
        Me.TabPageQimenDunjia.Location = New System.Drawing.Point(4, 33)
        Me.TabPageQimenDunjia.Name = "TabPageQimenDunjia"
        Me.TabPageQimenDunjia.Size = New System.Drawing.Size(992, 963)
        Me.TabPageQimenDunjia.TabIndex = 7
        Me.TabPageQimenDunjia.Text = "คี่มึ้งตุ้งกะ"
        Me.TabPageQimenDunjia.UseVisualStyleBackColor = True
        Me.PanelQimenDunJia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelQimenDunJia.Controls.Add(Me.ButtonQimenOnline)
        Me.PanelQimenDunJia.Controls.Add(Me.ButtonQmZoomout)
        Me.PanelQimenDunJia.Controls.Add(Me.ButtonQmZoomin)
        Me.PanelQimenDunJia.Controls.Add(Me.PanelWebBrowserQimenDunjia)
        Me.PanelQimenDunJia.Controls.Add(Me.ButtonPrintImageQimenDunjia)
        Me.PanelQimenDunJia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelQimenDunJia.Location = New System.Drawing.Point(0, 0)
        Me.PanelQimenDunJia.Name = "PanelQimenDunJia"
        Me.PanelQimenDunJia.Size = New System.Drawing.Size(992, 963)
        Me.PanelQimenDunJia.TabIndex = 1
        Me.ButtonQmZoomout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQmZoomout.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonQmZoomout.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonQmZoomout.Location = New System.Drawing.Point(690, 82)
        Me.ButtonQmZoomout.Name = "ButtonQmZoomout"
        Me.ButtonQmZoomout.Size = New System.Drawing.Size(36, 36)
        Me.ButtonQmZoomout.TabIndex = 695
        Me.ToolTipDestiny.SetToolTip(Me.ButtonQmZoomout, "Zoom out")
        Me.ButtonQmZoomout.UseVisualStyleBackColor = True
        Me.ButtonQmZoomin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQmZoomin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonQmZoomin.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonQmZoomin.Location = New System.Drawing.Point(690, 40)
        Me.ButtonQmZoomin.Name = "ButtonQmZoomin"
        Me.ButtonQmZoomin.Size = New System.Drawing.Size(36, 36)
        Me.ButtonQmZoomin.TabIndex = 694
        Me.ToolTipDestiny.SetToolTip(Me.ButtonQmZoomin, "Zoom in")
        Me.ButtonQmZoomin.UseVisualStyleBackColor = True
        Me.PanelWebBrowserQimenDunjia.Controls.Add(Me.WebBrowserQimenDunjia)
        Me.PanelWebBrowserQimenDunjia.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelWebBrowserQimenDunjia.Location = New System.Drawing.Point(0, 0)
        Me.PanelWebBrowserQimenDunjia.Name = "PanelWebBrowserQimenDunjia"
        Me.PanelWebBrowserQimenDunjia.Size = New System.Drawing.Size(689, 959)
        Me.PanelWebBrowserQimenDunjia.TabIndex = 693
        Me.WebBrowserQimenDunjia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowserQimenDunjia.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowserQimenDunjia.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserQimenDunjia.Name = "WebBrowserQimenDunjia"
        Me.WebBrowserQimenDunjia.ScrollBarsEnabled = False
        Me.WebBrowserQimenDunjia.Size = New System.Drawing.Size(689, 959)
        Me.WebBrowserQimenDunjia.TabIndex = 0
        Me.ToolTipDestiny.SetToolTip(Me.WebBrowserQimenDunjia, "ขยายหรือย่อการแสดงผล กด Ctrl+ หรือ Ctrl-")
        Me.ButtonPrintImageQimenDunjia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageQimenDunjia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageQimenDunjia.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageQimenDunjia.Location = New System.Drawing.Point(690, 0)
        Me.ButtonPrintImageQimenDunjia.Name = "ButtonPrintImageQimenDunjia"
        Me.ButtonPrintImageQimenDunjia.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageQimenDunjia.TabIndex = 692
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageQimenDunjia, "บันทึกรูปภาพ")
        Me.ButtonPrintImageQimenDunjia.UseVisualStyleBackColor = True
        Me.ButtonPrintImageQimenDunjia.Visible = False
        Me.TabPageWikheraahDwngBeuxngtn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageWikheraahDwngBeuxngtn.Controls.Add(Me.PanelWikheraahDwngBeuxngtn)
        Me.TabPageWikheraahDwngBeuxngtn.Location = New System.Drawing.Point(4, 33)
        Me.TabPageWikheraahDwngBeuxngtn.Name = "TabPageWikheraahDwngBeuxngtn"
        Me.TabPageWikheraahDwngBeuxngtn.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageWikheraahDwngBeuxngtn.Size = New System.Drawing.Size(92, 63)
        Me.TabPageWikheraahDwngBeuxngtn.TabIndex = 1
        Me.TabPageWikheraahDwngBeuxngtn.Text = "พยากรณ์ดวง"
        Me.TabPageWikheraahDwngBeuxngtn.UseVisualStyleBackColor = True
        Me.PanelWikheraahDwngBeuxngtn.AutoScroll = True
        Me.PanelWikheraahDwngBeuxngtn.BackColor = System.Drawing.Color.White
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.ButtonPrintImageWikheraahDwngBeuxngtn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriBonYearJorn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelWikheraahDwngRasriTT)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriBonMonthJorn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriBonWaiJorn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelWikheraahDwngRasriWaiJorn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriBonYY)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriLangMonthJorn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelWikheraahDwngRasriYearJorn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriBonMM)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriLangTT)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriLangYearJorn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelWikheraahDwngRasriMonthJorn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriBonDD)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriLangDD)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriLangWaiJorn)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelWikheraahDwngRasriDD)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriBonTT)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriLangMM)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelWikheraahDwngRasriYY)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelWikheraahDwngRasriMM)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxWikheraahDwngRasriLangYY)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelProgrammer8)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelDestinyAnalyzeThisMonth5)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelXupnisay2)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelDestinyAnalyzeThisMonth4)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelPredictedToHaveChildrenFromFatherMother2)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelDestinyAnalyzeThisMonth3)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelPredictedToHaveChildrenFromFatherMother1)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelDestinyAnalyzeThisMonth2)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxPredictedToHaveChildren)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelDestinyAnalyzeThisMonth1)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelPredictedToHaveChildrenRemark)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelYearChong)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelPredictedToHaveChildrenFromPhph1)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelYearLucky)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelPredictedToHaveChildrenFromRasriLook1)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelMonthChong)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelPredictedToHaveChildrenFromRasriLook2)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelMonthLucky)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelPredictedToHaveChildren)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelPredictedToHaveChildrenFromPhph2)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxDithi)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelRasriLuk)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelProgrammer3)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelXupnisay1)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.LabelDithi)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.PictureBoxRasriLuk)
        Me.PanelWikheraahDwngBeuxngtn.Controls.Add(Me.ShapeContainer8)
        Me.PanelWikheraahDwngBeuxngtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelWikheraahDwngBeuxngtn.Location = New System.Drawing.Point(3, 3)
        Me.PanelWikheraahDwngBeuxngtn.Name = "PanelWikheraahDwngBeuxngtn"
        Me.PanelWikheraahDwngBeuxngtn.Size = New System.Drawing.Size(82, 53)
        Me.PanelWikheraahDwngBeuxngtn.TabIndex = 578
        Me.ButtonPrintImageWikheraahDwngBeuxngtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageWikheraahDwngBeuxngtn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageWikheraahDwngBeuxngtn.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageWikheraahDwngBeuxngtn.Location = New System.Drawing.Point(690, 0)
        Me.ButtonPrintImageWikheraahDwngBeuxngtn.Name = "ButtonPrintImageWikheraahDwngBeuxngtn"
        Me.ButtonPrintImageWikheraahDwngBeuxngtn.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageWikheraahDwngBeuxngtn.TabIndex = 686
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageWikheraahDwngBeuxngtn, "บันทึกรูปภาพ")
        Me.ButtonPrintImageWikheraahDwngBeuxngtn.UseVisualStyleBackColor = True
        Me.ButtonPrintImageWikheraahDwngBeuxngtn.Visible = False
        Me.PictureBoxWikheraahDwngRasriBonYearJorn.Location = New System.Drawing.Point(364, 62)
        Me.PictureBoxWikheraahDwngRasriBonYearJorn.Name = "PictureBoxWikheraahDwngRasriBonYearJorn"
        Me.PictureBoxWikheraahDwngRasriBonYearJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriBonYearJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriBonYearJorn.TabIndex = 588
        Me.PictureBoxWikheraahDwngRasriBonYearJorn.TabStop = False
        Me.LabelWikheraahDwngRasriTT.AutoSize = True
        Me.LabelWikheraahDwngRasriTT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWikheraahDwngRasriTT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelWikheraahDwngRasriTT.Location = New System.Drawing.Point(34, 34)
        Me.LabelWikheraahDwngRasriTT.Name = "LabelWikheraahDwngRasriTT"
        Me.LabelWikheraahDwngRasriTT.Size = New System.Drawing.Size(56, 18)
        Me.LabelWikheraahDwngRasriTT.TabIndex = 596
        Me.LabelWikheraahDwngRasriTT.Text = "ยามเกิด"
        Me.PictureBoxWikheraahDwngRasriBonMonthJorn.Location = New System.Drawing.Point(430, 62)
        Me.PictureBoxWikheraahDwngRasriBonMonthJorn.Name = "PictureBoxWikheraahDwngRasriBonMonthJorn"
        Me.PictureBoxWikheraahDwngRasriBonMonthJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriBonMonthJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriBonMonthJorn.TabIndex = 587
        Me.PictureBoxWikheraahDwngRasriBonMonthJorn.TabStop = False
        Me.PictureBoxWikheraahDwngRasriBonWaiJorn.Location = New System.Drawing.Point(298, 62)
        Me.PictureBoxWikheraahDwngRasriBonWaiJorn.Name = "PictureBoxWikheraahDwngRasriBonWaiJorn"
        Me.PictureBoxWikheraahDwngRasriBonWaiJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriBonWaiJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriBonWaiJorn.TabIndex = 589
        Me.PictureBoxWikheraahDwngRasriBonWaiJorn.TabStop = False
        Me.LabelWikheraahDwngRasriWaiJorn.AutoSize = True
        Me.LabelWikheraahDwngRasriWaiJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWikheraahDwngRasriWaiJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelWikheraahDwngRasriWaiJorn.Location = New System.Drawing.Point(292, 34)
        Me.LabelWikheraahDwngRasriWaiJorn.Name = "LabelWikheraahDwngRasriWaiJorn"
        Me.LabelWikheraahDwngRasriWaiJorn.Size = New System.Drawing.Size(38, 18)
        Me.LabelWikheraahDwngRasriWaiJorn.TabIndex = 599
        Me.LabelWikheraahDwngRasriWaiJorn.Text = "วัยจร"
        Me.PictureBoxWikheraahDwngRasriBonYY.Location = New System.Drawing.Point(232, 62)
        Me.PictureBoxWikheraahDwngRasriBonYY.Name = "PictureBoxWikheraahDwngRasriBonYY"
        Me.PictureBoxWikheraahDwngRasriBonYY.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriBonYY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriBonYY.TabIndex = 579
        Me.PictureBoxWikheraahDwngRasriBonYY.TabStop = False
        Me.PictureBoxWikheraahDwngRasriLangMonthJorn.Location = New System.Drawing.Point(430, 96)
        Me.PictureBoxWikheraahDwngRasriLangMonthJorn.Name = "PictureBoxWikheraahDwngRasriLangMonthJorn"
        Me.PictureBoxWikheraahDwngRasriLangMonthJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriLangMonthJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriLangMonthJorn.TabIndex = 590
        Me.PictureBoxWikheraahDwngRasriLangMonthJorn.TabStop = False
        Me.LabelWikheraahDwngRasriYearJorn.AutoSize = True
        Me.LabelWikheraahDwngRasriYearJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWikheraahDwngRasriYearJorn.ForeColor = System.Drawing.Color.Black
        Me.LabelWikheraahDwngRasriYearJorn.Location = New System.Drawing.Point(362, 34)
        Me.LabelWikheraahDwngRasriYearJorn.Name = "LabelWikheraahDwngRasriYearJorn"
        Me.LabelWikheraahDwngRasriYearJorn.Size = New System.Drawing.Size(31, 18)
        Me.LabelWikheraahDwngRasriYearJorn.TabIndex = 598
        Me.LabelWikheraahDwngRasriYearJorn.Text = "ปีจร"
        Me.PictureBoxWikheraahDwngRasriBonMM.Location = New System.Drawing.Point(171, 62)
        Me.PictureBoxWikheraahDwngRasriBonMM.Name = "PictureBoxWikheraahDwngRasriBonMM"
        Me.PictureBoxWikheraahDwngRasriBonMM.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriBonMM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriBonMM.TabIndex = 580
        Me.PictureBoxWikheraahDwngRasriBonMM.TabStop = False
        Me.PictureBoxWikheraahDwngRasriLangTT.Location = New System.Drawing.Point(49, 96)
        Me.PictureBoxWikheraahDwngRasriLangTT.Name = "PictureBoxWikheraahDwngRasriLangTT"
        Me.PictureBoxWikheraahDwngRasriLangTT.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriLangTT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriLangTT.TabIndex = 586
        Me.PictureBoxWikheraahDwngRasriLangTT.TabStop = False
        Me.PictureBoxWikheraahDwngRasriLangYearJorn.Location = New System.Drawing.Point(364, 96)
        Me.PictureBoxWikheraahDwngRasriLangYearJorn.Name = "PictureBoxWikheraahDwngRasriLangYearJorn"
        Me.PictureBoxWikheraahDwngRasriLangYearJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriLangYearJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriLangYearJorn.TabIndex = 591
        Me.PictureBoxWikheraahDwngRasriLangYearJorn.TabStop = False
        Me.LabelWikheraahDwngRasriMonthJorn.AutoSize = True
        Me.LabelWikheraahDwngRasriMonthJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWikheraahDwngRasriMonthJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelWikheraahDwngRasriMonthJorn.Location = New System.Drawing.Point(416, 34)
        Me.LabelWikheraahDwngRasriMonthJorn.Name = "LabelWikheraahDwngRasriMonthJorn"
        Me.LabelWikheraahDwngRasriMonthJorn.Size = New System.Drawing.Size(54, 18)
        Me.LabelWikheraahDwngRasriMonthJorn.TabIndex = 597
        Me.LabelWikheraahDwngRasriMonthJorn.Text = "เดือนจร"
        Me.PictureBoxWikheraahDwngRasriBonDD.Location = New System.Drawing.Point(110, 62)
        Me.PictureBoxWikheraahDwngRasriBonDD.Name = "PictureBoxWikheraahDwngRasriBonDD"
        Me.PictureBoxWikheraahDwngRasriBonDD.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriBonDD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriBonDD.TabIndex = 581
        Me.PictureBoxWikheraahDwngRasriBonDD.TabStop = False
        Me.PictureBoxWikheraahDwngRasriLangDD.Location = New System.Drawing.Point(110, 96)
        Me.PictureBoxWikheraahDwngRasriLangDD.Name = "PictureBoxWikheraahDwngRasriLangDD"
        Me.PictureBoxWikheraahDwngRasriLangDD.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriLangDD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriLangDD.TabIndex = 585
        Me.PictureBoxWikheraahDwngRasriLangDD.TabStop = False
        Me.PictureBoxWikheraahDwngRasriLangWaiJorn.Location = New System.Drawing.Point(298, 96)
        Me.PictureBoxWikheraahDwngRasriLangWaiJorn.Name = "PictureBoxWikheraahDwngRasriLangWaiJorn"
        Me.PictureBoxWikheraahDwngRasriLangWaiJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriLangWaiJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriLangWaiJorn.TabIndex = 592
        Me.PictureBoxWikheraahDwngRasriLangWaiJorn.TabStop = False
        Me.LabelWikheraahDwngRasriDD.AutoSize = True
        Me.LabelWikheraahDwngRasriDD.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWikheraahDwngRasriDD.ForeColor = System.Drawing.Color.Black
        Me.LabelWikheraahDwngRasriDD.Location = New System.Drawing.Point(100, 34)
        Me.LabelWikheraahDwngRasriDD.Name = "LabelWikheraahDwngRasriDD"
        Me.LabelWikheraahDwngRasriDD.Size = New System.Drawing.Size(47, 18)
        Me.LabelWikheraahDwngRasriDD.TabIndex = 595
        Me.LabelWikheraahDwngRasriDD.Text = "วันเกิด"
        Me.PictureBoxWikheraahDwngRasriBonTT.Location = New System.Drawing.Point(49, 62)
        Me.PictureBoxWikheraahDwngRasriBonTT.Name = "PictureBoxWikheraahDwngRasriBonTT"
        Me.PictureBoxWikheraahDwngRasriBonTT.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriBonTT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriBonTT.TabIndex = 582
        Me.PictureBoxWikheraahDwngRasriBonTT.TabStop = False
        Me.PictureBoxWikheraahDwngRasriLangMM.Location = New System.Drawing.Point(171, 96)
        Me.PictureBoxWikheraahDwngRasriLangMM.Name = "PictureBoxWikheraahDwngRasriLangMM"
        Me.PictureBoxWikheraahDwngRasriLangMM.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriLangMM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriLangMM.TabIndex = 584
        Me.PictureBoxWikheraahDwngRasriLangMM.TabStop = False
        Me.LabelWikheraahDwngRasriYY.AutoSize = True
        Me.LabelWikheraahDwngRasriYY.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWikheraahDwngRasriYY.ForeColor = System.Drawing.Color.Black
        Me.LabelWikheraahDwngRasriYY.Location = New System.Drawing.Point(225, 34)
        Me.LabelWikheraahDwngRasriYY.Name = "LabelWikheraahDwngRasriYY"
        Me.LabelWikheraahDwngRasriYY.Size = New System.Drawing.Size(40, 18)
        Me.LabelWikheraahDwngRasriYY.TabIndex = 593
        Me.LabelWikheraahDwngRasriYY.Text = "ปีเกิด"
        Me.LabelWikheraahDwngRasriMM.AutoSize = True
        Me.LabelWikheraahDwngRasriMM.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWikheraahDwngRasriMM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelWikheraahDwngRasriMM.Location = New System.Drawing.Point(153, 34)
        Me.LabelWikheraahDwngRasriMM.Name = "LabelWikheraahDwngRasriMM"
        Me.LabelWikheraahDwngRasriMM.Size = New System.Drawing.Size(63, 18)
        Me.LabelWikheraahDwngRasriMM.TabIndex = 594
        Me.LabelWikheraahDwngRasriMM.Text = "เดือนเกิด"
        Me.PictureBoxWikheraahDwngRasriLangYY.Location = New System.Drawing.Point(232, 96)
        Me.PictureBoxWikheraahDwngRasriLangYY.Name = "PictureBoxWikheraahDwngRasriLangYY"
        Me.PictureBoxWikheraahDwngRasriLangYY.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxWikheraahDwngRasriLangYY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxWikheraahDwngRasriLangYY.TabIndex = 583
        Me.PictureBoxWikheraahDwngRasriLangYY.TabStop = False
        Me.LabelProgrammer8.AutoSize = True
        Me.LabelProgrammer8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer8.Location = New System.Drawing.Point(0, 0)
        Me.LabelProgrammer8.Name = "LabelProgrammer8"
        Me.LabelProgrammer8.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer8.TabIndex = 577
        Me.LabelProgrammer8.Text = "โปรแกรมโดย นายสมมติ ตัวอย่าง ศิษย์รุ่นที่ 27"
        Me.LabelDestinyAnalyzeThisMonth5.AutoSize = True
        Me.LabelDestinyAnalyzeThisMonth5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDestinyAnalyzeThisMonth5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDestinyAnalyzeThisMonth5.Location = New System.Drawing.Point(34, 525)
        Me.LabelDestinyAnalyzeThisMonth5.Name = "LabelDestinyAnalyzeThisMonth5"
        Me.LabelDestinyAnalyzeThisMonth5.Size = New System.Drawing.Size(90, 19)
        Me.LabelDestinyAnalyzeThisMonth5.TabIndex = 61
        Me.LabelDestinyAnalyzeThisMonth5.Text = "วิเคราะห์ดวง"
        Me.LabelXupnisay2.AutoSize = True
        Me.LabelXupnisay2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXupnisay2.ForeColor = System.Drawing.Color.Red
        Me.LabelXupnisay2.Location = New System.Drawing.Point(34, 215)
        Me.LabelXupnisay2.Name = "LabelXupnisay2"
        Me.LabelXupnisay2.Size = New System.Drawing.Size(62, 19)
        Me.LabelXupnisay2.TabIndex = 484
        Me.LabelXupnisay2.Text = "อุปนิสัย"
        Me.LabelDestinyAnalyzeThisMonth4.AutoSize = True
        Me.LabelDestinyAnalyzeThisMonth4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDestinyAnalyzeThisMonth4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelDestinyAnalyzeThisMonth4.Location = New System.Drawing.Point(34, 492)
        Me.LabelDestinyAnalyzeThisMonth4.Name = "LabelDestinyAnalyzeThisMonth4"
        Me.LabelDestinyAnalyzeThisMonth4.Size = New System.Drawing.Size(90, 19)
        Me.LabelDestinyAnalyzeThisMonth4.TabIndex = 60
        Me.LabelDestinyAnalyzeThisMonth4.Text = "วิเคราะห์ดวง"
        Me.LabelPredictedToHaveChildrenFromFatherMother2.AutoSize = True
        Me.LabelPredictedToHaveChildrenFromFatherMother2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPredictedToHaveChildrenFromFatherMother2.ForeColor = System.Drawing.Color.Red
        Me.LabelPredictedToHaveChildrenFromFatherMother2.Location = New System.Drawing.Point(46, 783)
        Me.LabelPredictedToHaveChildrenFromFatherMother2.Name = "LabelPredictedToHaveChildrenFromFatherMother2"
        Me.LabelPredictedToHaveChildrenFromFatherMother2.Size = New System.Drawing.Size(108, 19)
        Me.LabelPredictedToHaveChildrenFromFatherMother2.TabIndex = 483
        Me.LabelPredictedToHaveChildrenFromFatherMother2.Text = "วิเคราะห์ราศีลูก"
        Me.LabelDestinyAnalyzeThisMonth3.AutoSize = True
        Me.LabelDestinyAnalyzeThisMonth3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDestinyAnalyzeThisMonth3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDestinyAnalyzeThisMonth3.Location = New System.Drawing.Point(34, 459)
        Me.LabelDestinyAnalyzeThisMonth3.Name = "LabelDestinyAnalyzeThisMonth3"
        Me.LabelDestinyAnalyzeThisMonth3.Size = New System.Drawing.Size(90, 19)
        Me.LabelDestinyAnalyzeThisMonth3.TabIndex = 59
        Me.LabelDestinyAnalyzeThisMonth3.Text = "วิเคราะห์ดวง"
        Me.LabelPredictedToHaveChildrenFromFatherMother1.AutoSize = True
        Me.LabelPredictedToHaveChildrenFromFatherMother1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))

    End Sub

End Class
