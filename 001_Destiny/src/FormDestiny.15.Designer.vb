Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'หมายเหตุ: พูเซอร์จำเป็นต้องใช้โพรซีเดอร์นี้
    'สามารถแก้ไขได้โดยใช้ตัวแก้ไขพูเซอร์ 
    'ห้ามแก้ไขด้วยตัวแก้ไขโค้ด
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        CType(Me.RectangleShapeRasriDayJorn7, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(339, 1)
        CType(Me.RectangleShapeRasriDayJorn7, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn7"
        CType(Me.RectangleShapeRasriDayJorn7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn7, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        CType(Me.RectangleShapeRasriDayJorn8, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(299, 1)
        CType(Me.RectangleShapeRasriDayJorn8, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn8"
        CType(Me.RectangleShapeRasriDayJorn8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn8, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        CType(Me.RectangleShapeRasriDayJorn9, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(257, 1)
        CType(Me.RectangleShapeRasriDayJorn9, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn9"
        CType(Me.RectangleShapeRasriDayJorn9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn9, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        CType(Me.RectangleShapeRasriDayJorn10, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(217, 1)
        CType(Me.RectangleShapeRasriDayJorn10, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn10"
        CType(Me.RectangleShapeRasriDayJorn10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn10, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        CType(Me.RectangleShapeRasriDayJorn11, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(175, 1)
        CType(Me.RectangleShapeRasriDayJorn11, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn11"
        CType(Me.RectangleShapeRasriDayJorn11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn11, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        CType(Me.RectangleShapeRasriDayJorn12, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(135, 1)
        CType(Me.RectangleShapeRasriDayJorn12, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn12"
        CType(Me.RectangleShapeRasriDayJorn12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn12, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        CType(Me.RectangleShapeRasriDayJorn13, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn13, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(93, 1)
        CType(Me.RectangleShapeRasriDayJorn13, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn13"
        CType(Me.RectangleShapeRasriDayJorn13, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn13, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        CType(Me.RectangleShapeRasriDayJorn14, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn14, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(53, 1)
        CType(Me.RectangleShapeRasriDayJorn14, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn14"
        CType(Me.RectangleShapeRasriDayJorn14, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn14, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        CType(Me.RectangleShapeRasriDayJorn2, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn2, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(545, 1)
        CType(Me.RectangleShapeRasriDayJorn2, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn2"
        CType(Me.RectangleShapeRasriDayJorn2, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn2, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        CType(Me.RectangleShapeRasriDayJorn1, Microsoft.VisualBasic.PowerPacks.Shape).BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriDayJorn1, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(585, 1)
        CType(Me.RectangleShapeRasriDayJorn1, Microsoft.VisualBasic.PowerPacks.Shape).Name = "RectangleShapeRasriDayJorn1"
        CType(Me.RectangleShapeRasriDayJorn1, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        CType(Me.RectangleShapeRasriDayJorn1, Microsoft.VisualBasic.PowerPacks.Shape).Visible = False
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxDestinyDisplay5Close)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon12)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn12)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon3)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn11)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon4)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn10)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon5)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn9)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon6)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn8)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon7)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn7)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon8)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn6)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon9)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn5)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon10)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn4)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon11)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn3)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang3)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn2)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang4)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn1)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang5)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang2)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang6)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang1)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang7)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon2)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang8)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornBon1)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang9)
        Me.PanelDestinyDisplay5.Controls.Add(Me.LabelRasriMonthJorn)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang10)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang12)
        Me.PanelDestinyDisplay5.Controls.Add(Me.PictureBoxRasriMonthJornLang11)
        Me.PanelDestinyDisplay5.Controls.Add(Me.ShapeContainer4)
        Me.PanelDestinyDisplay5.Location = New System.Drawing.Point(136, 166)
        Me.PanelDestinyDisplay5.Name = "PanelDestinyDisplay5"
        Me.PanelDestinyDisplay5.Size = New System.Drawing.Size(40, 40)
        Me.PanelDestinyDisplay5.TabIndex = 4
        Me.ToolTipDestiny.SetToolTip(Me.PanelDestinyDisplay5, "คลิกที่นี่! เพื่อแสดงปุ่มปิดเดือนจร")
        '
        'PictureBoxDestinyDisplay5Close
        '
        Me.PictureBoxDestinyDisplay5Close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDestinyDisplay5Close.Image = CType(resources.GetObject("PictureBoxDestinyDisplay5Close.Image"), System.Drawing.Image)
        Me.PictureBoxDestinyDisplay5Close.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxDestinyDisplay5Close.Name = "PictureBoxDestinyDisplay5Close"
        Me.PictureBoxDestinyDisplay5Close.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxDestinyDisplay5Close.TabIndex = 455
        Me.PictureBoxDestinyDisplay5Close.TabStop = False
        Me.ToolTipDestiny.SetToolTip(Me.PictureBoxDestinyDisplay5Close, "Close")
        Me.PictureBoxDestinyDisplay5Close.Visible = False
        '
        'PictureBoxRasriMonthJornBon12
        '
        Me.PictureBoxRasriMonthJornBon12.Location = New System.Drawing.Point(24, 8)
        Me.PictureBoxRasriMonthJornBon12.Name = "PictureBoxRasriMonthJornBon12"
        Me.PictureBoxRasriMonthJornBon12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon12.TabIndex = 426
        Me.PictureBoxRasriMonthJornBon12.TabStop = False
        '
        'LabelRasriMonthJorn12
        '
        Me.LabelRasriMonthJorn12.AutoSize = True
        Me.LabelRasriMonthJorn12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn12.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn12.Location = New System.Drawing.Point(19, 50)
        Me.LabelRasriMonthJorn12.Name = "LabelRasriMonthJorn12"
        Me.LabelRasriMonthJorn12.Size = New System.Drawing.Size(28, 13)
        Me.LabelRasriMonthJorn12.TabIndex = 453
        Me.LabelRasriMonthJorn12.Text = "ธ.ค."
        '
        'PictureBoxRasriMonthJornBon3
        '
        Me.PictureBoxRasriMonthJornBon3.Location = New System.Drawing.Point(420, 8)
        Me.PictureBoxRasriMonthJornBon3.Name = "PictureBoxRasriMonthJornBon3"
        Me.PictureBoxRasriMonthJornBon3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon3.TabIndex = 417
        Me.PictureBoxRasriMonthJornBon3.TabStop = False
        '
        'LabelRasriMonthJorn11
        '
        Me.LabelRasriMonthJorn11.AutoSize = True
        Me.LabelRasriMonthJorn11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn11.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn11.Location = New System.Drawing.Point(60, 50)
        Me.LabelRasriMonthJorn11.Name = "LabelRasriMonthJorn11"
        Me.LabelRasriMonthJorn11.Size = New System.Drawing.Size(28, 13)
        Me.LabelRasriMonthJorn11.TabIndex = 452
        Me.LabelRasriMonthJorn11.Text = "พ.ย."
        '
        'PictureBoxRasriMonthJornBon4
        '
        Me.PictureBoxRasriMonthJornBon4.Location = New System.Drawing.Point(370, 8)
        Me.PictureBoxRasriMonthJornBon4.Name = "PictureBoxRasriMonthJornBon4"
        Me.PictureBoxRasriMonthJornBon4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon4.TabIndex = 418
        Me.PictureBoxRasriMonthJornBon4.TabStop = False
        '
        'LabelRasriMonthJorn10
        '
        Me.LabelRasriMonthJorn10.AutoSize = True
        Me.LabelRasriMonthJorn10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn10.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn10.Location = New System.Drawing.Point(101, 50)
        Me.LabelRasriMonthJorn10.Name = "LabelRasriMonthJorn10"
        Me.LabelRasriMonthJorn10.Size = New System.Drawing.Size(29, 13)
        Me.LabelRasriMonthJorn10.TabIndex = 451
        Me.LabelRasriMonthJorn10.Text = "ต.ค."
        '
        'PictureBoxRasriMonthJornBon5
        '
        Me.PictureBoxRasriMonthJornBon5.Location = New System.Drawing.Point(329, 8)
        Me.PictureBoxRasriMonthJornBon5.Name = "PictureBoxRasriMonthJornBon5"
        Me.PictureBoxRasriMonthJornBon5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon5.TabIndex = 419
        Me.PictureBoxRasriMonthJornBon5.TabStop = False
        '
        'LabelRasriMonthJorn9
        '
        Me.LabelRasriMonthJorn9.AutoSize = True
        Me.LabelRasriMonthJorn9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn9.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn9.Location = New System.Drawing.Point(151, 50)
        Me.LabelRasriMonthJorn9.Name = "LabelRasriMonthJorn9"
        Me.LabelRasriMonthJorn9.Size = New System.Drawing.Size(28, 13)
        Me.LabelRasriMonthJorn9.TabIndex = 450
        Me.LabelRasriMonthJorn9.Text = "ก.ย."
        '
        'PictureBoxRasriMonthJornBon6
        '
        Me.PictureBoxRasriMonthJornBon6.Location = New System.Drawing.Point(288, 8)
        Me.PictureBoxRasriMonthJornBon6.Name = "PictureBoxRasriMonthJornBon6"
        Me.PictureBoxRasriMonthJornBon6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon6.TabIndex = 420
        Me.PictureBoxRasriMonthJornBon6.TabStop = False
        '
        'LabelRasriMonthJorn8
        '
        Me.LabelRasriMonthJorn8.AutoSize = True
        Me.LabelRasriMonthJorn8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn8.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn8.Location = New System.Drawing.Point(192, 50)
        Me.LabelRasriMonthJorn8.Name = "LabelRasriMonthJorn8"
        Me.LabelRasriMonthJorn8.Size = New System.Drawing.Size(29, 13)
        Me.LabelRasriMonthJorn8.TabIndex = 449
        Me.LabelRasriMonthJorn8.Text = "ส.ค."
        '
        'PictureBoxRasriMonthJornBon7
        '
        Me.PictureBoxRasriMonthJornBon7.Location = New System.Drawing.Point(238, 8)
        Me.PictureBoxRasriMonthJornBon7.Name = "PictureBoxRasriMonthJornBon7"
        Me.PictureBoxRasriMonthJornBon7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon7.TabIndex = 421
        Me.PictureBoxRasriMonthJornBon7.TabStop = False
        '
        'LabelRasriMonthJorn7
        '
        Me.LabelRasriMonthJorn7.AutoSize = True
        Me.LabelRasriMonthJorn7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn7.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn7.Location = New System.Drawing.Point(233, 50)
        Me.LabelRasriMonthJorn7.Name = "LabelRasriMonthJorn7"
        Me.LabelRasriMonthJorn7.Size = New System.Drawing.Size(29, 13)
        Me.LabelRasriMonthJorn7.TabIndex = 448
        Me.LabelRasriMonthJorn7.Text = "ก.ค."
        '
        'PictureBoxRasriMonthJornBon8
        '
        Me.PictureBoxRasriMonthJornBon8.Location = New System.Drawing.Point(197, 8)
        Me.PictureBoxRasriMonthJornBon8.Name = "PictureBoxRasriMonthJornBon8"
        Me.PictureBoxRasriMonthJornBon8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon8.TabIndex = 422
        Me.PictureBoxRasriMonthJornBon8.TabStop = False
        '
        'LabelRasriMonthJorn6
        '
        Me.LabelRasriMonthJorn6.AutoSize = True
        Me.LabelRasriMonthJorn6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn6.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn6.Location = New System.Drawing.Point(283, 50)
        Me.LabelRasriMonthJorn6.Name = "LabelRasriMonthJorn6"
        Me.LabelRasriMonthJorn6.Size = New System.Drawing.Size(28, 13)
        Me.LabelRasriMonthJorn6.TabIndex = 447
        Me.LabelRasriMonthJorn6.Text = "มิ.ย."
        '
        'PictureBoxRasriMonthJornBon9
        '
        Me.PictureBoxRasriMonthJornBon9.Location = New System.Drawing.Point(156, 8)
        Me.PictureBoxRasriMonthJornBon9.Name = "PictureBoxRasriMonthJornBon9"
        Me.PictureBoxRasriMonthJornBon9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon9.TabIndex = 423
        Me.PictureBoxRasriMonthJornBon9.TabStop = False
        '
        'LabelRasriMonthJorn5
        '
        Me.LabelRasriMonthJorn5.AutoSize = True
        Me.LabelRasriMonthJorn5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn5.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn5.Location = New System.Drawing.Point(324, 50)
        Me.LabelRasriMonthJorn5.Name = "LabelRasriMonthJorn5"
        Me.LabelRasriMonthJorn5.Size = New System.Drawing.Size(29, 13)
        Me.LabelRasriMonthJorn5.TabIndex = 446
        Me.LabelRasriMonthJorn5.Text = "พ.ค."
        '
        'PictureBoxRasriMonthJornBon10
        '
        Me.PictureBoxRasriMonthJornBon10.Location = New System.Drawing.Point(106, 8)
        Me.PictureBoxRasriMonthJornBon10.Name = "PictureBoxRasriMonthJornBon10"
        Me.PictureBoxRasriMonthJornBon10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon10.TabIndex = 424
        Me.PictureBoxRasriMonthJornBon10.TabStop = False
        '
        'LabelRasriMonthJorn4
        '
        Me.LabelRasriMonthJorn4.AutoSize = True
        Me.LabelRasriMonthJorn4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn4.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn4.Location = New System.Drawing.Point(363, 50)
        Me.LabelRasriMonthJorn4.Name = "LabelRasriMonthJorn4"
        Me.LabelRasriMonthJorn4.Size = New System.Drawing.Size(32, 13)
        Me.LabelRasriMonthJorn4.TabIndex = 445
        Me.LabelRasriMonthJorn4.Text = "เม.ย."
        '
        'PictureBoxRasriMonthJornBon11
        '
        Me.PictureBoxRasriMonthJornBon11.Location = New System.Drawing.Point(65, 8)
        Me.PictureBoxRasriMonthJornBon11.Name = "PictureBoxRasriMonthJornBon11"
        Me.PictureBoxRasriMonthJornBon11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon11.TabIndex = 425
        Me.PictureBoxRasriMonthJornBon11.TabStop = False
        '
        'LabelRasriMonthJorn3
        '
        Me.LabelRasriMonthJorn3.AutoSize = True
        Me.LabelRasriMonthJorn3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn3.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn3.Location = New System.Drawing.Point(415, 50)
        Me.LabelRasriMonthJorn3.Name = "LabelRasriMonthJorn3"
        Me.LabelRasriMonthJorn3.Size = New System.Drawing.Size(29, 13)
        Me.LabelRasriMonthJorn3.TabIndex = 444
        Me.LabelRasriMonthJorn3.Text = "มี.ค."
        '
        'PictureBoxRasriMonthJornLang3
        '
        Me.PictureBoxRasriMonthJornLang3.Location = New System.Drawing.Point(420, 30)
        Me.PictureBoxRasriMonthJornLang3.Name = "PictureBoxRasriMonthJornLang3"
        Me.PictureBoxRasriMonthJornLang3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang3.TabIndex = 427
        Me.PictureBoxRasriMonthJornLang3.TabStop = False
        '
        'LabelRasriMonthJorn2
        '
        Me.LabelRasriMonthJorn2.AutoSize = True
        Me.LabelRasriMonthJorn2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn2.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn2.Location = New System.Drawing.Point(456, 50)
        Me.LabelRasriMonthJorn2.Name = "LabelRasriMonthJorn2"
        Me.LabelRasriMonthJorn2.Size = New System.Drawing.Size(29, 13)
        Me.LabelRasriMonthJorn2.TabIndex = 443
        Me.LabelRasriMonthJorn2.Text = "ก.พ."
        '
        'PictureBoxRasriMonthJornLang4
        '
        Me.PictureBoxRasriMonthJornLang4.Location = New System.Drawing.Point(370, 30)
        Me.PictureBoxRasriMonthJornLang4.Name = "PictureBoxRasriMonthJornLang4"
        Me.PictureBoxRasriMonthJornLang4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang4.TabIndex = 428
        Me.PictureBoxRasriMonthJornLang4.TabStop = False
        '
        'LabelRasriMonthJorn1
        '
        Me.LabelRasriMonthJorn1.AutoSize = True
        Me.LabelRasriMonthJorn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn1.Location = New System.Drawing.Point(497, 50)
        Me.LabelRasriMonthJorn1.Name = "LabelRasriMonthJorn1"
        Me.LabelRasriMonthJorn1.Size = New System.Drawing.Size(29, 13)
        Me.LabelRasriMonthJorn1.TabIndex = 442
        Me.LabelRasriMonthJorn1.Text = "ม.ค."
        '
        'PictureBoxRasriMonthJornLang5
        '
        Me.PictureBoxRasriMonthJornLang5.Location = New System.Drawing.Point(329, 30)
        Me.PictureBoxRasriMonthJornLang5.Name = "PictureBoxRasriMonthJornLang5"
        Me.PictureBoxRasriMonthJornLang5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang5.TabIndex = 429
        Me.PictureBoxRasriMonthJornLang5.TabStop = False
        '
        'PictureBoxRasriMonthJornLang2
        '
        Me.PictureBoxRasriMonthJornLang2.Location = New System.Drawing.Point(461, 30)
        Me.PictureBoxRasriMonthJornLang2.Name = "PictureBoxRasriMonthJornLang2"
        Me.PictureBoxRasriMonthJornLang2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang2.TabIndex = 441
        Me.PictureBoxRasriMonthJornLang2.TabStop = False
        '
        'PictureBoxRasriMonthJornLang6
        '
        Me.PictureBoxRasriMonthJornLang6.Location = New System.Drawing.Point(288, 30)
        Me.PictureBoxRasriMonthJornLang6.Name = "PictureBoxRasriMonthJornLang6"
        Me.PictureBoxRasriMonthJornLang6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang6.TabIndex = 430
        Me.PictureBoxRasriMonthJornLang6.TabStop = False
        '
        'PictureBoxRasriMonthJornLang1
        '
        Me.PictureBoxRasriMonthJornLang1.Location = New System.Drawing.Point(502, 30)
        Me.PictureBoxRasriMonthJornLang1.Name = "PictureBoxRasriMonthJornLang1"
        Me.PictureBoxRasriMonthJornLang1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang1.TabIndex = 440
        Me.PictureBoxRasriMonthJornLang1.TabStop = False
        '
        'PictureBoxRasriMonthJornLang7
        '
        Me.PictureBoxRasriMonthJornLang7.Location = New System.Drawing.Point(238, 30)
        Me.PictureBoxRasriMonthJornLang7.Name = "PictureBoxRasriMonthJornLang7"
        Me.PictureBoxRasriMonthJornLang7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang7.TabIndex = 431
        Me.PictureBoxRasriMonthJornLang7.TabStop = False
        '
        'PictureBoxRasriMonthJornBon2
        '
        Me.PictureBoxRasriMonthJornBon2.Location = New System.Drawing.Point(461, 8)
        Me.PictureBoxRasriMonthJornBon2.Name = "PictureBoxRasriMonthJornBon2"
        Me.PictureBoxRasriMonthJornBon2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon2.TabIndex = 439
        Me.PictureBoxRasriMonthJornBon2.TabStop = False
        '
        'PictureBoxRasriMonthJornLang8
        '
        Me.PictureBoxRasriMonthJornLang8.Location = New System.Drawing.Point(197, 30)
        Me.PictureBoxRasriMonthJornLang8.Name = "PictureBoxRasriMonthJornLang8"
        Me.PictureBoxRasriMonthJornLang8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang8.TabIndex = 432
        Me.PictureBoxRasriMonthJornLang8.TabStop = False
        '
        'PictureBoxRasriMonthJornBon1
        '
        Me.PictureBoxRasriMonthJornBon1.Location = New System.Drawing.Point(502, 8)
        Me.PictureBoxRasriMonthJornBon1.Name = "PictureBoxRasriMonthJornBon1"
        Me.PictureBoxRasriMonthJornBon1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornBon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornBon1.TabIndex = 438
        Me.PictureBoxRasriMonthJornBon1.TabStop = False
        '
        'PictureBoxRasriMonthJornLang9
        '
        Me.PictureBoxRasriMonthJornLang9.Location = New System.Drawing.Point(156, 30)
        Me.PictureBoxRasriMonthJornLang9.Name = "PictureBoxRasriMonthJornLang9"
        Me.PictureBoxRasriMonthJornLang9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang9.TabIndex = 433
        Me.PictureBoxRasriMonthJornLang9.TabStop = False
        '
        'LabelRasriMonthJorn
        '
        Me.LabelRasriMonthJorn.AutoSize = True
        Me.LabelRasriMonthJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriMonthJorn.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.LabelRasriMonthJorn.Location = New System.Drawing.Point(534, 10)
        Me.LabelRasriMonthJorn.Name = "LabelRasriMonthJorn"
        Me.LabelRasriMonthJorn.Size = New System.Drawing.Size(57, 13)
        Me.LabelRasriMonthJorn.TabIndex = 437
        Me.LabelRasriMonthJorn.Text = "เดือนจร ปี"
        '
        'PictureBoxRasriMonthJornLang10
        '
        Me.PictureBoxRasriMonthJornLang10.Location = New System.Drawing.Point(106, 30)
        Me.PictureBoxRasriMonthJornLang10.Name = "PictureBoxRasriMonthJornLang10"
        Me.PictureBoxRasriMonthJornLang10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang10.TabIndex = 434
        Me.PictureBoxRasriMonthJornLang10.TabStop = False
        '
        'PictureBoxRasriMonthJornLang12
        '
        Me.PictureBoxRasriMonthJornLang12.Location = New System.Drawing.Point(24, 30)
        Me.PictureBoxRasriMonthJornLang12.Name = "PictureBoxRasriMonthJornLang12"
        Me.PictureBoxRasriMonthJornLang12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang12.TabIndex = 436
        Me.PictureBoxRasriMonthJornLang12.TabStop = False
        '
        'PictureBoxRasriMonthJornLang11
        '
        Me.PictureBoxRasriMonthJornLang11.Location = New System.Drawing.Point(65, 30)
        Me.PictureBoxRasriMonthJornLang11.Name = "PictureBoxRasriMonthJornLang11"
        Me.PictureBoxRasriMonthJornLang11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriMonthJornLang11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriMonthJornLang11.TabIndex = 435
        Me.PictureBoxRasriMonthJornLang11.TabStop = False
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShapeRasriMonth3, Me.RectangleShapeRasriMonth1, Me.RectangleShapeRasriMonth2, Me.RectangleShapeRasriMonthJorn9, Me.RectangleShapeRasriMonthJorn10, Me.RectangleShapeRasriMonthJorn11, Me.RectangleShapeRasriMonthJorn12, Me.RectangleShapeRasriMonthJorn5, Me.RectangleShapeRasriMonthJorn6, Me.RectangleShapeRasriMonthJorn7, Me.RectangleShapeRasriMonthJorn8, Me.RectangleShapeRasriMonthJorn4, Me.RectangleShapeRasriMonthJorn3, Me.RectangleShapeRasriMonthJorn2, Me.RectangleShapeRasriMonthJorn1})
        Me.ShapeContainer4.Size = New System.Drawing.Size(40, 40)
        Me.ShapeContainer4.TabIndex = 0
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShapeRasriMonth3
        '
        Me.RectangleShapeRasriMonth3.BorderColor = System.Drawing.Color.DimGray
        Me.RectangleShapeRasriMonth3.Name = "RectangleShapeRasriMonth3"
        Me.RectangleShapeRasriMonth3.X1 = 139
        Me.RectangleShapeRasriMonth3.X2 = 139
        Me.RectangleShapeRasriMonth3.Y1 = 0
        Me.RectangleShapeRasriMonth3.Y2 = 69
        '
        'RectangleShapeRasriMonth1
        '
        Me.RectangleShapeRasriMonth1.BorderColor = System.Drawing.Color.DimGray
        Me.RectangleShapeRasriMonth1.Name = "RectangleShapeRasriMonth1"
        Me.RectangleShapeRasriMonth1.X1 = 403
        Me.RectangleShapeRasriMonth1.X2 = 403
        Me.RectangleShapeRasriMonth1.Y1 = 0
        Me.RectangleShapeRasriMonth1.Y2 = 69
        '
        'RectangleShapeRasriMonth2
        '
        Me.RectangleShapeRasriMonth2.BorderColor = System.Drawing.Color.DimGray
        Me.RectangleShapeRasriMonth2.Name = "RectangleShapeRasriMonth2"
        Me.RectangleShapeRasriMonth2.X1 = 271
        Me.RectangleShapeRasriMonth2.X2 = 271
        Me.RectangleShapeRasriMonth2.Y1 = 0
        Me.RectangleShapeRasriMonth2.Y2 = 69
        '
        'RectangleShapeRasriMonthJorn9
        '
        Me.RectangleShapeRasriMonthJorn9.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(143, 1)
        Me.RectangleShapeRasriMonthJorn9.Name = "RectangleShapeRasriMonthJorn9"
        CType(Me.RectangleShapeRasriMonthJorn9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn9.Visible = False
        '
        'RectangleShapeRasriMonthJorn10
        '
        Me.RectangleShapeRasriMonthJorn10.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(94, 1)
        Me.RectangleShapeRasriMonthJorn10.Name = "RectangleShapeRasriMonthJorn10"
        CType(Me.RectangleShapeRasriMonthJorn10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn10.Visible = False
        '
        'RectangleShapeRasriMonthJorn11
        '
        Me.RectangleShapeRasriMonthJorn11.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(52, 1)
        Me.RectangleShapeRasriMonthJorn11.Name = "RectangleShapeRasriMonthJorn11"
        CType(Me.RectangleShapeRasriMonthJorn11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn11.Visible = False
        '
        'RectangleShapeRasriMonthJorn12
        '
        Me.RectangleShapeRasriMonthJorn12.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(12, 1)
        Me.RectangleShapeRasriMonthJorn12.Name = "RectangleShapeRasriMonthJorn12"
        CType(Me.RectangleShapeRasriMonthJorn12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn12.Visible = False
        '
        'RectangleShapeRasriMonthJorn5
        '
        Me.RectangleShapeRasriMonthJorn5.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn5, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(316, 1)
        Me.RectangleShapeRasriMonthJorn5.Name = "RectangleShapeRasriMonthJorn5"
        CType(Me.RectangleShapeRasriMonthJorn5, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn5.Visible = False
        '
        'RectangleShapeRasriMonthJorn6
        '
        Me.RectangleShapeRasriMonthJorn6.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn6, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(276, 1)
        Me.RectangleShapeRasriMonthJorn6.Name = "RectangleShapeRasriMonthJorn6"
        CType(Me.RectangleShapeRasriMonthJorn6, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn6.Visible = False
        '
        'RectangleShapeRasriMonthJorn7
        '
        Me.RectangleShapeRasriMonthJorn7.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(225, 1)
        Me.RectangleShapeRasriMonthJorn7.Name = "RectangleShapeRasriMonthJorn7"
        CType(Me.RectangleShapeRasriMonthJorn7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn7.Visible = False
        '
        'RectangleShapeRasriMonthJorn8
        '
        Me.RectangleShapeRasriMonthJorn8.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(185, 1)
        Me.RectangleShapeRasriMonthJorn8.Name = "RectangleShapeRasriMonthJorn8"
        CType(Me.RectangleShapeRasriMonthJorn8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn8.Visible = False
        '
        'RectangleShapeRasriMonthJorn4
        '
        Me.RectangleShapeRasriMonthJorn4.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn4, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(358, 1)
        Me.RectangleShapeRasriMonthJorn4.Name = "RectangleShapeRasriMonthJorn4"
        CType(Me.RectangleShapeRasriMonthJorn4, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn4.Visible = False
        '
        'RectangleShapeRasriMonthJorn3
        '
        Me.RectangleShapeRasriMonthJorn3.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn3, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(407, 1)
        Me.RectangleShapeRasriMonthJorn3.Name = "RectangleShapeRasriMonthJorn3"
        CType(Me.RectangleShapeRasriMonthJorn3, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn3.Visible = False
        '
        'RectangleShapeRasriMonthJorn2
        '
        Me.RectangleShapeRasriMonthJorn2.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn2, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(449, 1)
        Me.RectangleShapeRasriMonthJorn2.Name = "RectangleShapeRasriMonthJorn2"
        CType(Me.RectangleShapeRasriMonthJorn2, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn2.Visible = False
        '
        'RectangleShapeRasriMonthJorn1
        '
        Me.RectangleShapeRasriMonthJorn1.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRasriMonthJorn1, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(489, 1)
        Me.RectangleShapeRasriMonthJorn1.Name = "RectangleShapeRasriMonthJorn1"
        CType(Me.RectangleShapeRasriMonthJorn1, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriMonthJorn1.Visible = False
        '
        'PanelDestinyDisplay4
        '
        Me.PanelDestinyDisplay4.Controls.Add(Me.ShapeContainer3)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxDestinyDisplay4Close)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge15)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn10)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon1)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn9)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang1)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn8)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon2)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn7)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang2)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn6)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon3)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn5)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang3)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn4)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon4)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn3)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang4)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn2)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon5)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn1)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang5)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelShowLNJorn)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon6)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelShowErayyyy)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang6)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelShowYearJorn)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon7)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelShowAgeJorn)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang7)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang15)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon8)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon15)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang8)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang15)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon9)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon15)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang9)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang14)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon10)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon14)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang10)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang14)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge2)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon14)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge3)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang13)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge4)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon13)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge5)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang13)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge6)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon13)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge7)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang12)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge8)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon12)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge9)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang12)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge10)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon12)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge1)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornLang11)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge11)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriLNJornBon11)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge12)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang11)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge13)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon11)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornAge14)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang10)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn11)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon10)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn12)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang9)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn13)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon9)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn14)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang8)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJorn15)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon8)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon1)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang7)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang1)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon7)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon2)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang6)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang2)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon6)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon3)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang5)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang3)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon5)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornBon4)
        Me.PanelDestinyDisplay4.Controls.Add(Me.PictureBoxRaSriYearJornLang4)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN10)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN9)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN8)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN7)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN6)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN5)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN4)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN3)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN2)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN1)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelErayyyyen)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN11)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN12)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN13)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN14)
        Me.PanelDestinyDisplay4.Controls.Add(Me.LabelYearJornEN15)
        Me.PanelDestinyDisplay4.Location = New System.Drawing.Point(176, 125)
        Me.PanelDestinyDisplay4.Name = "PanelDestinyDisplay4"
        Me.PanelDestinyDisplay4.Size = New System.Drawing.Size(40, 40)
        Me.PanelDestinyDisplay4.TabIndex = 3
        Me.ToolTipDestiny.SetToolTip(Me.PanelDestinyDisplay4, "คลิกที่นี่! เพื่อแสดงปุ่มปิดปีจร")
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShapeRaSriYearLNJorn10, Me.RectangleShapeRaSriYearLNJorn9, Me.RectangleShapeRaSriYearLNJorn8, Me.RectangleShapeRaSriYearLNJorn7, Me.RectangleShapeRaSriYearLNJorn6, Me.RectangleShapeRaSriYearLNJorn5, Me.RectangleShapeRaSriYearLNJorn4, Me.RectangleShapeRaSriYearLNJorn3, Me.RectangleShapeRaSriYearLNJorn2, Me.RectangleShapeRaSriYearLNJorn1, Me.LineShape5, Me.LineShape4})
        Me.ShapeContainer3.Size = New System.Drawing.Size(40, 40)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShapeRaSriYearLNJorn10
        '
        Me.RectangleShapeRaSriYearLNJorn10.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRaSriYearLNJorn10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(222, 2)
        Me.RectangleShapeRaSriYearLNJorn10.Name = "RectangleShapeRaSriYearLNJorn10"
        CType(Me.RectangleShapeRaSriYearLNJorn10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 151)
        Me.RectangleShapeRaSriYearLNJorn10.Visible = False
        '
        'RectangleShapeRaSriYearLNJorn9
        '
        Me.RectangleShapeRaSriYearLNJorn9.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRaSriYearLNJorn9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(263, 2)
        Me.RectangleShapeRaSriYearLNJorn9.Name = "RectangleShapeRaSriYearLNJorn9"
        CType(Me.RectangleShapeRaSriYearLNJorn9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 151)
        Me.RectangleShapeRaSriYearLNJorn9.Visible = False
        '
        'RectangleShapeRaSriYearLNJorn8
        '
        Me.RectangleShapeRaSriYearLNJorn8.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRaSriYearLNJorn8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(304, 2)
        Me.RectangleShapeRaSriYearLNJorn8.Name = "RectangleShapeRaSriYearLNJorn8"
        CType(Me.RectangleShapeRaSriYearLNJorn8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 151)
        Me.RectangleShapeRaSriYearLNJorn8.Visible = False
        '
        'RectangleShapeRaSriYearLNJorn7
        '
        Me.RectangleShapeRaSriYearLNJorn7.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRaSriYearLNJorn7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(345, 2)
        Me.RectangleShapeRaSriYearLNJorn7.Name = "RectangleShapeRaSriYearLNJorn7"
        CType(Me.RectangleShapeRaSriYearLNJorn7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 151)
        Me.RectangleShapeRaSriYearLNJorn7.Visible = False
        '
        'RectangleShapeRaSriYearLNJorn6
        '
        Me.RectangleShapeRaSriYearLNJorn6.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRaSriYearLNJorn6, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(386, 2)
        Me.RectangleShapeRaSriYearLNJorn6.Name = "RectangleShapeRaSriYearLNJorn6"
        CType(Me.RectangleShapeRaSriYearLNJorn6, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 151)
        Me.RectangleShapeRaSriYearLNJorn6.Visible = False
        '
        'RectangleShapeRaSriYearLNJorn5
        '
        Me.RectangleShapeRaSriYearLNJorn5.BorderColor = System.Drawing.SystemColors.ControlDark
        CType(Me.RectangleShapeRaSriYearLNJorn5, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(433, 2)
        Me.RectangleShapeRaSriYearLNJorn5.Name = "RectangleShapeRaSriYearLNJorn5"
        CType(Me.RectangleShapeRaSriYearLNJorn5, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(41, 151)
        Me.RectangleShapeRaSriYearLNJorn5.Visible = False
    End Sub
End Class
