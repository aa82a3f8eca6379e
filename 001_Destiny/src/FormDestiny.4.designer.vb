Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TextBoxPowerElementAddCold11.Name = "TextBoxPowerElementAddCold11"
        Me.TextBoxPowerElementAddCold11.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold11.TabIndex = 721
        Me.TextBoxPowerElementAddCold11.Text = "1.55"
        '
        'TextBoxPowerElementAddCold12
        '
        Me.TextBoxPowerElementAddCold12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxPowerElementAddCold12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold12.Location = New System.Drawing.Point(262, 547)
        Me.TextBoxPowerElementAddCold12.Name = "TextBoxPowerElementAddCold12"
        Me.TextBoxPowerElementAddCold12.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold12.TabIndex = 720
        Me.TextBoxPowerElementAddCold12.Text = "1.75"
        '
        'TextBoxPowerElementAddWarm12
        '
        Me.TextBoxPowerElementAddWarm12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxPowerElementAddWarm12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm12.Location = New System.Drawing.Point(113, 547)
        Me.TextBoxPowerElementAddWarm12.Name = "TextBoxPowerElementAddWarm12"
        Me.TextBoxPowerElementAddWarm12.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm12.TabIndex = 719
        Me.TextBoxPowerElementAddWarm12.Text = "1.55"
        '
        'TextBoxPowerElementAddWarm11
        '
        Me.TextBoxPowerElementAddWarm11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxPowerElementAddWarm11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm11.Location = New System.Drawing.Point(113, 521)
        Me.TextBoxPowerElementAddWarm11.Name = "TextBoxPowerElementAddWarm11"
        Me.TextBoxPowerElementAddWarm11.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm11.TabIndex = 718
        Me.TextBoxPowerElementAddWarm11.Text = "1.75"
        '
        'LabelSumPowerElementAddWarm
        '
        Me.LabelSumPowerElementAddWarm.AutoSize = True
        Me.LabelSumPowerElementAddWarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelSumPowerElementAddWarm.ForeColor = System.Drawing.Color.Red
        Me.LabelSumPowerElementAddWarm.Location = New System.Drawing.Point(110, 452)
        Me.LabelSumPowerElementAddWarm.Name = "LabelSumPowerElementAddWarm"
        Me.LabelSumPowerElementAddWarm.Size = New System.Drawing.Size(31, 13)
        Me.LabelSumPowerElementAddWarm.TabIndex = 717
        Me.LabelSumPowerElementAddWarm.Text = "sum"
        '
        'TextBoxPowerElementAddWarm9
        '
        Me.TextBoxPowerElementAddWarm9.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxPowerElementAddWarm9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm9.Location = New System.Drawing.Point(110, 391)
        Me.TextBoxPowerElementAddWarm9.Name = "TextBoxPowerElementAddWarm9"
        Me.TextBoxPowerElementAddWarm9.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm9.TabIndex = 716
        Me.TextBoxPowerElementAddWarm9.Text = "0.2"
        '
        'TextBoxPowerElementAddWarm10
        '
        Me.TextBoxPowerElementAddWarm10.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxPowerElementAddWarm10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm10.Location = New System.Drawing.Point(110, 417)
        Me.TextBoxPowerElementAddWarm10.Name = "TextBoxPowerElementAddWarm10"
        Me.TextBoxPowerElementAddWarm10.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm10.TabIndex = 715
        Me.TextBoxPowerElementAddWarm10.Text = "0.35"
        '
        'LabelSumPowerElementAddCold
        '
        Me.LabelSumPowerElementAddCold.AutoSize = True
        Me.LabelSumPowerElementAddCold.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelSumPowerElementAddCold.ForeColor = System.Drawing.Color.Blue
        Me.LabelSumPowerElementAddCold.Location = New System.Drawing.Point(365, 452)
        Me.LabelSumPowerElementAddCold.Name = "LabelSumPowerElementAddCold"
        Me.LabelSumPowerElementAddCold.Size = New System.Drawing.Size(31, 13)
        Me.LabelSumPowerElementAddCold.TabIndex = 714
        Me.LabelSumPowerElementAddCold.Text = "sum"
        '
        'TextBoxPowerElementAddCold10
        '
        Me.TextBoxPowerElementAddCold10.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxPowerElementAddCold10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold10.Location = New System.Drawing.Point(280, 417)
        Me.TextBoxPowerElementAddCold10.Name = "TextBoxPowerElementAddCold10"
        Me.TextBoxPowerElementAddCold10.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold10.TabIndex = 713
        Me.TextBoxPowerElementAddCold10.Text = "0.35"
        '
        'TextBoxPowerElementAddCold9
        '
        Me.TextBoxPowerElementAddCold9.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxPowerElementAddCold9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold9.Location = New System.Drawing.Point(280, 391)
        Me.TextBoxPowerElementAddCold9.Name = "TextBoxPowerElementAddCold9"
        Me.TextBoxPowerElementAddCold9.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold9.TabIndex = 712
        Me.TextBoxPowerElementAddCold9.Text = "0.2"
        '
        'LabelShowAdjCold2
        '
        Me.LabelShowAdjCold2.AutoSize = True
        Me.LabelShowAdjCold2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowAdjCold2.ForeColor = System.Drawing.Color.Blue
        Me.LabelShowAdjCold2.Location = New System.Drawing.Point(765, 291)
        Me.LabelShowAdjCold2.Name = "LabelShowAdjCold2"
        Me.LabelShowAdjCold2.Size = New System.Drawing.Size(27, 143)
        Me.LabelShowAdjCold2.TabIndex = 711
        Me.LabelShowAdjCold2.Text = "/9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/5"
        '
        'LabelShowAdjColdWarm2
        '
        Me.LabelShowAdjColdWarm2.AutoSize = True
        Me.LabelShowAdjColdWarm2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowAdjColdWarm2.ForeColor = System.Drawing.Color.Red
        Me.LabelShowAdjColdWarm2.Location = New System.Drawing.Point(572, 291)
        Me.LabelShowAdjColdWarm2.Name = "LabelShowAdjColdWarm2"
        Me.LabelShowAdjColdWarm2.Size = New System.Drawing.Size(27, 143)
        Me.LabelShowAdjColdWarm2.TabIndex = 710
        Me.LabelShowAdjColdWarm2.Text = "/4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/11"
        Me.LabelShowAdjColdWarm2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPowerElementAddCold2
        '
        Me.LabelPowerElementAddCold2.AutoSize = True
        Me.LabelPowerElementAddCold2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddCold2.ForeColor = System.Drawing.Color.Blue
        Me.LabelPowerElementAddCold2.Location = New System.Drawing.Point(374, 291)
        Me.LabelPowerElementAddCold2.Name = "LabelPowerElementAddCold2"
        Me.LabelPowerElementAddCold2.Size = New System.Drawing.Size(27, 91)
        Me.LabelPowerElementAddCold2.TabIndex = 709
        Me.LabelPowerElementAddCold2.Text = "/9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/12"
        '
        'LabelPowerElementAddWarm2
        '
        Me.LabelPowerElementAddWarm2.AutoSize = True
        Me.LabelPowerElementAddWarm2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddWarm2.ForeColor = System.Drawing.Color.Red
        Me.LabelPowerElementAddWarm2.Location = New System.Drawing.Point(203, 291)
        Me.LabelPowerElementAddWarm2.Name = "LabelPowerElementAddWarm2"
        Me.LabelPowerElementAddWarm2.Size = New System.Drawing.Size(20, 91)
        Me.LabelPowerElementAddWarm2.TabIndex = 708
        Me.LabelPowerElementAddWarm2.Text = "/4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/6"
        Me.LabelPowerElementAddWarm2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelValueTotal
        '
        Me.LabelValueTotal.AutoSize = True
        Me.LabelValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelValueTotal.ForeColor = System.Drawing.Color.Black
        Me.LabelValueTotal.Location = New System.Drawing.Point(840, 218)
        Me.LabelValueTotal.Name = "LabelValueTotal"
        Me.LabelValueTotal.Size = New System.Drawing.Size(45, 13)
        Me.LabelValueTotal.TabIndex = 707
        Me.LabelValueTotal.Text = "ผลลัพธ์"
        '
        'LabelShowValueWarmCold
        '
        Me.LabelShowValueWarmCold.AutoSize = True
        Me.LabelShowValueWarmCold.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowValueWarmCold.ForeColor = System.Drawing.Color.Blue
        Me.LabelShowValueWarmCold.Location = New System.Drawing.Point(840, 291)
        Me.LabelShowValueWarmCold.Name = "LabelShowValueWarmCold"
        Me.LabelShowValueWarmCold.Size = New System.Drawing.Size(129, 143)
        Me.LabelShowValueWarmCold.TabIndex = 706
        Me.LabelShowValueWarmCold.Text = "ร้อนมาก <=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ร้อน <=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "สมดุล (ร้อนมากกว่า) <=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "สมดุล (เย็นมากกว่า) <=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "เย็น <=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "เย็นมาก <="
        Me.LabelShowValueWarmCold.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTipDestiny.SetToolTip(Me.LabelShowValueWarmCold, "ตาราง 7")
        '
        'LabelAdjustColdRemark
        '
        Me.LabelAdjustColdRemark.AutoSize = True
        Me.LabelAdjustColdRemark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAdjustColdRemark.ForeColor = System.Drawing.Color.Blue
        Me.LabelAdjustColdRemark.Location = New System.Drawing.Point(639, 218)
        Me.LabelAdjustColdRemark.Name = "LabelAdjustColdRemark"
        Me.LabelAdjustColdRemark.Size = New System.Drawing.Size(157, 65)
        Me.LabelAdjustColdRemark.TabIndex = 705
        Me.LabelAdjustColdRemark.Text = "ถ้าอยู่ในเดือน /12, /1, /2 และ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/9, /10, /5 และไม่มีธาตุไฟ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "อยู่ในดวงเลยจะเอาราศี (ด้านล่าง)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ก" &
    "ลุ่มธาตุทองและน้ำ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "มาคูณตัวแปร (เพิ่มกำลัง)"
        Me.ToolTipDestiny.SetToolTip(Me.LabelAdjustColdRemark, "ตาราง 4 หลักการ คือ ถ้าอยู่ในเดือนเย็น และไม่มีธาตุไฟอยู่ในดวงเลย ราศีกลุ่มเย็นจะมี" &
            "กำลังมากขึ้น")
        '
        'LabelAdjustWarmRemark
        '
        Me.LabelAdjustWarmRemark.AutoSize = True
        Me.LabelAdjustWarmRemark.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAdjustWarmRemark.ForeColor = System.Drawing.Color.Red
        Me.LabelAdjustWarmRemark.Location = New System.Drawing.Point(453, 218)
        Me.LabelAdjustWarmRemark.Name = "LabelAdjustWarmRemark"
        Me.LabelAdjustWarmRemark.Size = New System.Drawing.Size(157, 65)
        Me.LabelAdjustWarmRemark.TabIndex = 704
        Me.LabelAdjustWarmRemark.Text = "ถ้าอยู่ในเดือน /6, /7, /8 และ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " /3, /4, /11 และไม่มีธาตุน้ำ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "อยู่ในดวงเลยจะเอาราศี (ด้านล่าง)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "กลุ่" &
    "มธาตุไม้และไฟ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "มาคูณตัวแปร (เพิ่มกำลัง)"
        Me.ToolTipDestiny.SetToolTip(Me.LabelAdjustWarmRemark, "ตาราง 3 หลักการ คือ ถ้าอยู่ในเดือนร้อน และไม่มีธาตุน้ำอยู่ในดวงเลย ราศีกลุ่มร้อนจะมี" &
            "กำลังมากขึ้น")
        '
        'LabelPowerElementAddColdRemark1
        '
        Me.LabelPowerElementAddColdRemark1.AutoSize = True
        Me.LabelPowerElementAddColdRemark1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddColdRemark1.ForeColor = System.Drawing.Color.Blue
        Me.LabelPowerElementAddColdRemark1.Location = New System.Drawing.Point(250, 218)
        Me.LabelPowerElementAddColdRemark1.Name = "LabelPowerElementAddColdRemark1"
        Me.LabelPowerElementAddColdRemark1.Size = New System.Drawing.Size(156, 65)
        Me.LabelPowerElementAddColdRemark1.TabIndex = 703
        Me.LabelPowerElementAddColdRemark1.Text = "ถ้าอยู่ใน /6, /7, /8 และ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/3, /4, /11 จะเก็บแต้ม" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ราศีกลุ่มเย็นในพื้นดวง" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "หากผ" &
    "ลรวม มากกว่า 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ก็จะเอาราศีที่เช็คได้มาคูณผลรวม"
        Me.ToolTipDestiny.SetToolTip(Me.LabelPowerElementAddColdRemark1, "ตาราง 2 หลักการ คือ ราศีเย็น ถ้ามีธาตุส่งเสริมและคู่ธาตุ จะมีกำลังเพิ่มขึ้น")
        '
        'LabelPowerElementAddWarmRemark1
        '
        Me.LabelPowerElementAddWarmRemark1.AutoSize = True
        Me.LabelPowerElementAddWarmRemark1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddWarmRemark1.ForeColor = System.Drawing.Color.Red
        Me.LabelPowerElementAddWarmRemark1.Location = New System.Drawing.Point(87, 218)
        Me.LabelPowerElementAddWarmRemark1.Name = "LabelPowerElementAddWarmRemark1"
        Me.LabelPowerElementAddWarmRemark1.Size = New System.Drawing.Size(156, 65)
        Me.LabelPowerElementAddWarmRemark1.TabIndex = 702
        Me.LabelPowerElementAddWarmRemark1.Text = "ถ้าอยู่ใน /12, /1, /2 และ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/9, /10, /5 จะเก็บแต้ม" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ราศีกลุ่มร้อนในพื้นดวง" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "หา" &
    "กผลรวม มากกว่า 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ก็จะเอาราศีที่เช็คได้มาคูณผลรวม"
        Me.ToolTipDestiny.SetToolTip(Me.LabelPowerElementAddWarmRemark1, "ตาราง 1 หลักการ คือ ราศีร้อน ถ้ามีธาตุส่งเสริมและคู่ธาตุ จะมีกำลังเพิ่มขึ้น")
        '
        'LabelPowerElementAddCold1
        '
        Me.LabelPowerElementAddCold1.AutoSize = True
        Me.LabelPowerElementAddCold1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddCold1.ForeColor = System.Drawing.Color.Blue
        Me.LabelPowerElementAddCold1.Location = New System.Drawing.Point(250, 291)
        Me.LabelPowerElementAddCold1.Name = "LabelPowerElementAddCold1"
        Me.LabelPowerElementAddCold1.Size = New System.Drawing.Size(27, 143)
        Me.LabelPowerElementAddCold1.TabIndex = 701
        Me.LabelPowerElementAddCold1.Text = "7/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/2"
        Me.LabelPowerElementAddCold1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPowerElementAddWarm1
        '
        Me.LabelPowerElementAddWarm1.AutoSize = True
        Me.LabelPowerElementAddWarm1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddWarm1.ForeColor = System.Drawing.Color.Red
        Me.LabelPowerElementAddWarm1.Location = New System.Drawing.Point(78, 291)
        Me.LabelPowerElementAddWarm1.Name = "LabelPowerElementAddWarm1"
        Me.LabelPowerElementAddWarm1.Size = New System.Drawing.Size(27, 143)
        Me.LabelPowerElementAddWarm1.TabIndex = 700
        Me.LabelPowerElementAddWarm1.Text = "2/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/8"
        Me.LabelPowerElementAddWarm1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxPowerElementAddCold5
        '
        Me.TextBoxPowerElementAddCold5.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxPowerElementAddCold5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold5.Location = New System.Drawing.Point(328, 286)
        Me.TextBoxPowerElementAddCold5.Name = "TextBoxPowerElementAddCold5"
        Me.TextBoxPowerElementAddCold5.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold5.TabIndex = 699
        Me.TextBoxPowerElementAddCold5.Text = "0.7"
        '
        'TextBoxPowerElementAddCold6
        '
        Me.TextBoxPowerElementAddCold6.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxPowerElementAddCold6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold6.Location = New System.Drawing.Point(328, 312)
        Me.TextBoxPowerElementAddCold6.Name = "TextBoxPowerElementAddCold6"
        Me.TextBoxPowerElementAddCold6.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold6.TabIndex = 698
        Me.TextBoxPowerElementAddCold6.Text = "0.8"
        '
        'TextBoxPowerElementAddCold7
        '
        Me.TextBoxPowerElementAddCold7.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxPowerElementAddCold7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold7.Location = New System.Drawing.Point(328, 364)
        Me.TextBoxPowerElementAddCold7.Name = "TextBoxPowerElementAddCold7"
        Me.TextBoxPowerElementAddCold7.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold7.TabIndex = 697
        Me.TextBoxPowerElementAddCold7.Text = "0.55"
        '
        'TextBoxPowerElementAddCold8
        '
        Me.TextBoxPowerElementAddCold8.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxPowerElementAddCold8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold8.Location = New System.Drawing.Point(328, 339)
        Me.TextBoxPowerElementAddCold8.Name = "TextBoxPowerElementAddCold8"
        Me.TextBoxPowerElementAddCold8.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold8.TabIndex = 696
        Me.TextBoxPowerElementAddCold8.Text = "0.46"
        '
        'TextBoxPowerElementAddCold2
        '
        Me.TextBoxPowerElementAddCold2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxPowerElementAddCold2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold2.Location = New System.Drawing.Point(280, 312)
        Me.TextBoxPowerElementAddCold2.Name = "TextBoxPowerElementAddCold2"
        Me.TextBoxPowerElementAddCold2.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold2.TabIndex = 692
        Me.TextBoxPowerElementAddCold2.Text = "0.8"
        '
        'TextBoxPowerElementAddCold1
        '
        Me.TextBoxPowerElementAddCold1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxPowerElementAddCold1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold1.Location = New System.Drawing.Point(280, 286)
        Me.TextBoxPowerElementAddCold1.Name = "TextBoxPowerElementAddCold1"
        Me.TextBoxPowerElementAddCold1.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold1.TabIndex = 693
        Me.TextBoxPowerElementAddCold1.Text = "0.7"
        '
        'TextBoxPowerElementAddCold3
        '
        Me.TextBoxPowerElementAddCold3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxPowerElementAddCold3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold3.Location = New System.Drawing.Point(280, 364)
        Me.TextBoxPowerElementAddCold3.Name = "TextBoxPowerElementAddCold3"
        Me.TextBoxPowerElementAddCold3.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold3.TabIndex = 695
        Me.TextBoxPowerElementAddCold3.Text = "0.55"
        '
        'TextBoxPowerElementAddCold4
        '
        Me.TextBoxPowerElementAddCold4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxPowerElementAddCold4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold4.Location = New System.Drawing.Point(280, 339)
        Me.TextBoxPowerElementAddCold4.Name = "TextBoxPowerElementAddCold4"
        Me.TextBoxPowerElementAddCold4.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddCold4.TabIndex = 694
        Me.TextBoxPowerElementAddCold4.Text = "0.46"
        '
        'TextBoxPowerElementAddWarm5
        '
        Me.TextBoxPowerElementAddWarm5.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxPowerElementAddWarm5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm5.Location = New System.Drawing.Point(158, 312)
        Me.TextBoxPowerElementAddWarm5.Name = "TextBoxPowerElementAddWarm5"
        Me.TextBoxPowerElementAddWarm5.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm5.TabIndex = 691
        Me.TextBoxPowerElementAddWarm5.Text = "0.8"
        '
        'TextBoxPowerElementAddWarm6
        '
        Me.TextBoxPowerElementAddWarm6.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxPowerElementAddWarm6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm6.Location = New System.Drawing.Point(158, 286)
        Me.TextBoxPowerElementAddWarm6.Name = "TextBoxPowerElementAddWarm6"
        Me.TextBoxPowerElementAddWarm6.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm6.TabIndex = 690
        Me.TextBoxPowerElementAddWarm6.Text = "0.7"
        '
        'TextBoxPowerElementAddWarm7
        '
        Me.TextBoxPowerElementAddWarm7.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxPowerElementAddWarm7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm7.Location = New System.Drawing.Point(158, 364)
        Me.TextBoxPowerElementAddWarm7.Name = "TextBoxPowerElementAddWarm7"
        Me.TextBoxPowerElementAddWarm7.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm7.TabIndex = 689
        Me.TextBoxPowerElementAddWarm7.Text = "0.55"
        '
        'TextBoxPowerElementAddWarm8
        '
        Me.TextBoxPowerElementAddWarm8.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxPowerElementAddWarm8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm8.Location = New System.Drawing.Point(158, 339)
        Me.TextBoxPowerElementAddWarm8.Name = "TextBoxPowerElementAddWarm8"
        Me.TextBoxPowerElementAddWarm8.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm8.TabIndex = 688
        Me.TextBoxPowerElementAddWarm8.Text = "0.46"
        '
        'TextBoxPowerElementAddWarm3
        '
        Me.TextBoxPowerElementAddWarm3.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxPowerElementAddWarm3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm3.Location = New System.Drawing.Point(110, 364)
        Me.TextBoxPowerElementAddWarm3.Name = "TextBoxPowerElementAddWarm3"
        Me.TextBoxPowerElementAddWarm3.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm3.TabIndex = 687
        Me.TextBoxPowerElementAddWarm3.Text = "0.55"
        '
        'TextBoxPowerElementAddWarm4
        '
        Me.TextBoxPowerElementAddWarm4.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxPowerElementAddWarm4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm4.Location = New System.Drawing.Point(110, 339)
        Me.TextBoxPowerElementAddWarm4.Name = "TextBoxPowerElementAddWarm4"
        Me.TextBoxPowerElementAddWarm4.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm4.TabIndex = 686
        Me.TextBoxPowerElementAddWarm4.Text = "0.46"
        '
        'TextBoxPowerElementAddWarm1
        '
        Me.TextBoxPowerElementAddWarm1.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxPowerElementAddWarm1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm1.Location = New System.Drawing.Point(110, 312)
        Me.TextBoxPowerElementAddWarm1.Name = "TextBoxPowerElementAddWarm1"
        Me.TextBoxPowerElementAddWarm1.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm1.TabIndex = 685
        Me.TextBoxPowerElementAddWarm1.Text = "0.8"
        '
        'TextBoxPowerElementAddWarm2
        '
        Me.TextBoxPowerElementAddWarm2.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxPowerElementAddWarm2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm2.Location = New System.Drawing.Point(110, 286)
        Me.TextBoxPowerElementAddWarm2.Name = "TextBoxPowerElementAddWarm2"
        Me.TextBoxPowerElementAddWarm2.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm2.TabIndex = 684
        Me.TextBoxPowerElementAddWarm2.Text = "0.7"
        '
        'LabelThermometerDetail6
        '
        Me.LabelThermometerDetail6.AutoSize = True
        Me.LabelThermometerDetail6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometerDetail6.Location = New System.Drawing.Point(118, 194)
        Me.LabelThermometerDetail6.Name = "LabelThermometerDetail6"
        Me.LabelThermometerDetail6.Size = New System.Drawing.Size(77, 14)
        Me.LabelThermometerDetail6.TabIndex = 582
        Me.LabelThermometerDetail6.Text = "รายละเอียด6"
        '
        'LabelThermometerDetail5
        '
        Me.LabelThermometerDetail5.AutoSize = True
        Me.LabelThermometerDetail5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometerDetail5.ForeColor = System.Drawing.Color.Blue
        Me.LabelThermometerDetail5.Location = New System.Drawing.Point(421, 33)
        Me.LabelThermometerDetail5.Name = "LabelThermometerDetail5"
        Me.LabelThermometerDetail5.Size = New System.Drawing.Size(77, 14)
        Me.LabelThermometerDetail5.TabIndex = 581
        Me.LabelThermometerDetail5.Text = "รายละเอียด5"
        '
        'LabelThermometerDetail4
        '
        Me.LabelThermometerDetail4.AutoSize = True
        Me.LabelThermometerDetail4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometerDetail4.ForeColor = System.Drawing.Color.Blue
        Me.LabelThermometerDetail4.Location = New System.Drawing.Point(316, 33)
        Me.LabelThermometerDetail4.Name = "LabelThermometerDetail4"
        Me.LabelThermometerDetail4.Size = New System.Drawing.Size(69, 14)
        Me.LabelThermometerDetail4.TabIndex = 580
        Me.LabelThermometerDetail4.Text = "รายละเอียด4"
        '
        'LabelThermometerDetail3
        '
        Me.LabelThermometerDetail3.AutoSize = True
        Me.LabelThermometerDetail3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometerDetail3.ForeColor = System.Drawing.Color.Red
        Me.LabelThermometerDetail3.Location = New System.Drawing.Point(203, 33)
        Me.LabelThermometerDetail3.Name = "LabelThermometerDetail3"
        Me.LabelThermometerDetail3.Size = New System.Drawing.Size(77, 14)
        Me.LabelThermometerDetail3.TabIndex = 579
        Me.LabelThermometerDetail3.Text = "รายละเอียด3"
        '
        'LabelThermometerDetail1
        '
        Me.LabelThermometerDetail1.AutoSize = True
        Me.LabelThermometerDetail1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometerDetail1.Location = New System.Drawing.Point(4, 19)
        Me.LabelThermometerDetail1.Name = "LabelThermometerDetail1"
        Me.LabelThermometerDetail1.Size = New System.Drawing.Size(69, 14)
        Me.LabelThermometerDetail1.TabIndex = 482
        Me.LabelThermometerDetail1.Text = "รายละเอียด1"
        '
        'LabelShowAdj
        '
        Me.LabelShowAdj.AutoSize = True
        Me.LabelShowAdj.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowAdj.Location = New System.Drawing.Point(85, 589)
        Me.LabelShowAdj.Name = "LabelShowAdj"
        Me.LabelShowAdj.Size = New System.Drawing.Size(223, 13)
        Me.LabelShowAdj.TabIndex = 683
        Me.LabelShowAdj.Text = "* ป้อนข้อมูลเป็นตัวเลขและจุดทศนิยมเท่านั้น"
        '
        'LabelThermometerDetail2
        '
        Me.LabelThermometerDetail2.AutoSize = True
        Me.LabelThermometerDetail2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThermometerDetail2.ForeColor = System.Drawing.Color.Red
        Me.LabelThermometerDetail2.Location = New System.Drawing.Point(98, 19)
        Me.LabelThermometerDetail2.Name = "LabelThermometerDetail2"
        Me.LabelThermometerDetail2.Size = New System.Drawing.Size(69, 14)
        Me.LabelThermometerDetail2.TabIndex = 578
        Me.LabelThermometerDetail2.Text = "รายละเอียด2"
        '
        'LabelShowAdjColdWarm1
        '
        Me.LabelShowAdjColdWarm1.AutoSize = True
        Me.LabelShowAdjColdWarm1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowAdjColdWarm1.ForeColor = System.Drawing.Color.Red
        Me.LabelShowAdjColdWarm1.Location = New System.Drawing.Point(453, 291)
        Me.LabelShowAdjColdWarm1.Name = "LabelShowAdjColdWarm1"
        Me.LabelShowAdjColdWarm1.Size = New System.Drawing.Size(20, 143)
        Me.LabelShowAdjColdWarm1.TabIndex = 682
        Me.LabelShowAdjColdWarm1.Text = "2/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "3/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5/"
        Me.LabelShowAdjColdWarm1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxAdjustWarm12
        '
        Me.TextBoxAdjustWarm12.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxAdjustWarm12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm12.Location = New System.Drawing.Point(526, 391)
        Me.TextBoxAdjustWarm12.Name = "TextBoxAdjustWarm12"
        Me.TextBoxAdjustWarm12.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm12.TabIndex = 681
        Me.TextBoxAdjustWarm12.Text = "1.3"
        '
        'TextBoxAdjustCold12
        '
        Me.TextBoxAdjustCold12.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxAdjustCold12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold12.Location = New System.Drawing.Point(719, 391)
        Me.TextBoxAdjustCold12.Name = "TextBoxAdjustCold12"
        Me.TextBoxAdjustCold12.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold12.TabIndex = 680
        Me.TextBoxAdjustCold12.Text = "1.3"
        '
        'LabelShowAdjCold1
        '
        Me.LabelShowAdjCold1.AutoSize = True
        Me.LabelShowAdjCold1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowAdjCold1.ForeColor = System.Drawing.Color.Blue
        Me.LabelShowAdjCold1.Location = New System.Drawing.Point(639, 291)
        Me.LabelShowAdjCold1.Name = "LabelShowAdjCold1"
        Me.LabelShowAdjCold1.Size = New System.Drawing.Size(27, 143)
        Me.LabelShowAdjCold1.TabIndex = 679
        Me.LabelShowAdjCold1.Text = "7/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "9/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5/"
        Me.LabelShowAdjCold1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxAdjustWarm5
        '
        Me.TextBoxAdjustWarm5.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxAdjustWarm5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm5.Location = New System.Drawing.Point(476, 417)
        Me.TextBoxAdjustWarm5.Name = "TextBoxAdjustWarm5"
        Me.TextBoxAdjustWarm5.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm5.TabIndex = 677
        Me.TextBoxAdjustWarm5.Text = "1"
        '
        'TextBoxAdjustWarm6
        '
        Me.TextBoxAdjustWarm6.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxAdjustWarm6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm6.Location = New System.Drawing.Point(476, 391)
        Me.TextBoxAdjustWarm6.Name = "TextBoxAdjustWarm6"
        Me.TextBoxAdjustWarm6.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm6.TabIndex = 676
        Me.TextBoxAdjustWarm6.Text = "1"
        '
        'TextBoxAdjustWarm7
        '
        Me.TextBoxAdjustWarm7.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxAdjustWarm7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm7.Location = New System.Drawing.Point(526, 312)
        Me.TextBoxAdjustWarm7.Name = "TextBoxAdjustWarm7"
        Me.TextBoxAdjustWarm7.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm7.TabIndex = 675
        Me.TextBoxAdjustWarm7.Text = "1.3"
        '
        'TextBoxAdjustWarm8
        '
        Me.TextBoxAdjustWarm8.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxAdjustWarm8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm8.Location = New System.Drawing.Point(526, 286)
        Me.TextBoxAdjustWarm8.Name = "TextBoxAdjustWarm8"
        Me.TextBoxAdjustWarm8.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm8.TabIndex = 674
        Me.TextBoxAdjustWarm8.Text = "1.25"
        '
        'TextBoxAdjustWarm9
        '
        Me.TextBoxAdjustWarm9.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxAdjustWarm9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm9.Location = New System.Drawing.Point(526, 417)
        Me.TextBoxAdjustWarm9.Name = "TextBoxAdjustWarm9"
        Me.TextBoxAdjustWarm9.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm9.TabIndex = 673
        Me.TextBoxAdjustWarm9.Text = "1.2"
        '
        'TextBoxAdjustWarm10
        '
        Me.TextBoxAdjustWarm10.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxAdjustWarm10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm10.Location = New System.Drawing.Point(526, 364)
        Me.TextBoxAdjustWarm10.Name = "TextBoxAdjustWarm10"
        Me.TextBoxAdjustWarm10.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm10.TabIndex = 672
        Me.TextBoxAdjustWarm10.Text = "1.4"
        '
        'TextBoxAdjustWarm11
        '
        Me.TextBoxAdjustWarm11.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxAdjustWarm11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm11.Location = New System.Drawing.Point(526, 339)
        Me.TextBoxAdjustWarm11.Name = "TextBoxAdjustWarm11"
        Me.TextBoxAdjustWarm11.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm11.TabIndex = 671
        Me.TextBoxAdjustWarm11.Text = "1.35"
        '
        'TextBoxAdjustCold5
        '
        Me.TextBoxAdjustCold5.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxAdjustCold5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold5.Location = New System.Drawing.Point(670, 364)
        Me.TextBoxAdjustCold5.Name = "TextBoxAdjustCold5"
        Me.TextBoxAdjustCold5.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold5.TabIndex = 670
        Me.TextBoxAdjustCold5.Text = "1.4"
        '
        'TextBoxAdjustCold6
        '
        Me.TextBoxAdjustCold6.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxAdjustCold6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold6.Location = New System.Drawing.Point(670, 339)
        Me.TextBoxAdjustCold6.Name = "TextBoxAdjustCold6"
        Me.TextBoxAdjustCold6.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold6.TabIndex = 669
        Me.TextBoxAdjustCold6.Text = "1.35"
        '
        'TextBoxAdjustCold7
        '
        Me.TextBoxAdjustCold7.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxAdjustCold7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold7.Location = New System.Drawing.Point(719, 286)
        Me.TextBoxAdjustCold7.Name = "TextBoxAdjustCold7"
        Me.TextBoxAdjustCold7.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold7.TabIndex = 668
        Me.TextBoxAdjustCold7.Text = "1.25"
        '
        'TextBoxAdjustCold8
        '
        Me.TextBoxAdjustCold8.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxAdjustCold8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold8.Location = New System.Drawing.Point(719, 312)
        Me.TextBoxAdjustCold8.Name = "TextBoxAdjustCold8"
        Me.TextBoxAdjustCold8.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold8.TabIndex = 667
        Me.TextBoxAdjustCold8.Text = "1.3"
        '
        'TextBoxAdjustCold9
        '
        Me.TextBoxAdjustCold9.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxAdjustCold9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold9.Location = New System.Drawing.Point(719, 417)
        Me.TextBoxAdjustCold9.Name = "TextBoxAdjustCold9"
        Me.TextBoxAdjustCold9.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold9.TabIndex = 666
        Me.TextBoxAdjustCold9.Text = "1.2"
        '
        'TextBoxAdjustCold10
        '
        Me.TextBoxAdjustCold10.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxAdjustCold10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold10.Location = New System.Drawing.Point(719, 364)
        Me.TextBoxAdjustCold10.Name = "TextBoxAdjustCold10"
        Me.TextBoxAdjustCold10.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold10.TabIndex = 665
        Me.TextBoxAdjustCold10.Text = "1.4"
        '
        'TextBoxAdjustCold11
        '
        Me.TextBoxAdjustCold11.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBoxAdjustCold11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold11.Location = New System.Drawing.Point(719, 339)
        Me.TextBoxAdjustCold11.Name = "TextBoxAdjustCold11"
        Me.TextBoxAdjustCold11.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold11.TabIndex = 664
        Me.TextBoxAdjustCold11.Text = "1.35"
        '
        'TextBoxAdjustWarm3
        '
        Me.TextBoxAdjustWarm3.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxAdjustWarm3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm3.Location = New System.Drawing.Point(476, 364)
        Me.TextBoxAdjustWarm3.Name = "TextBoxAdjustWarm3"
        Me.TextBoxAdjustWarm3.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm3.TabIndex = 663
        Me.TextBoxAdjustWarm3.Text = "1.4"
        '
        'TextBoxAdjustWarm4
        '
        Me.TextBoxAdjustWarm4.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxAdjustWarm4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm4.Location = New System.Drawing.Point(476, 339)
        Me.TextBoxAdjustWarm4.Name = "TextBoxAdjustWarm4"
        Me.TextBoxAdjustWarm4.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm4.TabIndex = 662
        Me.TextBoxAdjustWarm4.Text = "1.35"
        '
        'TextBoxValueWarm1
        '
        Me.TextBoxValueWarm1.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxValueWarm1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxValueWarm1.Location = New System.Drawing.Point(972, 286)
        Me.TextBoxValueWarm1.Name = "TextBoxValueWarm1"
        Me.TextBoxValueWarm1.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxValueWarm1.TabIndex = 659
        Me.TextBoxValueWarm1.Text = "5"
        '
        'TextBoxAdjustCold2
        '
        Me.TextBoxAdjustCold2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxAdjustCold2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold2.Location = New System.Drawing.Point(670, 391)
        Me.TextBoxAdjustCold2.Name = "TextBoxAdjustCold2"
        Me.TextBoxAdjustCold2.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold2.TabIndex = 646
        Me.TextBoxAdjustCold2.Text = "1"
        '
        'TextBoxValueWarm2
        '
        Me.TextBoxValueWarm2.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxValueWarm2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxValueWarm2.Location = New System.Drawing.Point(972, 312)
        Me.TextBoxValueWarm2.Name = "TextBoxValueWarm2"
        Me.TextBoxValueWarm2.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxValueWarm2.TabIndex = 658
        Me.TextBoxValueWarm2.Text = "3.75"
        '
        'TextBoxAdjustCold1
        '
        Me.TextBoxAdjustCold1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxAdjustCold1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold1.Location = New System.Drawing.Point(670, 417)
        Me.TextBoxAdjustCold1.Name = "TextBoxAdjustCold1"
        Me.TextBoxAdjustCold1.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold1.TabIndex = 647
        Me.TextBoxAdjustCold1.Text = "1"
        '
        'TextBoxValueWarm3
        '
        Me.TextBoxValueWarm3.BackColor = System.Drawing.Color.Honeydew
        Me.TextBoxValueWarm3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxValueWarm3.Location = New System.Drawing.Point(972, 338)
        Me.TextBoxValueWarm3.Name = "TextBoxValueWarm3"
        Me.TextBoxValueWarm3.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxValueWarm3.TabIndex = 657
        Me.TextBoxValueWarm3.Text = "1"
        '
        'TextBoxAdjustWarm1
        '
        Me.TextBoxAdjustWarm1.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxAdjustWarm1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm1.Location = New System.Drawing.Point(476, 312)
        Me.TextBoxAdjustWarm1.Name = "TextBoxAdjustWarm1"
        Me.TextBoxAdjustWarm1.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm1.TabIndex = 656
        Me.TextBoxAdjustWarm1.Text = "1.3"
        '
        'TextBoxAdjustWarm2
        '
        Me.TextBoxAdjustWarm2.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxAdjustWarm2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustWarm2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAdjustWarm2.Location = New System.Drawing.Point(476, 286)
        Me.TextBoxAdjustWarm2.Name = "TextBoxAdjustWarm2"
        Me.TextBoxAdjustWarm2.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustWarm2.TabIndex = 655
        Me.TextBoxAdjustWarm2.Text = "1.25"
        '
        'TextBoxValueCold1
        '
        Me.TextBoxValueCold1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxValueCold1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxValueCold1.Location = New System.Drawing.Point(972, 416)
        Me.TextBoxValueCold1.Name = "TextBoxValueCold1"
        Me.TextBoxValueCold1.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxValueCold1.TabIndex = 650
        Me.TextBoxValueCold1.Text = "5"
        '
        'TextBoxAdjustCold3
        '
        Me.TextBoxAdjustCold3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxAdjustCold3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold3.Location = New System.Drawing.Point(670, 286)
        Me.TextBoxAdjustCold3.Name = "TextBoxAdjustCold3"
        Me.TextBoxAdjustCold3.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold3.TabIndex = 654
        Me.TextBoxAdjustCold3.Text = "1.25"
        '
        'TextBoxValueCold2
        '
        Me.TextBoxValueCold2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxValueCold2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxValueCold2.Location = New System.Drawing.Point(972, 390)
        Me.TextBoxValueCold2.Name = "TextBoxValueCold2"
        Me.TextBoxValueCold2.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxValueCold2.TabIndex = 651
        Me.TextBoxValueCold2.Text = "3.75"
        '
        'TextBoxAdjustCold4
        '
        Me.TextBoxAdjustCold4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxAdjustCold4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustCold4.Location = New System.Drawing.Point(670, 312)
        Me.TextBoxAdjustCold4.Name = "TextBoxAdjustCold4"
        Me.TextBoxAdjustCold4.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustCold4.TabIndex = 653
        Me.TextBoxAdjustCold4.Text = "1.3"
        '
        'TextBoxValueCold3
        '
        Me.TextBoxValueCold3.BackColor = System.Drawing.Color.Honeydew
        Me.TextBoxValueCold3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxValueCold3.Location = New System.Drawing.Point(972, 364)
        Me.TextBoxValueCold3.Name = "TextBoxValueCold3"
        Me.TextBoxValueCold3.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxValueCold3.TabIndex = 652
        Me.TextBoxValueCold3.Text = "1"
        '
        'PictureBoxKalang5ThatuRasriBonYearJorn
        '
        Me.PictureBoxKalang5ThatuRasriBonYearJorn.Location = New System.Drawing.Point(364, 62)
        Me.PictureBoxKalang5ThatuRasriBonYearJorn.Name = "PictureBoxKalang5ThatuRasriBonYearJorn"
        Me.PictureBoxKalang5ThatuRasriBonYearJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriBonYearJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriBonYearJorn.TabIndex = 609
        Me.PictureBoxKalang5ThatuRasriBonYearJorn.TabStop = False
        '
        'LabelKalang5ThatuRasriTT
        '
        Me.LabelKalang5ThatuRasriTT.AutoSize = True
        Me.LabelKalang5ThatuRasriTT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKalang5ThatuRasriTT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKalang5ThatuRasriTT.Location = New System.Drawing.Point(34, 34)
        Me.LabelKalang5ThatuRasriTT.Name = "LabelKalang5ThatuRasriTT"
        Me.LabelKalang5ThatuRasriTT.Size = New System.Drawing.Size(56, 18)
        Me.LabelKalang5ThatuRasriTT.TabIndex = 617
        Me.LabelKalang5ThatuRasriTT.Text = "ยามเกิด"
        '
        'PictureBoxKalang5ThatuRasriBonMonthJorn
        '
        Me.PictureBoxKalang5ThatuRasriBonMonthJorn.Location = New System.Drawing.Point(430, 62)
        Me.PictureBoxKalang5ThatuRasriBonMonthJorn.Name = "PictureBoxKalang5ThatuRasriBonMonthJorn"
        Me.PictureBoxKalang5ThatuRasriBonMonthJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriBonMonthJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriBonMonthJorn.TabIndex = 608
        Me.PictureBoxKalang5ThatuRasriBonMonthJorn.TabStop = False
        '
        'PictureBoxKalang5ThatuRasriBonWaiJorn
        '
        Me.PictureBoxKalang5ThatuRasriBonWaiJorn.Location = New System.Drawing.Point(298, 62)
        Me.PictureBoxKalang5ThatuRasriBonWaiJorn.Name = "PictureBoxKalang5ThatuRasriBonWaiJorn"
        Me.PictureBoxKalang5ThatuRasriBonWaiJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriBonWaiJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriBonWaiJorn.TabIndex = 610
        Me.PictureBoxKalang5ThatuRasriBonWaiJorn.TabStop = False
        '
        'LabelKalang5ThatuRasriWaiJorn
        '
        Me.LabelKalang5ThatuRasriWaiJorn.AutoSize = True
        Me.LabelKalang5ThatuRasriWaiJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKalang5ThatuRasriWaiJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKalang5ThatuRasriWaiJorn.Location = New System.Drawing.Point(292, 34)
        Me.LabelKalang5ThatuRasriWaiJorn.Name = "LabelKalang5ThatuRasriWaiJorn"
        Me.LabelKalang5ThatuRasriWaiJorn.Size = New System.Drawing.Size(38, 18)
        Me.LabelKalang5ThatuRasriWaiJorn.TabIndex = 620
        Me.LabelKalang5ThatuRasriWaiJorn.Text = "วัยจร"
        '
        'PictureBoxKalang5ThatuRasriBonYY
        '
        Me.PictureBoxKalang5ThatuRasriBonYY.Location = New System.Drawing.Point(232, 62)
        Me.PictureBoxKalang5ThatuRasriBonYY.Name = "PictureBoxKalang5ThatuRasriBonYY"
        Me.PictureBoxKalang5ThatuRasriBonYY.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriBonYY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriBonYY.TabIndex = 600
        Me.PictureBoxKalang5ThatuRasriBonYY.TabStop = False
        '
        'PictureBoxKalang5ThatuRasriLangMonthJorn
        '
        Me.PictureBoxKalang5ThatuRasriLangMonthJorn.Location = New System.Drawing.Point(430, 96)
        Me.PictureBoxKalang5ThatuRasriLangMonthJorn.Name = "PictureBoxKalang5ThatuRasriLangMonthJorn"
        Me.PictureBoxKalang5ThatuRasriLangMonthJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriLangMonthJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriLangMonthJorn.TabIndex = 611
        Me.PictureBoxKalang5ThatuRasriLangMonthJorn.TabStop = False
        '
        'LabelKalang5ThatuRasriYearJorn
        '
        Me.LabelKalang5ThatuRasriYearJorn.AutoSize = True
        Me.LabelKalang5ThatuRasriYearJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKalang5ThatuRasriYearJorn.ForeColor = System.Drawing.Color.Black
        Me.LabelKalang5ThatuRasriYearJorn.Location = New System.Drawing.Point(362, 34)
        Me.LabelKalang5ThatuRasriYearJorn.Name = "LabelKalang5ThatuRasriYearJorn"
        Me.LabelKalang5ThatuRasriYearJorn.Size = New System.Drawing.Size(31, 18)
        Me.LabelKalang5ThatuRasriYearJorn.TabIndex = 619
        Me.LabelKalang5ThatuRasriYearJorn.Text = "ปีจร"
        '
        'PictureBoxKalang5ThatuRasriBonMM
        '
        Me.PictureBoxKalang5ThatuRasriBonMM.Location = New System.Drawing.Point(171, 62)
        Me.PictureBoxKalang5ThatuRasriBonMM.Name = "PictureBoxKalang5ThatuRasriBonMM"
        Me.PictureBoxKalang5ThatuRasriBonMM.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriBonMM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriBonMM.TabIndex = 601
        Me.PictureBoxKalang5ThatuRasriBonMM.TabStop = False
        '
        'PictureBoxKalang5ThatuRasriLangTT
        '
        Me.PictureBoxKalang5ThatuRasriLangTT.Location = New System.Drawing.Point(49, 96)
        Me.PictureBoxKalang5ThatuRasriLangTT.Name = "PictureBoxKalang5ThatuRasriLangTT"
        Me.PictureBoxKalang5ThatuRasriLangTT.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriLangTT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriLangTT.TabIndex = 607
        Me.PictureBoxKalang5ThatuRasriLangTT.TabStop = False
        '
        'PictureBoxKalang5ThatuRasriLangYearJorn
        '
        Me.PictureBoxKalang5ThatuRasriLangYearJorn.Location = New System.Drawing.Point(364, 96)
        Me.PictureBoxKalang5ThatuRasriLangYearJorn.Name = "PictureBoxKalang5ThatuRasriLangYearJorn"
        Me.PictureBoxKalang5ThatuRasriLangYearJorn.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriLangYearJorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriLangYearJorn.TabIndex = 612
        Me.PictureBoxKalang5ThatuRasriLangYearJorn.TabStop = False
        '
        'LabelKalang5ThatuRasriMonthJorn
        '
        Me.LabelKalang5ThatuRasriMonthJorn.AutoSize = True
        Me.LabelKalang5ThatuRasriMonthJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKalang5ThatuRasriMonthJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKalang5ThatuRasriMonthJorn.Location = New System.Drawing.Point(416, 34)
        Me.LabelKalang5ThatuRasriMonthJorn.Name = "LabelKalang5ThatuRasriMonthJorn"
        Me.LabelKalang5ThatuRasriMonthJorn.Size = New System.Drawing.Size(54, 18)
        Me.LabelKalang5ThatuRasriMonthJorn.TabIndex = 618
        Me.LabelKalang5ThatuRasriMonthJorn.Text = "เดือนจร"
        '
        'PictureBoxKalang5ThatuRasriBonDD
        '
        Me.PictureBoxKalang5ThatuRasriBonDD.Location = New System.Drawing.Point(110, 62)
        Me.PictureBoxKalang5ThatuRasriBonDD.Name = "PictureBoxKalang5ThatuRasriBonDD"
        Me.PictureBoxKalang5ThatuRasriBonDD.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriBonDD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriBonDD.TabIndex = 602
        Me.PictureBoxKalang5ThatuRasriBonDD.TabStop = False
        '
        'PictureBoxKalang5ThatuRasriLangDD
        '
        Me.PictureBoxKalang5ThatuRasriLangDD.Location = New System.Drawing.Point(110, 96)
        Me.PictureBoxKalang5ThatuRasriLangDD.Name = "PictureBoxKalang5ThatuRasriLangDD"
        Me.PictureBoxKalang5ThatuRasriLangDD.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxKalang5ThatuRasriLangDD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKalang5ThatuRasriLangDD.TabIndex = 606
        Me.PictureBoxKalang5ThatuRasriLangDD.TabStop = False
        '
        'PictureBoxKalang5ThatuRasriLangWaiJorn
        '
        Me.PictureBoxKalang5ThatuRasriLangWaiJorn.Location = New System.Drawing.Point(298, 96)
        Me.PictureBoxKalang5ThatuRasriLangWaiJorn.Name = "PictureBoxKalang5ThatuRasriLangWaiJorn"
    End Sub
End Class
