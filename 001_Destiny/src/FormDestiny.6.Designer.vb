Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'หมายเหตุ: กระบวนการต่อไปนี้จำเป็นสำหรับ Windows Form Designer
    'สามารถแก้ไขด้วย Windows Form Designer ได้  
    'ห้ามแก้ไขด้วยโปรแกรมจัดแก้โค้ด
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        Me.LabelPredictedToHaveChildrenFromFatherMother1.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelPredictedToHaveChildrenFromFatherMother1.Location = New System.Drawing.Point(34, 755)
        Me.LabelPredictedToHaveChildrenFromFatherMother1.Name = "LabelPredictedToHaveChildrenFromFatherMother1"
        Me.LabelPredictedToHaveChildrenFromFatherMother1.Size = New System.Drawing.Size(136, 19)
        Me.LabelPredictedToHaveChildrenFromFatherMother1.TabIndex = 482
        Me.LabelPredictedToHaveChildrenFromFatherMother1.Text = "ลักษณะบุตรหลาน"
        '
        'LabelDestinyAnalyzeThisMonth2
        '
        Me.LabelDestinyAnalyzeThisMonth2.AutoSize = True
        Me.LabelDestinyAnalyzeThisMonth2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDestinyAnalyzeThisMonth2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelDestinyAnalyzeThisMonth2.Location = New System.Drawing.Point(34, 426)
        Me.LabelDestinyAnalyzeThisMonth2.Name = "LabelDestinyAnalyzeThisMonth2"
        Me.LabelDestinyAnalyzeThisMonth2.Size = New System.Drawing.Size(90, 19)
        Me.LabelDestinyAnalyzeThisMonth2.TabIndex = 58
        Me.LabelDestinyAnalyzeThisMonth2.Text = "วิเคราะห์ดวง"
        '
        'PictureBoxPredictedToHaveChildren
        '
        Me.PictureBoxPredictedToHaveChildren.Image = CType(resources.GetObject("PictureBoxPredictedToHaveChildren.Image"), System.Drawing.Image)
        Me.PictureBoxPredictedToHaveChildren.Location = New System.Drawing.Point(460, 570)
        Me.PictureBoxPredictedToHaveChildren.Name = "PictureBoxPredictedToHaveChildren"
        Me.PictureBoxPredictedToHaveChildren.Size = New System.Drawing.Size(58, 24)
        Me.PictureBoxPredictedToHaveChildren.TabIndex = 481
        Me.PictureBoxPredictedToHaveChildren.TabStop = False
        '
        'LabelDestinyAnalyzeThisMonth1
        '
        Me.LabelDestinyAnalyzeThisMonth1.AutoSize = True
        Me.LabelDestinyAnalyzeThisMonth1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDestinyAnalyzeThisMonth1.ForeColor = System.Drawing.Color.Blue
        Me.LabelDestinyAnalyzeThisMonth1.Location = New System.Drawing.Point(34, 393)
        Me.LabelDestinyAnalyzeThisMonth1.Name = "LabelDestinyAnalyzeThisMonth1"
        Me.LabelDestinyAnalyzeThisMonth1.Size = New System.Drawing.Size(115, 23)
        Me.LabelDestinyAnalyzeThisMonth1.TabIndex = 57
        Me.LabelDestinyAnalyzeThisMonth1.Text = "วิเคราะห์ดวง"
        '
        'LabelPredictedToHaveChildrenRemark
        '
        Me.LabelPredictedToHaveChildrenRemark.AutoSize = True
        Me.LabelPredictedToHaveChildrenRemark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPredictedToHaveChildrenRemark.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelPredictedToHaveChildrenRemark.Location = New System.Drawing.Point(183, 575)
        Me.LabelPredictedToHaveChildrenRemark.Name = "LabelPredictedToHaveChildrenRemark"
        Me.LabelPredictedToHaveChildrenRemark.Size = New System.Drawing.Size(272, 18)
        Me.LabelPredictedToHaveChildrenRemark.TabIndex = 480
        Me.LabelPredictedToHaveChildrenRemark.Text = "( การวิเคราะห์ลูก ต้องดูดวงคู่ครองประกอบ )"
        '
        'LabelYearChong
        '
        Me.LabelYearChong.AutoSize = True
        Me.LabelYearChong.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearChong.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelYearChong.Location = New System.Drawing.Point(34, 347)
        Me.LabelYearChong.Name = "LabelYearChong"
        Me.LabelYearChong.Size = New System.Drawing.Size(77, 19)
        Me.LabelYearChong.TabIndex = 56
        Me.LabelYearChong.Text = "ปีชง ปะทะ"
        '
        'LabelPredictedToHaveChildrenFromPhph1
        '
        Me.LabelPredictedToHaveChildrenFromPhph1.AutoSize = True
        Me.LabelPredictedToHaveChildrenFromPhph1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPredictedToHaveChildrenFromPhph1.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelPredictedToHaveChildrenFromPhph1.Location = New System.Drawing.Point(34, 699)
        Me.LabelPredictedToHaveChildrenFromPhph1.Name = "LabelPredictedToHaveChildrenFromPhph1"
        Me.LabelPredictedToHaveChildrenFromPhph1.Size = New System.Drawing.Size(194, 19)
        Me.LabelPredictedToHaveChildrenFromPhph1.TabIndex = 479
        Me.LabelPredictedToHaveChildrenFromPhph1.Text = "ทำนายเรื่องเพศชาย หญิง"
        '
        'LabelYearLucky
        '
        Me.LabelYearLucky.AutoSize = True
        Me.LabelYearLucky.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearLucky.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelYearLucky.Location = New System.Drawing.Point(34, 314)
        Me.LabelYearLucky.Name = "LabelYearLucky"
        Me.LabelYearLucky.Size = New System.Drawing.Size(147, 19)
        Me.LabelYearLucky.TabIndex = 55
        Me.LabelYearLucky.Text = "พ.ศ.ที่จะเกิดโชคลาภ"
        '
        'LabelPredictedToHaveChildrenFromRasriLook1
        '
        Me.LabelPredictedToHaveChildrenFromRasriLook1.AutoSize = True
        Me.LabelPredictedToHaveChildrenFromRasriLook1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPredictedToHaveChildrenFromRasriLook1.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelPredictedToHaveChildrenFromRasriLook1.Location = New System.Drawing.Point(34, 643)
        Me.LabelPredictedToHaveChildrenFromRasriLook1.Name = "LabelPredictedToHaveChildrenFromRasriLook1"
        Me.LabelPredictedToHaveChildrenFromRasriLook1.Size = New System.Drawing.Size(145, 19)
        Me.LabelPredictedToHaveChildrenFromRasriLook1.TabIndex = 478
        Me.LabelPredictedToHaveChildrenFromRasriLook1.Text = "โอกาสในการมีบุตร"
        '
        'LabelMonthChong
        '
        Me.LabelMonthChong.AutoSize = True
        Me.LabelMonthChong.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMonthChong.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMonthChong.Location = New System.Drawing.Point(34, 281)
        Me.LabelMonthChong.Name = "LabelMonthChong"
        Me.LabelMonthChong.Size = New System.Drawing.Size(102, 19)
        Me.LabelMonthChong.TabIndex = 54
        Me.LabelMonthChong.Text = "เดือนชง ปะทะ"
        '
        'LabelPredictedToHaveChildrenFromRasriLook2
        '
        Me.LabelPredictedToHaveChildrenFromRasriLook2.AutoSize = True
        Me.LabelPredictedToHaveChildrenFromRasriLook2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPredictedToHaveChildrenFromRasriLook2.ForeColor = System.Drawing.Color.Red
        Me.LabelPredictedToHaveChildrenFromRasriLook2.Location = New System.Drawing.Point(46, 671)
        Me.LabelPredictedToHaveChildrenFromRasriLook2.Name = "LabelPredictedToHaveChildrenFromRasriLook2"
        Me.LabelPredictedToHaveChildrenFromRasriLook2.Size = New System.Drawing.Size(108, 19)
        Me.LabelPredictedToHaveChildrenFromRasriLook2.TabIndex = 477
        Me.LabelPredictedToHaveChildrenFromRasriLook2.Text = "วิเคราะห์ราศีลูก"
        '
        'LabelMonthLucky
        '
        Me.LabelMonthLucky.AutoSize = True
        Me.LabelMonthLucky.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMonthLucky.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelMonthLucky.Location = New System.Drawing.Point(34, 248)
        Me.LabelMonthLucky.Name = "LabelMonthLucky"
        Me.LabelMonthLucky.Size = New System.Drawing.Size(100, 19)
        Me.LabelMonthLucky.TabIndex = 53
        Me.LabelMonthLucky.Text = "เดือนโชคลาภ"
        '
        'LabelPredictedToHaveChildren
        '
        Me.LabelPredictedToHaveChildren.AutoSize = True
        Me.LabelPredictedToHaveChildren.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPredictedToHaveChildren.ForeColor = System.Drawing.Color.Blue
        Me.LabelPredictedToHaveChildren.Location = New System.Drawing.Point(34, 571)
        Me.LabelPredictedToHaveChildren.Name = "LabelPredictedToHaveChildren"
        Me.LabelPredictedToHaveChildren.Size = New System.Drawing.Size(152, 23)
        Me.LabelPredictedToHaveChildren.TabIndex = 476
        Me.LabelPredictedToHaveChildren.Text = "ทำนายการมีบุตร"
        '
        'LabelPredictedToHaveChildrenFromPhph2
        '
        Me.LabelPredictedToHaveChildrenFromPhph2.AutoSize = True
        Me.LabelPredictedToHaveChildrenFromPhph2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPredictedToHaveChildrenFromPhph2.ForeColor = System.Drawing.Color.Red
        Me.LabelPredictedToHaveChildrenFromPhph2.Location = New System.Drawing.Point(46, 727)
        Me.LabelPredictedToHaveChildrenFromPhph2.Name = "LabelPredictedToHaveChildrenFromPhph2"
        Me.LabelPredictedToHaveChildrenFromPhph2.Size = New System.Drawing.Size(108, 19)
        Me.LabelPredictedToHaveChildrenFromPhph2.TabIndex = 457
        Me.LabelPredictedToHaveChildrenFromPhph2.Text = "วิเคราะห์ราศีลูก"
        '
        'PictureBoxDithi
        '
        Me.PictureBoxDithi.Location = New System.Drawing.Point(256, 147)
        Me.PictureBoxDithi.Name = "PictureBoxDithi"
        Me.PictureBoxDithi.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxDithi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxDithi.TabIndex = 474
        Me.PictureBoxDithi.TabStop = False
        '
        'LabelRasriLuk
        '
        Me.LabelRasriLuk.AutoSize = True
        Me.LabelRasriLuk.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriLuk.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelRasriLuk.Location = New System.Drawing.Point(71, 608)
        Me.LabelRasriLuk.Name = "LabelRasriLuk"
        Me.LabelRasriLuk.Size = New System.Drawing.Size(142, 19)
        Me.LabelRasriLuk.TabIndex = 46
        Me.LabelRasriLuk.Text = "น่ำนึ่งเก็ง (ราศีลูก)"
        '
        'LabelProgrammer3
        '
        Me.LabelProgrammer3.AutoSize = True
        Me.LabelProgrammer3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer3.Location = New System.Drawing.Point(3, 832)
        Me.LabelProgrammer3.Name = "LabelProgrammer3"
        Me.LabelProgrammer3.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer3.TabIndex = 473
        Me.LabelProgrammer3.Text = "โปรแกรมโดย นายสมมติ ตัวอย่าง ศิษย์รุ่นที่ 27"
        '
        'LabelXupnisay1
        '
        Me.LabelXupnisay1.AutoSize = True
        Me.LabelXupnisay1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelXupnisay1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelXupnisay1.Location = New System.Drawing.Point(34, 182)
        Me.LabelXupnisay1.Name = "LabelXupnisay1"
        Me.LabelXupnisay1.Size = New System.Drawing.Size(58, 19)
        Me.LabelXupnisay1.TabIndex = 52
        Me.LabelXupnisay1.Text = "อุปนิสัย"
        '
        'LabelDithi
        '
        Me.LabelDithi.AutoSize = True
        Me.LabelDithi.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDithi.ForeColor = System.Drawing.Color.Blue
        Me.LabelDithi.Location = New System.Drawing.Point(34, 149)
        Me.LabelDithi.Name = "LabelDithi"
        Me.LabelDithi.Size = New System.Drawing.Size(36, 23)
        Me.LabelDithi.TabIndex = 51
        Me.LabelDithi.Text = "ดิถี"
        '
        'PictureBoxRasriLuk
        '
        Me.PictureBoxRasriLuk.Location = New System.Drawing.Point(39, 604)
        Me.PictureBoxRasriLuk.Name = "PictureBoxRasriLuk"
        Me.PictureBoxRasriLuk.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriLuk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriLuk.TabIndex = 65
        Me.PictureBoxRasriLuk.TabStop = False
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapeWikheraahDwngBeuxngtn3, Me.LineShapeWikheraahDwngBeuxngtn4, Me.LineShapeWikheraahDwngBeuxngtn5, Me.LineShapeWikheraahDwngBeuxngtn6, Me.LineShapeWikheraahDwngBeuxngtn1, Me.LineShapeWikheraahDwngBeuxngtn2})
        Me.ShapeContainer8.Size = New System.Drawing.Size(726, 845)
        Me.ShapeContainer8.TabIndex = 578
        Me.ShapeContainer8.TabStop = False
        '
        'LineShapeWikheraahDwngBeuxngtn3
        '
        Me.LineShapeWikheraahDwngBeuxngtn3.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeWikheraahDwngBeuxngtn3.Name = "LineShapeWikheraahDwngBeuxngtn3"
        Me.LineShapeWikheraahDwngBeuxngtn3.X1 = 277
        Me.LineShapeWikheraahDwngBeuxngtn3.X2 = 277
        Me.LineShapeWikheraahDwngBeuxngtn3.Y1 = 36
        Me.LineShapeWikheraahDwngBeuxngtn3.Y2 = 123
        '
        'LineShapeWikheraahDwngBeuxngtn4
        '
        Me.LineShapeWikheraahDwngBeuxngtn4.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeWikheraahDwngBeuxngtn4.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeWikheraahDwngBeuxngtn4.Name = "LineShapeWikheraahDwngBeuxngtn4"
        Me.LineShapeWikheraahDwngBeuxngtn4.X1 = 343
        Me.LineShapeWikheraahDwngBeuxngtn4.X2 = 343
        Me.LineShapeWikheraahDwngBeuxngtn4.Y1 = 58
        Me.LineShapeWikheraahDwngBeuxngtn4.Y2 = 123
        '
        'LineShapeWikheraahDwngBeuxngtn5
        '
        Me.LineShapeWikheraahDwngBeuxngtn5.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeWikheraahDwngBeuxngtn5.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeWikheraahDwngBeuxngtn5.Name = "LineShapeWikheraahDwngBeuxngtn5"
        Me.LineShapeWikheraahDwngBeuxngtn5.X1 = 409
        Me.LineShapeWikheraahDwngBeuxngtn5.X2 = 409
        Me.LineShapeWikheraahDwngBeuxngtn5.Y1 = 58
        Me.LineShapeWikheraahDwngBeuxngtn5.Y2 = 123
        '
        'LineShapeWikheraahDwngBeuxngtn6
        '
        Me.LineShapeWikheraahDwngBeuxngtn6.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShapeWikheraahDwngBeuxngtn6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShapeWikheraahDwngBeuxngtn6.Name = "LineShapeWikheraahDwngBeuxngtn6"
        Me.LineShapeWikheraahDwngBeuxngtn6.X1 = 0
        Me.LineShapeWikheraahDwngBeuxngtn6.X2 = 3005
        Me.LineShapeWikheraahDwngBeuxngtn6.Y1 = 135
        Me.LineShapeWikheraahDwngBeuxngtn6.Y2 = 135
        '
        'LineShapeWikheraahDwngBeuxngtn1
        '
        Me.LineShapeWikheraahDwngBeuxngtn1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShapeWikheraahDwngBeuxngtn1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShapeWikheraahDwngBeuxngtn1.Name = "LineShapeWikheraahDwngBeuxngtn1"
        Me.LineShapeWikheraahDwngBeuxngtn1.X1 = 0
        Me.LineShapeWikheraahDwngBeuxngtn1.X2 = 3005
        Me.LineShapeWikheraahDwngBeuxngtn1.Y1 = 380
        Me.LineShapeWikheraahDwngBeuxngtn1.Y2 = 380
        '
        'LineShapeWikheraahDwngBeuxngtn2
        '
        Me.LineShapeWikheraahDwngBeuxngtn2.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShapeWikheraahDwngBeuxngtn2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShapeWikheraahDwngBeuxngtn2.Name = "LineShapeWikheraahDwngBeuxngtn2"
        Me.LineShapeWikheraahDwngBeuxngtn2.X1 = 0
        Me.LineShapeWikheraahDwngBeuxngtn2.X2 = 3005
        Me.LineShapeWikheraahDwngBeuxngtn2.Y1 = 558
        Me.LineShapeWikheraahDwngBeuxngtn2.Y2 = 558
        '
        'TabPageKenthHoraSastr
        '
        Me.TabPageKenthHoraSastr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageKenthHoraSastr.Controls.Add(Me.PanelKenthHoraSastr)
        Me.TabPageKenthHoraSastr.Location = New System.Drawing.Point(4, 33)
        Me.TabPageKenthHoraSastr.Name = "TabPageKenthHoraSastr"
        Me.TabPageKenthHoraSastr.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageKenthHoraSastr.Size = New System.Drawing.Size(92, 63)
        Me.TabPageKenthHoraSastr.TabIndex = 4
        Me.TabPageKenthHoraSastr.Text = "เกณฑ์โหราศาสตร์"
        Me.TabPageKenthHoraSastr.UseVisualStyleBackColor = True
        '
        'PanelKenthHoraSastr
        '
        Me.PanelKenthHoraSastr.AutoScroll = True
        Me.PanelKenthHoraSastr.BackColor = System.Drawing.Color.Transparent
        Me.PanelKenthHoraSastr.Controls.Add(Me.TabControlKenthHoraSastr)
        Me.PanelKenthHoraSastr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelKenthHoraSastr.Location = New System.Drawing.Point(3, 3)
        Me.PanelKenthHoraSastr.Name = "PanelKenthHoraSastr"
        Me.PanelKenthHoraSastr.Size = New System.Drawing.Size(82, 53)
        Me.PanelKenthHoraSastr.TabIndex = 597
        '
        'TabControlKenthHoraSastr
        '
        Me.TabControlKenthHoraSastr.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControlKenthHoraSastr.Controls.Add(Me.TabPageKenthHoraSastrTable)
        Me.TabControlKenthHoraSastr.Controls.Add(Me.TabPageKenthHoraSastrList)
        Me.TabControlKenthHoraSastr.Controls.Add(Me.TabPageHoraSastrBookCalendar)
        Me.TabControlKenthHoraSastr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlKenthHoraSastr.Location = New System.Drawing.Point(0, 0)
        Me.TabControlKenthHoraSastr.Multiline = True
        Me.TabControlKenthHoraSastr.Name = "TabControlKenthHoraSastr"
        Me.TabControlKenthHoraSastr.SelectedIndex = 0
        Me.TabControlKenthHoraSastr.Size = New System.Drawing.Size(82, 53)
        Me.TabControlKenthHoraSastr.TabIndex = 595
        '
        'TabPageKenthHoraSastrTable
        '
        Me.TabPageKenthHoraSastrTable.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageKenthHoraSastrTable.Controls.Add(Me.PanelKenthHoraSastrTable)
        Me.TabPageKenthHoraSastrTable.Location = New System.Drawing.Point(4, 106)
        Me.TabPageKenthHoraSastrTable.Name = "TabPageKenthHoraSastrTable"
        Me.TabPageKenthHoraSastrTable.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageKenthHoraSastrTable.Size = New System.Drawing.Size(74, 0)
        Me.TabPageKenthHoraSastrTable.TabIndex = 0
        Me.TabPageKenthHoraSastrTable.Text = "ตารางเกณฑ์"
        Me.TabPageKenthHoraSastrTable.UseVisualStyleBackColor = True
        '
        'PanelKenthHoraSastrTable
        '
        Me.PanelKenthHoraSastrTable.AutoScroll = True
        Me.PanelKenthHoraSastrTable.BackColor = System.Drawing.Color.White
        Me.PanelKenthHoraSastrTable.Controls.Add(Me.LabelProgrammer16)
        Me.PanelKenthHoraSastrTable.Controls.Add(Me.LabelProgrammer15)
        Me.PanelKenthHoraSastrTable.Controls.Add(Me.PanelKenthHoraSastrTable2)
        Me.PanelKenthHoraSastrTable.Controls.Add(Me.PanelKenthHoraSastrTable1)
        Me.PanelKenthHoraSastrTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelKenthHoraSastrTable.Location = New System.Drawing.Point(3, 3)
        Me.PanelKenthHoraSastrTable.Name = "PanelKenthHoraSastrTable"
        Me.PanelKenthHoraSastrTable.Size = New System.Drawing.Size(68, 0)
        Me.PanelKenthHoraSastrTable.TabIndex = 0
        '
        'LabelProgrammer16
        '
        Me.LabelProgrammer16.AutoSize = True
        Me.LabelProgrammer16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer16.Location = New System.Drawing.Point(0, 735)
        Me.LabelProgrammer16.Name = "LabelProgrammer16"
        Me.LabelProgrammer16.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer16.TabIndex = 789
        Me.LabelProgrammer16.Text = "โปรแกรมโดย นายสมมติ ตัวอย่าง ศิษย์รุ่นที่ 27"
        '
        'LabelProgrammer15
        '
        Me.LabelProgrammer15.AutoSize = True
        Me.LabelProgrammer15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer15.Location = New System.Drawing.Point(311, 735)
        Me.LabelProgrammer15.Name = "LabelProgrammer15"
        Me.LabelProgrammer15.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer15.TabIndex = 788
        Me.LabelProgrammer15.Text = "โปรแกรมโดย นายสมมติ ตัวอย่าง ศิษย์รุ่นที่ 27"
        '
        'PanelKenthHoraSastrTable2
        '
        Me.PanelKenthHoraSastrTable2.AutoScroll = True
        Me.PanelKenthHoraSastrTable2.BackColor = System.Drawing.Color.White
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXangXeiymSawaMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXangXeiymSawaYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXangXeiymSawaWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXangXeiymSawaYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXangXeiymSawaMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXangXeiymSawaDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXangXeiymSawaTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekTTSign)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekDDSign)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekMMSign)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekYYSign)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekWaiJornSign)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekYearJornSign)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekMonthJornSign)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelProgrammer14)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHengRasriTTLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelTianTek)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxSumKeyTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelThxHwy)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabXakTiPiTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelNgoyTek)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxSumKeyDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelHawKi)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabXakTiPiDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelKudNung)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxSumKeyMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelCeiYngchae)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabXakTiPiMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelKhngBwng)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxSumKeyYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelXeiYabe)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabXakTiPiYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelKowSing)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxSumKeyWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelXangXeiymSawa)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabXakTiPiWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelKawSawa)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxSumKeyYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelHakTing)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabXakTiPiYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelJingSing)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxSumKeyMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelBungChang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabXakTiPiMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelTengSiang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabLengTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelLkSing)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabLengDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelKhumKhlang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabLengMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelHeng)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabLengYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHengRasriMonthJornLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabLengWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelPhaw)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabLengYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxPhawRasriMonthJornLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCabLengMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelHi)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhwyKangTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHiRasriMonthJornLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLakSiwTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHengRasriYearJornLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKimSingTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxPhawRasriYearJornLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhwyKangDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHiRasriYearJornLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLakSiwDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHengRasriWaiJornLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKimSingDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxPhawRasriWaiJornLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhwyKangMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHiRasriWaiJornLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLakSiwMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHengRasriYYLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKimSingMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxPhawRasriYYLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhwyKangYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHiRasriYYLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLakSiwYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHengRasriMMLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKimSingYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxPhawRasriMMLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhwyKangWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHiRasriMMLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLakSiwWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHengRasriDDLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKimSingWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxPhawRasriDDLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhwyKangYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHiRasriDDLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLakSiwYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxPhawRasriTTLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKimSingYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHiRasriTTLang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhwyKangMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhumKhlangMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLakSiwMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLkSingMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKimSingMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxBungChangMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTengSiangTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhumKhlangYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxJingSingTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLkSingYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTengSiangDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxBungChangYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxJingSingDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhumKhlangWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTengSiangMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLkSingWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxJingSingMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxBungChangWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTengSiangYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhumKhlangYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxJingSingYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLkSingYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTengSiangWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxBungChangYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxJingSingWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhumKhlangMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTengSiangYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLkSingMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxJingSingYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxBungChangMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTengSiangMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhumKhlangDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxJingSingMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLkSingDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelSumKey)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxBungChangDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelCabXakTiPi)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhumKhlangTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelKimSing)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxLkSingTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelCabLeng)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxBungChangTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelLakSiw)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHakTingMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.LabelKhwyKang)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKawSawaTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXeiYabeMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKowSingTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHakTingYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhngBwngTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKawSawaDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXeiYabeYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKowSingDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHakTingWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhngBwngDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKawSawaMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXeiYabeWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKowSingMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHakTingYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhngBwngMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKawSawaYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXeiYabeYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKowSingYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHakTingMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhngBwngYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKawSawaWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXeiYabeMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKowSingWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHakTingDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhngBwngWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKawSawaYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXeiYabeDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKowSingYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHakTingTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhngBwngYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKawSawaMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxXeiYabeTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKowSingMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCeiYngchaeMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKhngBwngMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHawKiMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKudNungTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxThxHwyMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxNgoyTekTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCeiYngchaeYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHawKiYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKudNungDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxThxHwyYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxNgoyTekDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCeiYngchaeWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHawKiWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKudNungMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxThxHwyWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxNgoyTekMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCeiYngchaeYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHawKiYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKudNungYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxThxHwyYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxNgoyTekYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCeiYngchaeMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekYY)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHawKiMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKudNungWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxThxHwyMM)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxNgoyTekWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCeiYngchaeDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekWaiJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHawKiDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKudNungYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxThxHwyDD)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxNgoyTekYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxCeiYngchaeTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekYearJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxHawKiTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxKudNungMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxThxHwyTT)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxNgoyTekMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.PictureBoxTianTekMonthJorn)
        Me.PanelKenthHoraSastrTable2.Controls.Add(Me.ShapeContainer13)
        Me.PanelKenthHoraSastrTable2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelKenthHoraSastrTable2.Location = New System.Drawing.Point(0, 160)
        Me.PanelKenthHoraSastrTable2.Name = "PanelKenthHoraSastrTable2"
        Me.PanelKenthHoraSastrTable2.Size = New System.Drawing.Size(560, 573)
        Me.PanelKenthHoraSastrTable2.TabIndex = 786
        '
        'PictureBoxXangXeiymSawaMonthJorn
        '
        Me.PictureBoxXangXeiymSawaMonthJorn.Location = New System.Drawing.Point(431, 275)
        Me.PictureBoxXangXeiymSawaMonthJorn.Name = "PictureBoxXangXeiymSawaMonthJorn"
        Me.PictureBoxXangXeiymSawaMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXangXeiymSawaMonthJorn.TabIndex = 624
        Me.PictureBoxXangXeiymSawaMonthJorn.TabStop = False
        '
        'PictureBoxXangXeiymSawaYearJorn
        '
        Me.PictureBoxXangXeiymSawaYearJorn.Location = New System.Drawing.Point(365, 275)
        Me.PictureBoxXangXeiymSawaYearJorn.Name = "PictureBoxXangXeiymSawaYearJorn"
        Me.PictureBoxXangXeiymSawaYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXangXeiymSawaYearJorn.TabIndex = 627
        Me.PictureBoxXangXeiymSawaYearJorn.TabStop = False
        '
        'PictureBoxXangXeiymSawaWaiJorn
        '
        Me.PictureBoxXangXeiymSawaWaiJorn.Location = New System.Drawing.Point(299, 275)
        Me.PictureBoxXangXeiymSawaWaiJorn.Name = "PictureBoxXangXeiymSawaWaiJorn"
        Me.PictureBoxXangXeiymSawaWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXangXeiymSawaWaiJorn.TabIndex = 630
        Me.PictureBoxXangXeiymSawaWaiJorn.TabStop = False
        '
        'PictureBoxXangXeiymSawaYY
        '
        Me.PictureBoxXangXeiymSawaYY.Location = New System.Drawing.Point(233, 275)
        Me.PictureBoxXangXeiymSawaYY.Name = "PictureBoxXangXeiymSawaYY"
        Me.PictureBoxXangXeiymSawaYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXangXeiymSawaYY.TabIndex = 633
        Me.PictureBoxXangXeiymSawaYY.TabStop = False
        '
        'PictureBoxXangXeiymSawaMM
        '
        Me.PictureBoxXangXeiymSawaMM.Location = New System.Drawing.Point(172, 275)
        Me.PictureBoxXangXeiymSawaMM.Name = "PictureBoxXangXeiymSawaMM"
        Me.PictureBoxXangXeiymSawaMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXangXeiymSawaMM.TabIndex = 636
        Me.PictureBoxXangXeiymSawaMM.TabStop = False
        '
        'PictureBoxXangXeiymSawaDD
        '
        Me.PictureBoxXangXeiymSawaDD.Location = New System.Drawing.Point(111, 275)
        Me.PictureBoxXangXeiymSawaDD.Name = "PictureBoxXangXeiymSawaDD"
        Me.PictureBoxXangXeiymSawaDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXangXeiymSawaDD.TabIndex = 639
        Me.PictureBoxXangXeiymSawaDD.TabStop = False
        '
        'PictureBoxXangXeiymSawaTT
        '
        Me.PictureBoxXangXeiymSawaTT.Location = New System.Drawing.Point(50, 275)
        Me.PictureBoxXangXeiymSawaTT.Name = "PictureBoxXangXeiymSawaTT"
        Me.PictureBoxXangXeiymSawaTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxXangXeiymSawaTT.TabIndex = 642
        Me.PictureBoxXangXeiymSawaTT.TabStop = False
        '
        'PictureBoxTianTekTTSign
        '
        Me.PictureBoxTianTekTTSign.Location = New System.Drawing.Point(78, 101)
        Me.PictureBoxTianTekTTSign.Name = "PictureBoxTianTekTTSign"
        Me.PictureBoxTianTekTTSign.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxTianTekTTSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTianTekTTSign.TabIndex = 799
        Me.PictureBoxTianTekTTSign.TabStop = False
        '
        'PictureBoxTianTekDDSign
        '
        Me.PictureBoxTianTekDDSign.Location = New System.Drawing.Point(139, 101)
        Me.PictureBoxTianTekDDSign.Name = "PictureBoxTianTekDDSign"
        Me.PictureBoxTianTekDDSign.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxTianTekDDSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTianTekDDSign.TabIndex = 798
        Me.PictureBoxTianTekDDSign.TabStop = False
        '
        'PictureBoxTianTekMMSign
        '
        Me.PictureBoxTianTekMMSign.Location = New System.Drawing.Point(200, 101)
        Me.PictureBoxTianTekMMSign.Name = "PictureBoxTianTekMMSign"
        Me.PictureBoxTianTekMMSign.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxTianTekMMSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTianTekMMSign.TabIndex = 797
        Me.PictureBoxTianTekMMSign.TabStop = False
        '
        'PictureBoxTianTekYYSign
        '
        Me.PictureBoxTianTekYYSign.Location = New System.Drawing.Point(261, 101)
        Me.PictureBoxTianTekYYSign.Name = "PictureBoxTianTekYYSign"
        Me.PictureBoxTianTekYYSign.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxTianTekYYSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTianTekYYSign.TabIndex = 796
        Me.PictureBoxTianTekYYSign.TabStop = False
        '
        'PictureBoxTianTekWaiJornSign
        '
        Me.PictureBoxTianTekWaiJornSign.Location = New System.Drawing.Point(327, 101)
        Me.PictureBoxTianTekWaiJornSign.Name = "PictureBoxTianTekWaiJornSign"
        Me.PictureBoxTianTekWaiJornSign.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxTianTekWaiJornSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTianTekWaiJornSign.TabIndex = 795
        Me.PictureBoxTianTekWaiJornSign.TabStop = False
        '
        'PictureBoxTianTekYearJornSign
        '
        Me.PictureBoxTianTekYearJornSign.Location = New System.Drawing.Point(393, 101)
        Me.PictureBoxTianTekYearJornSign.Name = "PictureBoxTianTekYearJornSign"
        Me.PictureBoxTianTekYearJornSign.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxTianTekYearJornSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTianTekYearJornSign.TabIndex = 794
        Me.PictureBoxTianTekYearJornSign.TabStop = False
        '
        'PictureBoxTianTekMonthJornSign
        '
        Me.PictureBoxTianTekMonthJornSign.Location = New System.Drawing.Point(459, 101)
        Me.PictureBoxTianTekMonthJornSign.Name = "PictureBoxTianTekMonthJornSign"
        Me.PictureBoxTianTekMonthJornSign.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxTianTekMonthJornSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTianTekMonthJornSign.TabIndex = 793
        Me.PictureBoxTianTekMonthJornSign.TabStop = False
        '
        'LabelProgrammer14
        '
        Me.LabelProgrammer14.AutoSize = True
        Me.LabelProgrammer14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer14.Location = New System.Drawing.Point(3, 795)
        Me.LabelProgrammer14.Name = "LabelProgrammer14"
        Me.LabelProgrammer14.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer14.TabIndex = 785
        Me.LabelProgrammer14.Text = "โปรแกรมโดย นายสมมติ ตัวอย่าง ศิษย์รุ่นที่ 27"
        '
        'PictureBoxHengRasriTTLang
        '
        Me.PictureBoxHengRasriTTLang.Location = New System.Drawing.Point(50, 5)
        Me.PictureBoxHengRasriTTLang.Name = "PictureBoxHengRasriTTLang"
        Me.PictureBoxHengRasriTTLang.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHengRasriTTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxHengRasriTTLang.TabIndex = 557
        Me.PictureBoxHengRasriTTLang.TabStop = False
        '
        'LabelTianTek
        '
        Me.LabelTianTek.AutoSize = True
        Me.LabelTianTek.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTianTek.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelTianTek.Location = New System.Drawing.Point(482, 98)
        Me.LabelTianTek.Name = "LabelTianTek"
        Me.LabelTianTek.Size = New System.Drawing.Size(63, 18)
        Me.LabelTianTek.TabIndex = 587
        Me.LabelTianTek.Text = "เทียงเต็ก"
        Me.ToolTipDestiny.SetToolTip(Me.LabelTianTek, "เป็นราศีมงคล คุ้มครอง ส่งเสริม เหมือนแสงสว่างส่องทางชีวิต")
        '
        'PictureBoxSumKeyTT
        '
        Me.PictureBoxSumKeyTT.Location = New System.Drawing.Point(50, 755)
        Me.PictureBoxSumKeyTT.Name = "PictureBoxSumKeyTT"
        Me.PictureBoxSumKeyTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxSumKeyTT.TabIndex = 784
        Me.PictureBoxSumKeyTT.TabStop = False
        '
        'LabelThxHwy
        '
        Me.LabelThxHwy.AutoSize = True
        Me.LabelThxHwy.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelThxHwy.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelThxHwy.Location = New System.Drawing.Point(482, 398)
        Me.LabelThxHwy.Name = "LabelThxHwy"
        Me.LabelThxHwy.Size = New System.Drawing.Size(51, 18)
        Me.LabelThxHwy.TabIndex = 586
        Me.LabelThxHwy.Text = "ถ่อฮวย"
        Me.ToolTipDestiny.SetToolTip(Me.LabelThxHwy, "มีเสน่ห์ เจ้าชู้")
        '
        'PictureBoxCabXakTiPiTT
        '
        Me.PictureBoxCabXakTiPiTT.Location = New System.Drawing.Point(50, 725)
        Me.PictureBoxCabXakTiPiTT.Name = "PictureBoxCabXakTiPiTT"
        Me.PictureBoxCabXakTiPiTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabXakTiPiTT.TabIndex = 783
        Me.PictureBoxCabXakTiPiTT.TabStop = False
        '
        'LabelNgoyTek
        '
        Me.LabelNgoyTek.AutoSize = True
        Me.LabelNgoyTek.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelNgoyTek.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelNgoyTek.Location = New System.Drawing.Point(482, 128)
        Me.LabelNgoyTek.Name = "LabelNgoyTek"
        Me.LabelNgoyTek.Size = New System.Drawing.Size(54, 18)
        Me.LabelNgoyTek.TabIndex = 588
        Me.LabelNgoyTek.Text = "ง้วยเต็ก"
        Me.ToolTipDestiny.SetToolTip(Me.LabelNgoyTek, "เป็นราศีมงคล คุ้มครอง ส่งเสริม เหมือนแสงสว่างส่องทางชีวิต")
        '
        'PictureBoxSumKeyDD
        '
        Me.PictureBoxSumKeyDD.Location = New System.Drawing.Point(111, 755)
        Me.PictureBoxSumKeyDD.Name = "PictureBoxSumKeyDD"
        Me.PictureBoxSumKeyDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxSumKeyDD.TabIndex = 781
        Me.PictureBoxSumKeyDD.TabStop = False
        '
        'LabelHawKi
        '
        Me.LabelHawKi.AutoSize = True
        Me.LabelHawKi.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelHawKi.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelHawKi.Location = New System.Drawing.Point(482, 368)
        Me.LabelHawKi.Name = "LabelHawKi"
        Me.LabelHawKi.Size = New System.Drawing.Size(41, 18)
        Me.LabelHawKi.TabIndex = 585
        Me.LabelHawKi.Text = "ฮัวไก่"
        Me.ToolTipDestiny.SetToolTip(Me.LabelHawKi, "เป็นดวงศิลปะ ศิลปิน รักสันโดษ มีพรสวรรค์")
        '
        'PictureBoxCabXakTiPiDD
        '
        Me.PictureBoxCabXakTiPiDD.Location = New System.Drawing.Point(111, 725)
        Me.PictureBoxCabXakTiPiDD.Name = "PictureBoxCabXakTiPiDD"
        Me.PictureBoxCabXakTiPiDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCabXakTiPiDD.TabIndex = 780
        Me.PictureBoxCabXakTiPiDD.TabStop = False
        '
        'LabelKudNung
        '
        Me.LabelKudNung.AutoSize = True
        Me.LabelKudNung.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKudNung.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelKudNung.Location = New System.Drawing.Point(482, 428)
        Me.LabelKudNung.Name = "LabelKudNung"
        Me.LabelKudNung.Size = New System.Drawing.Size(58, 18)
        Me.LabelKudNung.TabIndex = 589
        Me.LabelKudNung.Text = "เทียงอิก"
        Me.ToolTipDestiny.SetToolTip(Me.LabelKudNung, "เป็นราศีปกป้อง คุ้มครองจากเรื่องเลวร้าย")
        '
        'PictureBoxSumKeyMM
        '
        Me.PictureBoxSumKeyMM.Location = New System.Drawing.Point(172, 755)
        Me.PictureBoxSumKeyMM.Name = "PictureBoxSumKeyMM"
        Me.PictureBoxSumKeyMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxSumKeyMM.TabIndex = 778
        Me.PictureBoxSumKeyMM.TabStop = False
        '
        'LabelCeiYngchae
        '
        Me.LabelCeiYngchae.AutoSize = True
        Me.LabelCeiYngchae.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCeiYngchae.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelCeiYngchae.Location = New System.Drawing.Point(482, 338)
        Me.LabelCeiYngchae.Name = "LabelCeiYngchae"
        Me.LabelCeiYngchae.Size = New System.Drawing.Size(55, 18)
        Me.LabelCeiYngchae.TabIndex = 584
        Me.LabelCeiYngchae.Text = "เจี้ยงแช"
        Me.ToolTipDestiny.SetToolTip(Me.LabelCeiYngchae, "ดวงบู๊ บุกเบิก มีความกล้าหาญ เป็นผู้นำ")
        '
        'PictureBoxCabXakTiPiMM
        '
        Me.PictureBoxCabXakTiPiMM.Location = New System.Drawing.Point(172, 725)
    End Sub

End Class
