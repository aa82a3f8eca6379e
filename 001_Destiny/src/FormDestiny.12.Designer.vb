Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        Me.ButtonLineMemo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonLineMemo.Location = New System.Drawing.Point(472, 300)
        Me.ButtonLineMemo.Name = "ButtonLineMemo"
        Me.ButtonLineMemo.Size = New System.Drawing.Size(153, 47)
        Me.ButtonLineMemo.TabIndex = 19
        Me.ButtonLineMemo.Text = "เพิ่มเส้น ----------"
        Me.ButtonLineMemo.UseVisualStyleBackColor = True
        '
        'LabelEvent1
        '
        Me.LabelEvent1.AutoSize = True
        Me.LabelEvent1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelEvent1.ForeColor = System.Drawing.Color.Blue
        Me.LabelEvent1.Location = New System.Drawing.Point(19, 270)
        Me.LabelEvent1.Name = "LabelEvent1"
        Me.LabelEvent1.Size = New System.Drawing.Size(250, 18)
        Me.LabelEvent1.TabIndex = 18
        Me.LabelEvent1.Text = "ต้องการบันทึกเหตุการณ์            พ.ศ."
        '
        'LabelPositionPakey
        '
        Me.LabelPositionPakey.AutoSize = True
        Me.LabelPositionPakey.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPositionPakey.ForeColor = System.Drawing.Color.Red
        Me.LabelPositionPakey.Location = New System.Drawing.Point(19, 133)
        Me.LabelPositionPakey.Name = "LabelPositionPakey"
        Me.LabelPositionPakey.Size = New System.Drawing.Size(173, 18)
        Me.LabelPositionPakey.TabIndex = 17
        Me.LabelPositionPakey.Text = "การรับเหรียญปรับแก้ดวง"
        '
        'ButtonPakeyMonthJorn
        '
        Me.ButtonPakeyMonthJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyMonthJorn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPakeyMonthJorn.Location = New System.Drawing.Point(544, 213)
        Me.ButtonPakeyMonthJorn.Name = "ButtonPakeyMonthJorn"
        Me.ButtonPakeyMonthJorn.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyMonthJorn.TabIndex = 16
        Me.ButtonPakeyMonthJorn.Text = "เดือนจร"
        Me.ButtonPakeyMonthJorn.UseVisualStyleBackColor = True
        '
        'ButtonPakeyLNJorn
        '
        Me.ButtonPakeyLNJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyLNJorn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPakeyLNJorn.Location = New System.Drawing.Point(457, 213)
        Me.ButtonPakeyLNJorn.Name = "ButtonPakeyLNJorn"
        Me.ButtonPakeyLNJorn.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyLNJorn.TabIndex = 15
        Me.ButtonPakeyLNJorn.Text = "ลัคนาจร"
        Me.ButtonPakeyLNJorn.UseVisualStyleBackColor = True
        '
        'ButtonPakeyYearJorn
        '
        Me.ButtonPakeyYearJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyYearJorn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPakeyYearJorn.Location = New System.Drawing.Point(370, 213)
        Me.ButtonPakeyYearJorn.Name = "ButtonPakeyYearJorn"
        Me.ButtonPakeyYearJorn.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyYearJorn.TabIndex = 14
        Me.ButtonPakeyYearJorn.Text = "ปีจร"
        Me.ButtonPakeyYearJorn.UseVisualStyleBackColor = True
        '
        'ButtonPakeyWaiJorn
        '
        Me.ButtonPakeyWaiJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyWaiJorn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPakeyWaiJorn.Location = New System.Drawing.Point(283, 213)
        Me.ButtonPakeyWaiJorn.Name = "ButtonPakeyWaiJorn"
        Me.ButtonPakeyWaiJorn.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyWaiJorn.TabIndex = 13
        Me.ButtonPakeyWaiJorn.Text = "วัยจร"
        Me.ButtonPakeyWaiJorn.UseVisualStyleBackColor = True
        '
        'ButtonPakeyLS
        '
        Me.ButtonPakeyLS.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyLS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPakeyLS.Location = New System.Drawing.Point(16, 160)
        Me.ButtonPakeyLS.Name = "ButtonPakeyLS"
        Me.ButtonPakeyLS.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyLS.TabIndex = 12
        Me.ButtonPakeyLS.Text = "ลัคนาสมบูรณ์"
        Me.ButtonPakeyLS.UseVisualStyleBackColor = True
        '
        'ButtonPakeyPT
        '
        Me.ButtonPakeyPT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyPT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPakeyPT.Location = New System.Drawing.Point(103, 160)
        Me.ButtonPakeyPT.Name = "ButtonPakeyPT"
        Me.ButtonPakeyPT.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyPT.TabIndex = 11
        Me.ButtonPakeyPT.Text = "ปฏิสนธิ"
        Me.ButtonPakeyPT.UseVisualStyleBackColor = True
        '
        'ButtonPakeyLN
        '
        Me.ButtonPakeyLN.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyLN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPakeyLN.Location = New System.Drawing.Point(190, 160)
        Me.ButtonPakeyLN.Name = "ButtonPakeyLN"
        Me.ButtonPakeyLN.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyLN.TabIndex = 10
        Me.ButtonPakeyLN.Text = "ลัคนา"
        Me.ButtonPakeyLN.UseVisualStyleBackColor = True
        '
        'ButtonTT
        '
        Me.ButtonTT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonTT.ForeColor = System.Drawing.Color.Blue
        Me.ButtonTT.Location = New System.Drawing.Point(283, 160)
        Me.ButtonTT.Name = "ButtonTT"
        Me.ButtonTT.Size = New System.Drawing.Size(81, 47)
        Me.ButtonTT.TabIndex = 9
        Me.ButtonTT.Text = "เวลาเกิด"
        Me.ButtonTT.UseVisualStyleBackColor = True
        '
        'ButtonPakeyDD
        '
        Me.ButtonPakeyDD.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyDD.ForeColor = System.Drawing.Color.Blue
        Me.ButtonPakeyDD.Location = New System.Drawing.Point(370, 160)
        Me.ButtonPakeyDD.Name = "ButtonPakeyDD"
        Me.ButtonPakeyDD.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyDD.TabIndex = 8
        Me.ButtonPakeyDD.Text = "วันเกิด"
        Me.ButtonPakeyDD.UseVisualStyleBackColor = True
        '
        'ButtonPakeyMM
        '
        Me.ButtonPakeyMM.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyMM.ForeColor = System.Drawing.Color.Blue
        Me.ButtonPakeyMM.Location = New System.Drawing.Point(457, 160)
        Me.ButtonPakeyMM.Name = "ButtonPakeyMM"
        Me.ButtonPakeyMM.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyMM.TabIndex = 7
        Me.ButtonPakeyMM.Text = "เดือนเกิด"
        Me.ButtonPakeyMM.UseVisualStyleBackColor = True
        '
        'ButtonPakeyYY
        '
        Me.ButtonPakeyYY.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPakeyYY.ForeColor = System.Drawing.Color.Blue
        Me.ButtonPakeyYY.Location = New System.Drawing.Point(544, 160)
        Me.ButtonPakeyYY.Name = "ButtonPakeyYY"
        Me.ButtonPakeyYY.Size = New System.Drawing.Size(81, 47)
        Me.ButtonPakeyYY.TabIndex = 6
        Me.ButtonPakeyYY.Text = "ปีเกิด"
        Me.ButtonPakeyYY.UseVisualStyleBackColor = True
        '
        'ButtonMonthJornMemo
        '
        Me.ButtonMonthJornMemo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonMonthJornMemo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMonthJornMemo.Location = New System.Drawing.Point(358, 300)
        Me.ButtonMonthJornMemo.Name = "ButtonMonthJornMemo"
        Me.ButtonMonthJornMemo.Size = New System.Drawing.Size(108, 47)
        Me.ButtonMonthJornMemo.TabIndex = 5
        Me.ButtonMonthJornMemo.Text = "เพิ่มเดือนจร"
        Me.ButtonMonthJornMemo.UseVisualStyleBackColor = True
        '
        'ButtonLNJornMemo
        '
        Me.ButtonLNJornMemo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonLNJornMemo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonLNJornMemo.Location = New System.Drawing.Point(244, 300)
        Me.ButtonLNJornMemo.Name = "ButtonLNJornMemo"
        Me.ButtonLNJornMemo.Size = New System.Drawing.Size(108, 47)
        Me.ButtonLNJornMemo.TabIndex = 4
        Me.ButtonLNJornMemo.Text = "เพิ่มลัคนาจร"
        Me.ButtonLNJornMemo.UseVisualStyleBackColor = True
        '
        'ButtonYearJornMemo
        '
        Me.ButtonYearJornMemo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonYearJornMemo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonYearJornMemo.Location = New System.Drawing.Point(130, 300)
        Me.ButtonYearJornMemo.Name = "ButtonYearJornMemo"
        Me.ButtonYearJornMemo.Size = New System.Drawing.Size(108, 47)
        Me.ButtonYearJornMemo.TabIndex = 3
        Me.ButtonYearJornMemo.Text = "เพิ่มปีจร"
        Me.ButtonYearJornMemo.UseVisualStyleBackColor = True
        '
        'ButtonWaiJornMemo
        '
        Me.ButtonWaiJornMemo.Enabled = False
        Me.ButtonWaiJornMemo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonWaiJornMemo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWaiJornMemo.Location = New System.Drawing.Point(16, 300)
        Me.ButtonWaiJornMemo.Name = "ButtonWaiJornMemo"
        Me.ButtonWaiJornMemo.Size = New System.Drawing.Size(108, 47)
        Me.ButtonWaiJornMemo.TabIndex = 2
        Me.ButtonWaiJornMemo.Text = "เพิ่มวัยจร"
        Me.ButtonWaiJornMemo.UseVisualStyleBackColor = True
        '
        'ShapeContainer15
        '
        Me.ShapeContainer15.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer15.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer15.Name = "ShapeContainer15"
        Me.ShapeContainer15.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapeMemo7, Me.LineShapeMemo6, Me.LineShapeMemo1, Me.LineShapeMemo5, Me.LineShapeMemo2, Me.LineShapeMemo3, Me.LineShapeMemo4})
        Me.ShapeContainer15.Size = New System.Drawing.Size(82, 360)
        Me.ShapeContainer15.TabIndex = 655
        Me.ShapeContainer15.TabStop = False
        '
        'LineShapeMemo7
        '
        Me.LineShapeMemo7.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeMemo7.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeMemo7.Name = "LineShapeMemo7"
        Me.LineShapeMemo7.X1 = 100
        Me.LineShapeMemo7.X2 = 100
        Me.LineShapeMemo7.Y1 = 56
        Me.LineShapeMemo7.Y2 = 121
        '
        'LineShapeMemo6
        '
        Me.LineShapeMemo6.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeMemo6.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeMemo6.Name = "LineShapeMemo6"
        Me.LineShapeMemo6.X1 = 157
        Me.LineShapeMemo6.X2 = 157
        Me.LineShapeMemo6.Y1 = 56
        Me.LineShapeMemo6.Y2 = 121
        '
        'LineShapeMemo1
        '
        Me.LineShapeMemo1.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeMemo1.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeMemo1.Name = "LineShapeMemo1"
        Me.LineShapeMemo1.X1 = 578
        Me.LineShapeMemo1.X2 = 578
        Me.LineShapeMemo1.Y1 = 56
        Me.LineShapeMemo1.Y2 = 121
        '
        'LineShapeMemo5
        '
        Me.LineShapeMemo5.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeMemo5.Name = "LineShapeMemo5"
        Me.LineShapeMemo5.X1 = 218
        Me.LineShapeMemo5.X2 = 218
        Me.LineShapeMemo5.Y1 = 34
        Me.LineShapeMemo5.Y2 = 121
        '
        'LineShapeMemo2
        '
        Me.LineShapeMemo2.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeMemo2.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeMemo2.Name = "LineShapeMemo2"
        Me.LineShapeMemo2.X1 = 530
        Me.LineShapeMemo2.X2 = 530
        Me.LineShapeMemo2.Y1 = 56
        Me.LineShapeMemo2.Y2 = 121
        '
        'LineShapeMemo3
        '
        Me.LineShapeMemo3.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeMemo3.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeMemo3.Name = "LineShapeMemo3"
        Me.LineShapeMemo3.X1 = 482
        Me.LineShapeMemo3.X2 = 482
        Me.LineShapeMemo3.Y1 = 56
        Me.LineShapeMemo3.Y2 = 121
        '
        'LineShapeMemo4
        '
        Me.LineShapeMemo4.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeMemo4.Name = "LineShapeMemo4"
        Me.LineShapeMemo4.X1 = 426
        Me.LineShapeMemo4.X2 = 426
        Me.LineShapeMemo4.Y1 = 34
        Me.LineShapeMemo4.Y2 = 121
        '
        'PanelMainDestinyDisplay
        '
        Me.PanelMainDestinyDisplay.AutoScroll = True
        Me.PanelMainDestinyDisplay.Controls.Add(Me.PanelDestinyDisplay8)
        Me.PanelMainDestinyDisplay.Controls.Add(Me.PanelDestinyDisplay7)
        Me.PanelMainDestinyDisplay.Controls.Add(Me.PanelDestinyDisplay6)
        Me.PanelMainDestinyDisplay.Controls.Add(Me.PanelDestinyDisplay5)
        Me.PanelMainDestinyDisplay.Controls.Add(Me.PanelDestinyDisplay4)
        Me.PanelMainDestinyDisplay.Controls.Add(Me.PanelDestinyDisplay3)
        Me.PanelMainDestinyDisplay.Controls.Add(Me.PanelDestinyDisplay2)
        Me.PanelMainDestinyDisplay.Controls.Add(Me.PanelDestinyDisplay1)
        Me.PanelMainDestinyDisplay.Location = New System.Drawing.Point(92, 0)
        Me.PanelMainDestinyDisplay.Name = "PanelMainDestinyDisplay"
        Me.PanelMainDestinyDisplay.Size = New System.Drawing.Size(1000, 1000)
        Me.PanelMainDestinyDisplay.TabIndex = 510
        '
        'PanelDestinyDisplay8
        '
        Me.PanelDestinyDisplay8.Controls.Add(Me.ButtonDestinyOnline)
        Me.PanelDestinyDisplay8.Controls.Add(Me.ButtonQuickPrintx2)
        Me.PanelDestinyDisplay8.Controls.Add(Me.ButtonQuickPrint)
        Me.PanelDestinyDisplay8.Controls.Add(Me.ButtonNewProgramDestiny)
        Me.PanelDestinyDisplay8.Controls.Add(Me.ButtonDestinyDisplayAll)
        Me.PanelDestinyDisplay8.Controls.Add(Me.ButtonToInputHoroscope)
        Me.PanelDestinyDisplay8.Location = New System.Drawing.Point(16, 289)
        Me.PanelDestinyDisplay8.Name = "PanelDestinyDisplay8"
        Me.PanelDestinyDisplay8.Size = New System.Drawing.Size(40, 40)
        Me.PanelDestinyDisplay8.TabIndex = 7
        '
        'ButtonDestinyOnline
        '
        Me.ButtonDestinyOnline.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonDestinyOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonDestinyOnline.Location = New System.Drawing.Point(680, 36)
        Me.ButtonDestinyOnline.Name = "ButtonDestinyOnline"
        Me.ButtonDestinyOnline.Size = New System.Drawing.Size(21, 22)
        Me.ButtonDestinyOnline.TabIndex = 503
        Me.ButtonDestinyOnline.Text = "🌐"
        Me.ToolTipDestiny.SetToolTip(Me.ButtonDestinyOnline, "Destiny Online")
        Me.ButtonDestinyOnline.UseVisualStyleBackColor = True
        '
        'ButtonQuickPrintx2
        '
        Me.ButtonQuickPrintx2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonQuickPrintx2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonQuickPrintx2.Location = New System.Drawing.Point(533, 5)
        Me.ButtonQuickPrintx2.Name = "ButtonQuickPrintx2"
        Me.ButtonQuickPrintx2.Size = New System.Drawing.Size(67, 53)
        Me.ButtonQuickPrintx2.TabIndex = 502
        Me.ButtonQuickPrintx2.Text = "พิมพ์ x1"
        Me.ButtonQuickPrintx2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTipDestiny.SetToolTip(Me.ButtonQuickPrintx2, "Quick Print")
        Me.ButtonQuickPrintx2.UseVisualStyleBackColor = True
        Me.ButtonQuickPrintx2.Visible = False
        '
        'ButtonNewProgramDestiny
        '
        Me.ButtonNewProgramDestiny.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNewProgramDestiny.ForeColor = System.Drawing.Color.Blue
        Me.ButtonNewProgramDestiny.Image = CType(resources.GetObject("ButtonNewProgramDestiny.Image"), System.Drawing.Image)
        Me.ButtonNewProgramDestiny.Location = New System.Drawing.Point(428, 5)
        Me.ButtonNewProgramDestiny.Name = "ButtonNewProgramDestiny"
        Me.ButtonNewProgramDestiny.Size = New System.Drawing.Size(173, 53)
        Me.ButtonNewProgramDestiny.TabIndex = 501
        Me.ButtonNewProgramDestiny.Text = "ดวงใหม่"
        Me.ButtonNewProgramDestiny.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonNewProgramDestiny.UseVisualStyleBackColor = True
        '
        'ButtonDestinyDisplayAll
        '
        Me.ButtonDestinyDisplayAll.Enabled = False
        Me.ButtonDestinyDisplayAll.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonDestinyDisplayAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDestinyDisplayAll.Image = CType(resources.GetObject("ButtonDestinyDisplayAll.Image"), System.Drawing.Image)
        Me.ButtonDestinyDisplayAll.Location = New System.Drawing.Point(4, 5)
        Me.ButtonDestinyDisplayAll.Name = "ButtonDestinyDisplayAll"
        Me.ButtonDestinyDisplayAll.Size = New System.Drawing.Size(247, 53)
        Me.ButtonDestinyDisplayAll.TabIndex = 500
        Me.ButtonDestinyDisplayAll.Text = "แสดงผลทั้งหมด"
        Me.ButtonDestinyDisplayAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonDestinyDisplayAll.UseVisualStyleBackColor = True
        '
        'ButtonToInputHoroscope
        '
        Me.ButtonToInputHoroscope.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonToInputHoroscope.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonToInputHoroscope.Location = New System.Drawing.Point(257, 5)
        Me.ButtonToInputHoroscope.Name = "ButtonToInputHoroscope"
        Me.ButtonToInputHoroscope.Size = New System.Drawing.Size(165, 53)
        Me.ButtonToInputHoroscope.TabIndex = 498
        Me.ButtonToInputHoroscope.Text = "เริ่มใหม่"
        Me.ButtonToInputHoroscope.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonToInputHoroscope.UseVisualStyleBackColor = True
        '
        'PanelDestinyDisplay7
        '
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxDestinyDisplay7Close)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon10)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang51)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon1)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang50)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang1)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang52)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon2)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang40)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang2)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang53)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon3)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang49)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang3)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang54)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon4)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang39)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang4)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang55)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY12)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang48)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon5)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang56)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY11)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang38)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang5)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang57)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY10)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang47)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon6)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang58)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY9)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang37)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang6)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang59)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY8)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang46)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon7)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang60)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY7)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang36)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang7)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge01)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY12)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang45)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon8)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY01)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY11)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang35)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang8)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY01)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY10)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang44)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornBon9)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge02)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY9)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang34)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang9)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY02)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY8)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang43)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang10)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY02)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY7)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang33)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang11)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge1)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge12)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang42)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang21)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge2)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge11)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang32)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang12)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge3)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge10)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang41)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang22)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge4)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge9)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang31)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang13)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge5)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge8)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang30)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang23)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge6)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornAge7)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang20)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang14)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY1)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY6)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang29)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang24)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY2)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY5)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang19)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang15)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY3)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY4)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang28)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang25)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY4)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY3)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang18)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang16)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY5)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY2)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang27)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang26)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornEraYYYY6)
        Me.PanelDestinyDisplay7.Controls.Add(Me.LabelAllYearJornYYYY1)
        Me.PanelDestinyDisplay7.Controls.Add(Me.PictureBoxAllRasriYearJornLang17)
        Me.PanelDestinyDisplay7.Controls.Add(Me.ShapeContainer6)
        Me.PanelDestinyDisplay7.Location = New System.Drawing.Point(55, 248)
        Me.PanelDestinyDisplay7.Name = "PanelDestinyDisplay7"
        Me.PanelDestinyDisplay7.Size = New System.Drawing.Size(40, 40)
        Me.PanelDestinyDisplay7.TabIndex = 6
        Me.ToolTipDestiny.SetToolTip(Me.PanelDestinyDisplay7, "คลิกที่นี่! เพื่อแสดงปุ่มปิดราศีปี")
        '
        'PictureBoxDestinyDisplay7Close
        '
        Me.PictureBoxDestinyDisplay7Close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDestinyDisplay7Close.Image = CType(resources.GetObject("PictureBoxDestinyDisplay7Close.Image"), System.Drawing.Image)
        Me.PictureBoxDestinyDisplay7Close.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxDestinyDisplay7Close.Name = "PictureBoxDestinyDisplay7Close"
        Me.PictureBoxDestinyDisplay7Close.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxDestinyDisplay7Close.TabIndex = 499
        Me.PictureBoxDestinyDisplay7Close.TabStop = False
        Me.ToolTipDestiny.SetToolTip(Me.PictureBoxDestinyDisplay7Close, "Close")
        Me.PictureBoxDestinyDisplay7Close.Visible = False
        '
        'PictureBoxAllRasriYearJornBon10
        '
        Me.PictureBoxAllRasriYearJornBon10.Location = New System.Drawing.Point(24, 1)
        Me.PictureBoxAllRasriYearJornBon10.Name = "PictureBoxAllRasriYearJornBon10"
        Me.PictureBoxAllRasriYearJornBon10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon10.TabIndex = 364
        Me.PictureBoxAllRasriYearJornBon10.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang51
        '
        Me.PictureBoxAllRasriYearJornLang51.Location = New System.Drawing.Point(399, 144)
        Me.PictureBoxAllRasriYearJornLang51.Name = "PictureBoxAllRasriYearJornLang51"
        Me.PictureBoxAllRasriYearJornLang51.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang51.TabIndex = 407
        Me.PictureBoxAllRasriYearJornLang51.TabStop = False
        '
        'PictureBoxAllRasriYearJornBon1
        '
        Me.PictureBoxAllRasriYearJornBon1.Location = New System.Drawing.Point(399, 1)
        Me.PictureBoxAllRasriYearJornBon1.Name = "PictureBoxAllRasriYearJornBon1"
        Me.PictureBoxAllRasriYearJornBon1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon1.TabIndex = 346
        Me.PictureBoxAllRasriYearJornBon1.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang50
        '
        Me.PictureBoxAllRasriYearJornLang50.Location = New System.Drawing.Point(24, 122)
        Me.PictureBoxAllRasriYearJornLang50.Name = "PictureBoxAllRasriYearJornLang50"
        Me.PictureBoxAllRasriYearJornLang50.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang50.TabIndex = 405
        Me.PictureBoxAllRasriYearJornLang50.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang1
        '
        Me.PictureBoxAllRasriYearJornLang1.Location = New System.Drawing.Point(399, 34)
        Me.PictureBoxAllRasriYearJornLang1.Name = "PictureBoxAllRasriYearJornLang1"
        Me.PictureBoxAllRasriYearJornLang1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang1.TabIndex = 347
        Me.PictureBoxAllRasriYearJornLang1.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang52
        '
        Me.PictureBoxAllRasriYearJornLang52.Location = New System.Drawing.Point(358, 144)
        Me.PictureBoxAllRasriYearJornLang52.Name = "PictureBoxAllRasriYearJornLang52"
        Me.PictureBoxAllRasriYearJornLang52.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang52.TabIndex = 408
        Me.PictureBoxAllRasriYearJornLang52.TabStop = False
        '
        'PictureBoxAllRasriYearJornBon2
        '
        Me.PictureBoxAllRasriYearJornBon2.Location = New System.Drawing.Point(358, 1)
        Me.PictureBoxAllRasriYearJornBon2.Name = "PictureBoxAllRasriYearJornBon2"
        Me.PictureBoxAllRasriYearJornBon2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon2.TabIndex = 348
        Me.PictureBoxAllRasriYearJornBon2.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang40
        '
        Me.PictureBoxAllRasriYearJornLang40.Location = New System.Drawing.Point(24, 100)
        Me.PictureBoxAllRasriYearJornLang40.Name = "PictureBoxAllRasriYearJornLang40"
        Me.PictureBoxAllRasriYearJornLang40.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang40.TabIndex = 404
        Me.PictureBoxAllRasriYearJornLang40.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang2
        '
        Me.PictureBoxAllRasriYearJornLang2.Location = New System.Drawing.Point(358, 34)
        Me.PictureBoxAllRasriYearJornLang2.Name = "PictureBoxAllRasriYearJornLang2"
        Me.PictureBoxAllRasriYearJornLang2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang2.TabIndex = 349
        Me.PictureBoxAllRasriYearJornLang2.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang53
        '
        Me.PictureBoxAllRasriYearJornLang53.Location = New System.Drawing.Point(317, 144)
        Me.PictureBoxAllRasriYearJornLang53.Name = "PictureBoxAllRasriYearJornLang53"
        Me.PictureBoxAllRasriYearJornLang53.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang53.TabIndex = 409
        Me.PictureBoxAllRasriYearJornLang53.TabStop = False
        '
        'PictureBoxAllRasriYearJornBon3
        '
        Me.PictureBoxAllRasriYearJornBon3.Location = New System.Drawing.Point(317, 1)
        Me.PictureBoxAllRasriYearJornBon3.Name = "PictureBoxAllRasriYearJornBon3"
        Me.PictureBoxAllRasriYearJornBon3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon3.TabIndex = 350
        Me.PictureBoxAllRasriYearJornBon3.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang49
        '
        Me.PictureBoxAllRasriYearJornLang49.Location = New System.Drawing.Point(65, 122)
        Me.PictureBoxAllRasriYearJornLang49.Name = "PictureBoxAllRasriYearJornLang49"
        Me.PictureBoxAllRasriYearJornLang49.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang49.TabIndex = 403
        Me.PictureBoxAllRasriYearJornLang49.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang3
        '
        Me.PictureBoxAllRasriYearJornLang3.Location = New System.Drawing.Point(317, 34)
        Me.PictureBoxAllRasriYearJornLang3.Name = "PictureBoxAllRasriYearJornLang3"
        Me.PictureBoxAllRasriYearJornLang3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang3.TabIndex = 351
        Me.PictureBoxAllRasriYearJornLang3.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang54
        '
        Me.PictureBoxAllRasriYearJornLang54.Location = New System.Drawing.Point(276, 144)
        Me.PictureBoxAllRasriYearJornLang54.Name = "PictureBoxAllRasriYearJornLang54"
        Me.PictureBoxAllRasriYearJornLang54.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang54.TabIndex = 410
        Me.PictureBoxAllRasriYearJornLang54.TabStop = False
        '
        'PictureBoxAllRasriYearJornBon4
        '
        Me.PictureBoxAllRasriYearJornBon4.Location = New System.Drawing.Point(276, 1)
        Me.PictureBoxAllRasriYearJornBon4.Name = "PictureBoxAllRasriYearJornBon4"
        Me.PictureBoxAllRasriYearJornBon4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon4.TabIndex = 352
        Me.PictureBoxAllRasriYearJornBon4.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang39
        '
        Me.PictureBoxAllRasriYearJornLang39.Location = New System.Drawing.Point(65, 100)
        Me.PictureBoxAllRasriYearJornLang39.Name = "PictureBoxAllRasriYearJornLang39"
        Me.PictureBoxAllRasriYearJornLang39.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang39.TabIndex = 402
        Me.PictureBoxAllRasriYearJornLang39.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang4
        '
        Me.PictureBoxAllRasriYearJornLang4.Location = New System.Drawing.Point(276, 34)
        Me.PictureBoxAllRasriYearJornLang4.Name = "PictureBoxAllRasriYearJornLang4"
        Me.PictureBoxAllRasriYearJornLang4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang4.TabIndex = 353
        Me.PictureBoxAllRasriYearJornLang4.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang55
        '
        Me.PictureBoxAllRasriYearJornLang55.Location = New System.Drawing.Point(235, 144)
        Me.PictureBoxAllRasriYearJornLang55.Name = "PictureBoxAllRasriYearJornLang55"
        Me.PictureBoxAllRasriYearJornLang55.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang55.TabIndex = 411
        Me.PictureBoxAllRasriYearJornLang55.TabStop = False
        '
        'LabelAllYearJornYYYY12
        '
        Me.LabelAllYearJornYYYY12.AutoSize = True
        Me.LabelAllYearJornYYYY12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY12.Location = New System.Drawing.Point(659, 146)
        Me.LabelAllYearJornYYYY12.Name = "LabelAllYearJornYYYY12"
        Me.LabelAllYearJornYYYY12.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY12.TabIndex = 497
        Me.LabelAllYearJornYYYY12.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang48
        '
        Me.PictureBoxAllRasriYearJornLang48.Location = New System.Drawing.Point(106, 122)
        Me.PictureBoxAllRasriYearJornLang48.Name = "PictureBoxAllRasriYearJornLang48"
        Me.PictureBoxAllRasriYearJornLang48.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang48.TabIndex = 401
        Me.PictureBoxAllRasriYearJornLang48.TabStop = False
        '
        'PictureBoxAllRasriYearJornBon5
        '
        Me.PictureBoxAllRasriYearJornBon5.Location = New System.Drawing.Point(235, 1)
        Me.PictureBoxAllRasriYearJornBon5.Name = "PictureBoxAllRasriYearJornBon5"
        Me.PictureBoxAllRasriYearJornBon5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon5.TabIndex = 354
        Me.PictureBoxAllRasriYearJornBon5.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang56
        '
        Me.PictureBoxAllRasriYearJornLang56.Location = New System.Drawing.Point(188, 144)
        Me.PictureBoxAllRasriYearJornLang56.Name = "PictureBoxAllRasriYearJornLang56"
        Me.PictureBoxAllRasriYearJornLang56.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang56.TabIndex = 412
        Me.PictureBoxAllRasriYearJornLang56.TabStop = False
        '
        'LabelAllYearJornYYYY11
        '
        Me.LabelAllYearJornYYYY11.AutoSize = True
        Me.LabelAllYearJornYYYY11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY11.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY11.Location = New System.Drawing.Point(659, 124)
        Me.LabelAllYearJornYYYY11.Name = "LabelAllYearJornYYYY11"
        Me.LabelAllYearJornYYYY11.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY11.TabIndex = 496
        Me.LabelAllYearJornYYYY11.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang38
        '
        Me.PictureBoxAllRasriYearJornLang38.Location = New System.Drawing.Point(106, 100)
        Me.PictureBoxAllRasriYearJornLang38.Name = "PictureBoxAllRasriYearJornLang38"
        Me.PictureBoxAllRasriYearJornLang38.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang38.TabIndex = 400
        Me.PictureBoxAllRasriYearJornLang38.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang5
        '
        Me.PictureBoxAllRasriYearJornLang5.Location = New System.Drawing.Point(235, 34)
        Me.PictureBoxAllRasriYearJornLang5.Name = "PictureBoxAllRasriYearJornLang5"
        Me.PictureBoxAllRasriYearJornLang5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang5.TabIndex = 355
        Me.PictureBoxAllRasriYearJornLang5.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang57
        '
        Me.PictureBoxAllRasriYearJornLang57.Location = New System.Drawing.Point(147, 144)
        Me.PictureBoxAllRasriYearJornLang57.Name = "PictureBoxAllRasriYearJornLang57"
        Me.PictureBoxAllRasriYearJornLang57.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang57.TabIndex = 413
        Me.PictureBoxAllRasriYearJornLang57.TabStop = False
        '
        'LabelAllYearJornYYYY10
        '
        Me.LabelAllYearJornYYYY10.AutoSize = True
        Me.LabelAllYearJornYYYY10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY10.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY10.Location = New System.Drawing.Point(659, 102)
        Me.LabelAllYearJornYYYY10.Name = "LabelAllYearJornYYYY10"
        Me.LabelAllYearJornYYYY10.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY10.TabIndex = 495
        Me.LabelAllYearJornYYYY10.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang47
        '
        Me.PictureBoxAllRasriYearJornLang47.Location = New System.Drawing.Point(147, 122)
        Me.PictureBoxAllRasriYearJornLang47.Name = "PictureBoxAllRasriYearJornLang47"
        Me.PictureBoxAllRasriYearJornLang47.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang47.TabIndex = 399
        Me.PictureBoxAllRasriYearJornLang47.TabStop = False
        '
        'PictureBoxAllRasriYearJornBon6
        '
        Me.PictureBoxAllRasriYearJornBon6.Location = New System.Drawing.Point(188, 1)
        Me.PictureBoxAllRasriYearJornBon6.Name = "PictureBoxAllRasriYearJornBon6"
        Me.PictureBoxAllRasriYearJornBon6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon6.TabIndex = 356
        Me.PictureBoxAllRasriYearJornBon6.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang58
        '
        Me.PictureBoxAllRasriYearJornLang58.Location = New System.Drawing.Point(106, 144)
        Me.PictureBoxAllRasriYearJornLang58.Name = "PictureBoxAllRasriYearJornLang58"
        Me.PictureBoxAllRasriYearJornLang58.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang58.TabIndex = 414
        Me.PictureBoxAllRasriYearJornLang58.TabStop = False
        '
        'LabelAllYearJornYYYY9
        '
        Me.LabelAllYearJornYYYY9.AutoSize = True
        Me.LabelAllYearJornYYYY9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY9.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY9.Location = New System.Drawing.Point(659, 80)
        Me.LabelAllYearJornYYYY9.Name = "LabelAllYearJornYYYY9"
        Me.LabelAllYearJornYYYY9.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY9.TabIndex = 494
        Me.LabelAllYearJornYYYY9.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang37
        '
        Me.PictureBoxAllRasriYearJornLang37.Location = New System.Drawing.Point(147, 100)
        Me.PictureBoxAllRasriYearJornLang37.Name = "PictureBoxAllRasriYearJornLang37"
        Me.PictureBoxAllRasriYearJornLang37.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang37.TabIndex = 398
        Me.PictureBoxAllRasriYearJornLang37.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang6
        '
        Me.PictureBoxAllRasriYearJornLang6.Location = New System.Drawing.Point(188, 34)
        Me.PictureBoxAllRasriYearJornLang6.Name = "PictureBoxAllRasriYearJornLang6"
        Me.PictureBoxAllRasriYearJornLang6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang6.TabIndex = 357
        Me.PictureBoxAllRasriYearJornLang6.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang59
        '
        Me.PictureBoxAllRasriYearJornLang59.Location = New System.Drawing.Point(65, 144)
        Me.PictureBoxAllRasriYearJornLang59.Name = "PictureBoxAllRasriYearJornLang59"
        Me.PictureBoxAllRasriYearJornLang59.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang59.TabIndex = 415
        Me.PictureBoxAllRasriYearJornLang59.TabStop = False
        '
        'LabelAllYearJornYYYY8
        '
        Me.LabelAllYearJornYYYY8.AutoSize = True
        Me.LabelAllYearJornYYYY8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY8.Location = New System.Drawing.Point(659, 58)
        Me.LabelAllYearJornYYYY8.Name = "LabelAllYearJornYYYY8"
        Me.LabelAllYearJornYYYY8.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY8.TabIndex = 493
        Me.LabelAllYearJornYYYY8.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang46
        '
        Me.PictureBoxAllRasriYearJornLang46.Location = New System.Drawing.Point(188, 122)
        Me.PictureBoxAllRasriYearJornLang46.Name = "PictureBoxAllRasriYearJornLang46"
        Me.PictureBoxAllRasriYearJornLang46.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang46.TabIndex = 397
        Me.PictureBoxAllRasriYearJornLang46.TabStop = False
        '
        'PictureBoxAllRasriYearJornBon7
        '
        Me.PictureBoxAllRasriYearJornBon7.Location = New System.Drawing.Point(147, 1)
        Me.PictureBoxAllRasriYearJornBon7.Name = "PictureBoxAllRasriYearJornBon7"
        Me.PictureBoxAllRasriYearJornBon7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon7.TabIndex = 358
        Me.PictureBoxAllRasriYearJornBon7.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang60
        '
        Me.PictureBoxAllRasriYearJornLang60.Location = New System.Drawing.Point(24, 144)
        Me.PictureBoxAllRasriYearJornLang60.Name = "PictureBoxAllRasriYearJornLang60"
        Me.PictureBoxAllRasriYearJornLang60.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang60.TabIndex = 416
        Me.PictureBoxAllRasriYearJornLang60.TabStop = False
        '
        'LabelAllYearJornYYYY7
        '
        Me.LabelAllYearJornYYYY7.AutoSize = True
        Me.LabelAllYearJornYYYY7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY7.Location = New System.Drawing.Point(659, 36)
        Me.LabelAllYearJornYYYY7.Name = "LabelAllYearJornYYYY7"
        Me.LabelAllYearJornYYYY7.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY7.TabIndex = 492
        Me.LabelAllYearJornYYYY7.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang36
        '
        Me.PictureBoxAllRasriYearJornLang36.Location = New System.Drawing.Point(188, 100)
        Me.PictureBoxAllRasriYearJornLang36.Name = "PictureBoxAllRasriYearJornLang36"
        Me.PictureBoxAllRasriYearJornLang36.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang36.TabIndex = 396
        Me.PictureBoxAllRasriYearJornLang36.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang7
        '
        Me.PictureBoxAllRasriYearJornLang7.Location = New System.Drawing.Point(147, 34)
        Me.PictureBoxAllRasriYearJornLang7.Name = "PictureBoxAllRasriYearJornLang7"
        Me.PictureBoxAllRasriYearJornLang7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang7.TabIndex = 359
        Me.PictureBoxAllRasriYearJornLang7.TabStop = False
        '
        'LabelAllYearJornAge01
        '
        Me.LabelAllYearJornAge01.AutoSize = True
        Me.LabelAllYearJornAge01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge01.ForeColor = System.Drawing.Color.Purple
        Me.LabelAllYearJornAge01.Location = New System.Drawing.Point(431, 3)
        Me.LabelAllYearJornAge01.Name = "LabelAllYearJornAge01"
        Me.LabelAllYearJornAge01.Size = New System.Drawing.Size(27, 13)
        Me.LabelAllYearJornAge01.TabIndex = 454
        Me.LabelAllYearJornAge01.Text = "อายุ"
        '
        'LabelAllYearJornEraYYYY12
        '
        Me.LabelAllYearJornEraYYYY12.AutoSize = True
        Me.LabelAllYearJornEraYYYY12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY12.Location = New System.Drawing.Point(616, 146)
        Me.LabelAllYearJornEraYYYY12.Name = "LabelAllYearJornEraYYYY12"
        Me.LabelAllYearJornEraYYYY12.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY12.TabIndex = 491
        Me.LabelAllYearJornEraYYYY12.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang45
        '
        Me.PictureBoxAllRasriYearJornLang45.Location = New System.Drawing.Point(235, 122)
        Me.PictureBoxAllRasriYearJornLang45.Name = "PictureBoxAllRasriYearJornLang45"
        Me.PictureBoxAllRasriYearJornLang45.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang45.TabIndex = 395
        Me.PictureBoxAllRasriYearJornLang45.TabStop = False
        '
        'PictureBoxAllRasriYearJornBon8
        '
        Me.PictureBoxAllRasriYearJornBon8.Location = New System.Drawing.Point(106, 1)
        Me.PictureBoxAllRasriYearJornBon8.Name = "PictureBoxAllRasriYearJornBon8"
        Me.PictureBoxAllRasriYearJornBon8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon8.TabIndex = 360
        Me.PictureBoxAllRasriYearJornBon8.TabStop = False
        '
        'LabelAllYearJornEraYYYY01
        '
        Me.LabelAllYearJornEraYYYY01.AutoSize = True
        Me.LabelAllYearJornEraYYYY01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY01.ForeColor = System.Drawing.Color.Purple
    End Sub

End Class
