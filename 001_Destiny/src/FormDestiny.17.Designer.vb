Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        Me.LabelYearJornEN4.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearJornEN4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearJornEN4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelYearJornEN4.Location = New System.Drawing.Point(474, 89)
        Me.LabelYearJornEN4.Name = "LabelYearJornEN4"
        Me.LabelYearJornEN4.Size = New System.Drawing.Size(42, 17)
        Me.LabelYearJornEN4.TabIndex = 504
        Me.LabelYearJornEN4.Text = "0"
        Me.LabelYearJornEN4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYearJornEN3
        '
        Me.LabelYearJornEN3.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearJornEN3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearJornEN3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelYearJornEN3.Location = New System.Drawing.Point(515, 89)
        Me.LabelYearJornEN3.Name = "LabelYearJornEN3"
        Me.LabelYearJornEN3.Size = New System.Drawing.Size(42, 17)
        Me.LabelYearJornEN3.TabIndex = 503
        Me.LabelYearJornEN3.Text = "0"
        Me.LabelYearJornEN3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYearJornEN2
        '
        Me.LabelYearJornEN2.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearJornEN2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearJornEN2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelYearJornEN2.Location = New System.Drawing.Point(556, 89)
        Me.LabelYearJornEN2.Name = "LabelYearJornEN2"
        Me.LabelYearJornEN2.Size = New System.Drawing.Size(42, 17)
        Me.LabelYearJornEN2.TabIndex = 502
        Me.LabelYearJornEN2.Text = "0"
        Me.LabelYearJornEN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYearJornEN1
        '
        Me.LabelYearJornEN1.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearJornEN1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearJornEN1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelYearJornEN1.Location = New System.Drawing.Point(597, 89)
        Me.LabelYearJornEN1.Name = "LabelYearJornEN1"
        Me.LabelYearJornEN1.Size = New System.Drawing.Size(42, 17)
        Me.LabelYearJornEN1.TabIndex = 501
        Me.LabelYearJornEN1.Text = "0"
        Me.LabelYearJornEN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelErayyyyen
        '
        Me.LabelErayyyyen.AutoSize = True
        Me.LabelErayyyyen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelErayyyyen.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelErayyyyen.Location = New System.Drawing.Point(641, 91)
        Me.LabelErayyyyen.Name = "LabelErayyyyen"
        Me.LabelErayyyyen.Size = New System.Drawing.Size(29, 13)
        Me.LabelErayyyyen.TabIndex = 516
        Me.LabelErayyyyen.Text = "ค.ศ."
        '
        'LabelYearJornEN11
        '
        Me.LabelYearJornEN11.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearJornEN11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearJornEN11.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelYearJornEN11.Location = New System.Drawing.Point(175, 89)
        Me.LabelYearJornEN11.Name = "LabelYearJornEN11"
        Me.LabelYearJornEN11.Size = New System.Drawing.Size(42, 17)
        Me.LabelYearJornEN11.TabIndex = 511
        Me.LabelYearJornEN11.Text = "0"
        Me.LabelYearJornEN11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYearJornEN12
        '
        Me.LabelYearJornEN12.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearJornEN12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearJornEN12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelYearJornEN12.Location = New System.Drawing.Point(134, 89)
        Me.LabelYearJornEN12.Name = "LabelYearJornEN12"
        Me.LabelYearJornEN12.Size = New System.Drawing.Size(42, 17)
        Me.LabelYearJornEN12.TabIndex = 512
        Me.LabelYearJornEN12.Text = "0"
        Me.LabelYearJornEN12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYearJornEN13
        '
        Me.LabelYearJornEN13.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearJornEN13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearJornEN13.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelYearJornEN13.Location = New System.Drawing.Point(93, 89)
        Me.LabelYearJornEN13.Name = "LabelYearJornEN13"
        Me.LabelYearJornEN13.Size = New System.Drawing.Size(42, 17)
        Me.LabelYearJornEN13.TabIndex = 513
        Me.LabelYearJornEN13.Text = "0"
        Me.LabelYearJornEN13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYearJornEN14
        '
        Me.LabelYearJornEN14.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearJornEN14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearJornEN14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelYearJornEN14.Location = New System.Drawing.Point(52, 89)
        Me.LabelYearJornEN14.Name = "LabelYearJornEN14"
        Me.LabelYearJornEN14.Size = New System.Drawing.Size(42, 17)
        Me.LabelYearJornEN14.TabIndex = 514
        Me.LabelYearJornEN14.Text = "0"
        Me.LabelYearJornEN14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYearJornEN15
        '
        Me.LabelYearJornEN15.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearJornEN15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearJornEN15.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelYearJornEN15.Location = New System.Drawing.Point(11, 89)
        Me.LabelYearJornEN15.Name = "LabelYearJornEN15"
        Me.LabelYearJornEN15.Size = New System.Drawing.Size(42, 17)
        Me.LabelYearJornEN15.TabIndex = 515
        Me.LabelYearJornEN15.Text = "0"
        Me.LabelYearJornEN15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelDestinyDisplay3
        '
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelShowRasriLuk1)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelShowRasriKhumKhlang2)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelShowRasriKhumKhlang1)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelShowRasriLuk2)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxShowRasriLuk)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelShowRasriKhumKhlang3)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxShowRasriKhumKhlang)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelShowMonthWaiJorn)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxDestinyDisplay3Close)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn90)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon10)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn95)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang10)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang10)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang10)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon10)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelShowWaiJorn)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon1)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn10)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon2)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn80)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon3)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn70)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon4)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn60)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon5)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn50)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon6)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn40)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon7)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn30)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon8)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn20)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornBon9)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn85)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang1)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn75)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang2)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn65)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang3)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn55)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang4)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn45)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang5)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn35)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang6)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn25)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang7)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn15)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang8)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelStartWaiJorn5)
        Me.PanelDestinyDisplay3.Controls.Add(Me.LabelRaSriWaiJornLang9)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang9)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon1)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang9)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang1)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon9)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang1)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang8)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon2)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang8)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang2)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon8)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang2)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang7)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon3)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang7)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang3)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon7)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang3)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang6)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon4)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang6)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang4)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon6)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang4)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxPhphRaSriWaiJornLang5)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornBon5)
        Me.PanelDestinyDisplay3.Controls.Add(Me.PictureBoxRaSriWaiJornLang5)
        Me.PanelDestinyDisplay3.Controls.Add(Me.ShapeContainer2)
        Me.PanelDestinyDisplay3.Location = New System.Drawing.Point(217, 84)
        Me.PanelDestinyDisplay3.Name = "PanelDestinyDisplay3"
        Me.PanelDestinyDisplay3.Size = New System.Drawing.Size(40, 40)
        Me.PanelDestinyDisplay3.TabIndex = 2
        Me.ToolTipDestiny.SetToolTip(Me.PanelDestinyDisplay3, "คลิกที่นี่! เพื่อแสดงปุ่มปิดวัยจร")
        '
        'LabelShowRasriLuk1
        '
        Me.LabelShowRasriLuk1.AutoSize = True
        Me.LabelShowRasriLuk1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowRasriLuk1.ForeColor = System.Drawing.Color.Navy
        Me.LabelShowRasriLuk1.Location = New System.Drawing.Point(621, 4)
        Me.LabelShowRasriLuk1.Name = "LabelShowRasriLuk1"
        Me.LabelShowRasriLuk1.Size = New System.Drawing.Size(41, 13)
        Me.LabelShowRasriLuk1.TabIndex = 523
        Me.LabelShowRasriLuk1.Text = "ราศีลูก"
        Me.ToolTipDestiny.SetToolTip(Me.LabelShowRasriLuk1, "น่ำนึ่งเก็ง")
        '
        'LabelShowRasriKhumKhlang2
        '
        Me.LabelShowRasriKhumKhlang2.AutoSize = True
        Me.LabelShowRasriKhumKhlang2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowRasriKhumKhlang2.ForeColor = System.Drawing.Color.Navy
        Me.LabelShowRasriKhumKhlang2.Location = New System.Drawing.Point(543, 22)
        Me.LabelShowRasriKhumKhlang2.Name = "LabelShowRasriKhumKhlang2"
        Me.LabelShowRasriKhumKhlang2.Size = New System.Drawing.Size(49, 13)
        Me.LabelShowRasriKhumKhlang2.TabIndex = 522
        Me.LabelShowRasriKhumKhlang2.Text = "(ไฉ่โข่ว)"
        '
        'LabelShowRasriKhumKhlang1
        '
        Me.LabelShowRasriKhumKhlang1.AutoSize = True
        Me.LabelShowRasriKhumKhlang1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowRasriKhumKhlang1.ForeColor = System.Drawing.Color.Navy
        Me.LabelShowRasriKhumKhlang1.Location = New System.Drawing.Point(546, 4)
        Me.LabelShowRasriKhumKhlang1.Name = "LabelShowRasriKhumKhlang1"
        Me.LabelShowRasriKhumKhlang1.Size = New System.Drawing.Size(43, 13)
        Me.LabelShowRasriKhumKhlang1.TabIndex = 521
        Me.LabelShowRasriKhumKhlang1.Text = "ขุมคลัง"
        '
        'LabelShowRasriLuk2
        '
        Me.LabelShowRasriLuk2.BackColor = System.Drawing.Color.Transparent
        Me.LabelShowRasriLuk2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowRasriLuk2.ForeColor = System.Drawing.Color.Navy
        Me.LabelShowRasriLuk2.Location = New System.Drawing.Point(625, 125)
        Me.LabelShowRasriLuk2.Name = "LabelShowRasriLuk2"
        Me.LabelShowRasriLuk2.Size = New System.Drawing.Size(30, 19)
        Me.LabelShowRasriLuk2.TabIndex = 518
        Me.LabelShowRasriLuk2.Text = "0"
        Me.LabelShowRasriLuk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipDestiny.SetToolTip(Me.LabelShowRasriLuk2, "น่ำนึ่งเก็ง")
        '
        'PictureBoxShowRasriLuk
        '
        Me.PictureBoxShowRasriLuk.Location = New System.Drawing.Point(628, 75)
        Me.PictureBoxShowRasriLuk.Name = "PictureBoxShowRasriLuk"
        Me.PictureBoxShowRasriLuk.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxShowRasriLuk.TabIndex = 519
        Me.PictureBoxShowRasriLuk.TabStop = False
        Me.ToolTipDestiny.SetToolTip(Me.PictureBoxShowRasriLuk, "น่ำนึ่งเก็ง")
        '
        'LabelShowRasriKhumKhlang3
        '
        Me.LabelShowRasriKhumKhlang3.BackColor = System.Drawing.Color.Transparent
        Me.LabelShowRasriKhumKhlang3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowRasriKhumKhlang3.ForeColor = System.Drawing.Color.Navy
        Me.LabelShowRasriKhumKhlang3.Location = New System.Drawing.Point(552, 125)
        Me.LabelShowRasriKhumKhlang3.Name = "LabelShowRasriKhumKhlang3"
        Me.LabelShowRasriKhumKhlang3.Size = New System.Drawing.Size(30, 19)
        Me.LabelShowRasriKhumKhlang3.TabIndex = 516
        Me.LabelShowRasriKhumKhlang3.Text = "0"
        Me.LabelShowRasriKhumKhlang3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxShowRasriKhumKhlang
        '
        Me.PictureBoxShowRasriKhumKhlang.Location = New System.Drawing.Point(554, 75)
        Me.PictureBoxShowRasriKhumKhlang.Name = "PictureBoxShowRasriKhumKhlang"
        Me.PictureBoxShowRasriKhumKhlang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxShowRasriKhumKhlang.TabIndex = 517
        Me.PictureBoxShowRasriKhumKhlang.TabStop = False
        '
        'LabelShowMonthWaiJorn
        '
        Me.LabelShowMonthWaiJorn.AutoSize = True
        Me.LabelShowMonthWaiJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowMonthWaiJorn.ForeColor = System.Drawing.Color.Navy
        Me.LabelShowMonthWaiJorn.Location = New System.Drawing.Point(465, 22)
        Me.LabelShowMonthWaiJorn.Name = "LabelShowMonthWaiJorn"
        Me.LabelShowMonthWaiJorn.Size = New System.Drawing.Size(40, 13)
        Me.LabelShowMonthWaiJorn.TabIndex = 515
        Me.LabelShowMonthWaiJorn.Text = "( เริ่ม )"
        '
        'PictureBoxDestinyDisplay3Close
        '
        Me.PictureBoxDestinyDisplay3Close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDestinyDisplay3Close.Image = CType(resources.GetObject("PictureBoxDestinyDisplay3Close.Image"), System.Drawing.Image)
        Me.PictureBoxDestinyDisplay3Close.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxDestinyDisplay3Close.Name = "PictureBoxDestinyDisplay3Close"
        Me.PictureBoxDestinyDisplay3Close.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxDestinyDisplay3Close.TabIndex = 500
        Me.PictureBoxDestinyDisplay3Close.TabStop = False
        Me.ToolTipDestiny.SetToolTip(Me.PictureBoxDestinyDisplay3Close, "Close")
        Me.PictureBoxDestinyDisplay3Close.Visible = False
        '
        'LabelStartWaiJorn90
        '
        Me.LabelStartWaiJorn90.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn90.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn90.Location = New System.Drawing.Point(19, 2)
        Me.LabelStartWaiJorn90.Name = "LabelStartWaiJorn90"
        Me.LabelStartWaiJorn90.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn90.TabIndex = 507
        Me.LabelStartWaiJorn90.Text = "0"
        Me.LabelStartWaiJorn90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornBon10
        '
        Me.LabelRaSriWaiJornBon10.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon10.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon10.Location = New System.Drawing.Point(21, 19)
        Me.LabelRaSriWaiJornBon10.Name = "LabelRaSriWaiJornBon10"
        Me.LabelRaSriWaiJornBon10.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon10.TabIndex = 502
        Me.LabelRaSriWaiJornBon10.Text = "0"
        Me.LabelRaSriWaiJornBon10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn95
        '
        Me.LabelStartWaiJorn95.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn95.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn95.Location = New System.Drawing.Point(19, 145)
        Me.LabelStartWaiJorn95.Name = "LabelStartWaiJorn95"
        Me.LabelStartWaiJorn95.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn95.TabIndex = 508
        Me.LabelStartWaiJorn95.Text = "0"
        Me.LabelStartWaiJorn95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang10
        '
        Me.LabelRaSriWaiJornLang10.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang10.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang10.Location = New System.Drawing.Point(21, 125)
        Me.LabelRaSriWaiJornLang10.Name = "LabelRaSriWaiJornLang10"
        Me.LabelRaSriWaiJornLang10.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang10.TabIndex = 504
        Me.LabelRaSriWaiJornLang10.Text = "0"
        Me.LabelRaSriWaiJornLang10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxPhphRaSriWaiJornLang10
        '
        Me.PictureBoxPhphRaSriWaiJornLang10.Location = New System.Drawing.Point(21, 106)
        Me.PictureBoxPhphRaSriWaiJornLang10.Name = "PictureBoxPhphRaSriWaiJornLang10"
        Me.PictureBoxPhphRaSriWaiJornLang10.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang10.TabIndex = 514
        Me.PictureBoxPhphRaSriWaiJornLang10.TabStop = False
        '
        'PictureBoxRaSriWaiJornLang10
        '
        Me.PictureBoxRaSriWaiJornLang10.Location = New System.Drawing.Point(24, 75)
        Me.PictureBoxRaSriWaiJornLang10.Name = "PictureBoxRaSriWaiJornLang10"
        Me.PictureBoxRaSriWaiJornLang10.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang10.TabIndex = 513
        Me.PictureBoxRaSriWaiJornLang10.TabStop = False
        '
        'PictureBoxRaSriWaiJornBon10
        '
        Me.PictureBoxRaSriWaiJornBon10.Location = New System.Drawing.Point(24, 43)
        Me.PictureBoxRaSriWaiJornBon10.Name = "PictureBoxRaSriWaiJornBon10"
        Me.PictureBoxRaSriWaiJornBon10.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon10.TabIndex = 512
        Me.PictureBoxRaSriWaiJornBon10.TabStop = False
        '
        'LabelShowWaiJorn
        '
        Me.LabelShowWaiJorn.AutoSize = True
        Me.LabelShowWaiJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowWaiJorn.ForeColor = System.Drawing.Color.Navy
        Me.LabelShowWaiJorn.Location = New System.Drawing.Point(465, 4)
        Me.LabelShowWaiJorn.Name = "LabelShowWaiJorn"
        Me.LabelShowWaiJorn.Size = New System.Drawing.Size(33, 13)
        Me.LabelShowWaiJorn.TabIndex = 341
        Me.LabelShowWaiJorn.Text = "วัยจร"
        Me.ToolTipDestiny.SetToolTip(Me.LabelShowWaiJorn, "น่ำนึ่งเก็ง")
        '
        'LabelRaSriWaiJornBon1
        '
        Me.LabelRaSriWaiJornBon1.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon1.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon1.Location = New System.Drawing.Point(426, 19)
        Me.LabelRaSriWaiJornBon1.Name = "LabelRaSriWaiJornBon1"
        Me.LabelRaSriWaiJornBon1.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon1.TabIndex = 137
        Me.LabelRaSriWaiJornBon1.Text = "0"
        Me.LabelRaSriWaiJornBon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn10
        '
        Me.LabelStartWaiJorn10.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn10.Location = New System.Drawing.Point(379, 2)
        Me.LabelStartWaiJorn10.Name = "LabelStartWaiJorn10"
        Me.LabelStartWaiJorn10.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn10.TabIndex = 208
        Me.LabelStartWaiJorn10.Text = "0"
        Me.LabelStartWaiJorn10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornBon2
        '
        Me.LabelRaSriWaiJornBon2.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon2.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon2.Location = New System.Drawing.Point(381, 19)
        Me.LabelRaSriWaiJornBon2.Name = "LabelRaSriWaiJornBon2"
        Me.LabelRaSriWaiJornBon2.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon2.TabIndex = 138
        Me.LabelRaSriWaiJornBon2.Text = "0"
        Me.LabelRaSriWaiJornBon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn80
        '
        Me.LabelStartWaiJorn80.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn80.Location = New System.Drawing.Point(64, 2)
        Me.LabelStartWaiJorn80.Name = "LabelStartWaiJorn80"
        Me.LabelStartWaiJorn80.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn80.TabIndex = 222
        Me.LabelStartWaiJorn80.Text = "0"
        Me.LabelStartWaiJorn80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornBon3
        '
        Me.LabelRaSriWaiJornBon3.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon3.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon3.Location = New System.Drawing.Point(336, 19)
        Me.LabelRaSriWaiJornBon3.Name = "LabelRaSriWaiJornBon3"
        Me.LabelRaSriWaiJornBon3.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon3.TabIndex = 139
        Me.LabelRaSriWaiJornBon3.Text = "0"
        Me.LabelRaSriWaiJornBon3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn70
        '
        Me.LabelStartWaiJorn70.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn70.Location = New System.Drawing.Point(109, 2)
        Me.LabelStartWaiJorn70.Name = "LabelStartWaiJorn70"
        Me.LabelStartWaiJorn70.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn70.TabIndex = 220
        Me.LabelStartWaiJorn70.Text = "0"
        Me.LabelStartWaiJorn70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornBon4
        '
        Me.LabelRaSriWaiJornBon4.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon4.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon4.Location = New System.Drawing.Point(291, 19)
        Me.LabelRaSriWaiJornBon4.Name = "LabelRaSriWaiJornBon4"
        Me.LabelRaSriWaiJornBon4.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon4.TabIndex = 140
        Me.LabelRaSriWaiJornBon4.Text = "0"
        Me.LabelRaSriWaiJornBon4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn60
        '
        Me.LabelStartWaiJorn60.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn60.Location = New System.Drawing.Point(154, 2)
        Me.LabelStartWaiJorn60.Name = "LabelStartWaiJorn60"
        Me.LabelStartWaiJorn60.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn60.TabIndex = 218
        Me.LabelStartWaiJorn60.Text = "0"
        Me.LabelStartWaiJorn60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornBon5
        '
        Me.LabelRaSriWaiJornBon5.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon5.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon5.Location = New System.Drawing.Point(246, 19)
        Me.LabelRaSriWaiJornBon5.Name = "LabelRaSriWaiJornBon5"
        Me.LabelRaSriWaiJornBon5.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon5.TabIndex = 141
        Me.LabelRaSriWaiJornBon5.Text = "0"
        Me.LabelRaSriWaiJornBon5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn50
        '
        Me.LabelStartWaiJorn50.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn50.Location = New System.Drawing.Point(199, 2)
        Me.LabelStartWaiJorn50.Name = "LabelStartWaiJorn50"
        Me.LabelStartWaiJorn50.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn50.TabIndex = 216
        Me.LabelStartWaiJorn50.Text = "0"
        Me.LabelStartWaiJorn50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornBon6
        '
        Me.LabelRaSriWaiJornBon6.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon6.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon6.Location = New System.Drawing.Point(201, 19)
        Me.LabelRaSriWaiJornBon6.Name = "LabelRaSriWaiJornBon6"
        Me.LabelRaSriWaiJornBon6.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon6.TabIndex = 142
        Me.LabelRaSriWaiJornBon6.Text = "0"
        Me.LabelRaSriWaiJornBon6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn40
        '
        Me.LabelStartWaiJorn40.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn40.Location = New System.Drawing.Point(244, 2)
        Me.LabelStartWaiJorn40.Name = "LabelStartWaiJorn40"
        Me.LabelStartWaiJorn40.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn40.TabIndex = 214
        Me.LabelStartWaiJorn40.Text = "0"
        Me.LabelStartWaiJorn40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornBon7
        '
        Me.LabelRaSriWaiJornBon7.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon7.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon7.Location = New System.Drawing.Point(156, 19)
        Me.LabelRaSriWaiJornBon7.Name = "LabelRaSriWaiJornBon7"
        Me.LabelRaSriWaiJornBon7.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon7.TabIndex = 143
        Me.LabelRaSriWaiJornBon7.Text = "0"
        Me.LabelRaSriWaiJornBon7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn30
        '
        Me.LabelStartWaiJorn30.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn30.Location = New System.Drawing.Point(289, 2)
        Me.LabelStartWaiJorn30.Name = "LabelStartWaiJorn30"
        Me.LabelStartWaiJorn30.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn30.TabIndex = 212
        Me.LabelStartWaiJorn30.Text = "0"
        Me.LabelStartWaiJorn30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornBon8
        '
        Me.LabelRaSriWaiJornBon8.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon8.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon8.Location = New System.Drawing.Point(111, 19)
        Me.LabelRaSriWaiJornBon8.Name = "LabelRaSriWaiJornBon8"
        Me.LabelRaSriWaiJornBon8.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon8.TabIndex = 144
        Me.LabelRaSriWaiJornBon8.Text = "0"
        Me.LabelRaSriWaiJornBon8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn20
        '
        Me.LabelStartWaiJorn20.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn20.Location = New System.Drawing.Point(334, 2)
        Me.LabelStartWaiJorn20.Name = "LabelStartWaiJorn20"
        Me.LabelStartWaiJorn20.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn20.TabIndex = 210
        Me.LabelStartWaiJorn20.Text = "0"
        Me.LabelStartWaiJorn20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornBon9
        '
        Me.LabelRaSriWaiJornBon9.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornBon9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornBon9.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornBon9.Location = New System.Drawing.Point(66, 19)
        Me.LabelRaSriWaiJornBon9.Name = "LabelRaSriWaiJornBon9"
        Me.LabelRaSriWaiJornBon9.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornBon9.TabIndex = 145
        Me.LabelRaSriWaiJornBon9.Text = "0"
        Me.LabelRaSriWaiJornBon9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn85
        '
        Me.LabelStartWaiJorn85.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn85.Location = New System.Drawing.Point(64, 145)
        Me.LabelStartWaiJorn85.Name = "LabelStartWaiJorn85"
        Me.LabelStartWaiJorn85.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn85.TabIndex = 223
        Me.LabelStartWaiJorn85.Text = "0"
        Me.LabelStartWaiJorn85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang1
        '
        Me.LabelRaSriWaiJornLang1.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang1.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang1.Location = New System.Drawing.Point(426, 125)
        Me.LabelRaSriWaiJornLang1.Name = "LabelRaSriWaiJornLang1"
        Me.LabelRaSriWaiJornLang1.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang1.TabIndex = 146
        Me.LabelRaSriWaiJornLang1.Text = "0"
        Me.LabelRaSriWaiJornLang1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn75
        '
        Me.LabelStartWaiJorn75.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn75.Location = New System.Drawing.Point(109, 145)
        Me.LabelStartWaiJorn75.Name = "LabelStartWaiJorn75"
        Me.LabelStartWaiJorn75.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn75.TabIndex = 221
        Me.LabelStartWaiJorn75.Text = "0"
        Me.LabelStartWaiJorn75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang2
        '
        Me.LabelRaSriWaiJornLang2.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang2.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang2.Location = New System.Drawing.Point(381, 125)
        Me.LabelRaSriWaiJornLang2.Name = "LabelRaSriWaiJornLang2"
        Me.LabelRaSriWaiJornLang2.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang2.TabIndex = 147
        Me.LabelRaSriWaiJornLang2.Text = "0"
        Me.LabelRaSriWaiJornLang2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn65
        '
        Me.LabelStartWaiJorn65.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn65.Location = New System.Drawing.Point(154, 145)
        Me.LabelStartWaiJorn65.Name = "LabelStartWaiJorn65"
        Me.LabelStartWaiJorn65.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn65.TabIndex = 219
        Me.LabelStartWaiJorn65.Text = "0"
        Me.LabelStartWaiJorn65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang3
        '
        Me.LabelRaSriWaiJornLang3.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang3.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang3.Location = New System.Drawing.Point(336, 125)
        Me.LabelRaSriWaiJornLang3.Name = "LabelRaSriWaiJornLang3"
        Me.LabelRaSriWaiJornLang3.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang3.TabIndex = 148
        Me.LabelRaSriWaiJornLang3.Text = "0"
        Me.LabelRaSriWaiJornLang3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn55
        '
        Me.LabelStartWaiJorn55.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn55.Location = New System.Drawing.Point(199, 145)
        Me.LabelStartWaiJorn55.Name = "LabelStartWaiJorn55"
        Me.LabelStartWaiJorn55.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn55.TabIndex = 217
        Me.LabelStartWaiJorn55.Text = "0"
        Me.LabelStartWaiJorn55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang4
        '
        Me.LabelRaSriWaiJornLang4.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang4.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang4.Location = New System.Drawing.Point(291, 125)
        Me.LabelRaSriWaiJornLang4.Name = "LabelRaSriWaiJornLang4"
        Me.LabelRaSriWaiJornLang4.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang4.TabIndex = 149
        Me.LabelRaSriWaiJornLang4.Text = "0"
        Me.LabelRaSriWaiJornLang4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn45
        '
        Me.LabelStartWaiJorn45.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn45.Location = New System.Drawing.Point(244, 145)
        Me.LabelStartWaiJorn45.Name = "LabelStartWaiJorn45"
        Me.LabelStartWaiJorn45.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn45.TabIndex = 215
        Me.LabelStartWaiJorn45.Text = "0"
        Me.LabelStartWaiJorn45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang5
        '
        Me.LabelRaSriWaiJornLang5.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang5.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang5.Location = New System.Drawing.Point(246, 125)
        Me.LabelRaSriWaiJornLang5.Name = "LabelRaSriWaiJornLang5"
        Me.LabelRaSriWaiJornLang5.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang5.TabIndex = 150
        Me.LabelRaSriWaiJornLang5.Text = "0"
        Me.LabelRaSriWaiJornLang5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn35
        '
        Me.LabelStartWaiJorn35.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn35.Location = New System.Drawing.Point(289, 145)
        Me.LabelStartWaiJorn35.Name = "LabelStartWaiJorn35"
        Me.LabelStartWaiJorn35.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn35.TabIndex = 213
        Me.LabelStartWaiJorn35.Text = "0"
        Me.LabelStartWaiJorn35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang6
        '
        Me.LabelRaSriWaiJornLang6.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang6.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang6.Location = New System.Drawing.Point(201, 125)
        Me.LabelRaSriWaiJornLang6.Name = "LabelRaSriWaiJornLang6"
        Me.LabelRaSriWaiJornLang6.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang6.TabIndex = 151
        Me.LabelRaSriWaiJornLang6.Text = "0"
        Me.LabelRaSriWaiJornLang6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn25
        '
        Me.LabelStartWaiJorn25.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn25.Location = New System.Drawing.Point(334, 145)
        Me.LabelStartWaiJorn25.Name = "LabelStartWaiJorn25"
        Me.LabelStartWaiJorn25.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn25.TabIndex = 211
        Me.LabelStartWaiJorn25.Text = "0"
        Me.LabelStartWaiJorn25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang7
        '
        Me.LabelRaSriWaiJornLang7.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang7.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang7.Location = New System.Drawing.Point(156, 125)
        Me.LabelRaSriWaiJornLang7.Name = "LabelRaSriWaiJornLang7"
        Me.LabelRaSriWaiJornLang7.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang7.TabIndex = 152
        Me.LabelRaSriWaiJornLang7.Text = "0"
        Me.LabelRaSriWaiJornLang7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn15
        '
        Me.LabelStartWaiJorn15.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn15.Location = New System.Drawing.Point(379, 145)
        Me.LabelStartWaiJorn15.Name = "LabelStartWaiJorn15"
        Me.LabelStartWaiJorn15.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn15.TabIndex = 209
        Me.LabelStartWaiJorn15.Text = "0"
        Me.LabelStartWaiJorn15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang8
        '
        Me.LabelRaSriWaiJornLang8.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang8.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang8.Location = New System.Drawing.Point(111, 125)
        Me.LabelRaSriWaiJornLang8.Name = "LabelRaSriWaiJornLang8"
        Me.LabelRaSriWaiJornLang8.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang8.TabIndex = 153
        Me.LabelRaSriWaiJornLang8.Text = "0"
        Me.LabelRaSriWaiJornLang8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStartWaiJorn5
        '
        Me.LabelStartWaiJorn5.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn5.Location = New System.Drawing.Point(424, 145)
        Me.LabelStartWaiJorn5.Name = "LabelStartWaiJorn5"
        Me.LabelStartWaiJorn5.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn5.TabIndex = 207
        Me.LabelStartWaiJorn5.Text = "0"
        Me.LabelStartWaiJorn5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriWaiJornLang9
        '
        Me.LabelRaSriWaiJornLang9.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriWaiJornLang9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriWaiJornLang9.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriWaiJornLang9.Location = New System.Drawing.Point(66, 125)
        Me.LabelRaSriWaiJornLang9.Name = "LabelRaSriWaiJornLang9"
        Me.LabelRaSriWaiJornLang9.Size = New System.Drawing.Size(30, 19)
        Me.LabelRaSriWaiJornLang9.TabIndex = 154
        Me.LabelRaSriWaiJornLang9.Text = "0"
        Me.LabelRaSriWaiJornLang9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxPhphRaSriWaiJornLang9
        '
        Me.PictureBoxPhphRaSriWaiJornLang9.Location = New System.Drawing.Point(66, 106)
        Me.PictureBoxPhphRaSriWaiJornLang9.Name = "PictureBoxPhphRaSriWaiJornLang9"
        Me.PictureBoxPhphRaSriWaiJornLang9.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang9.TabIndex = 280
        Me.PictureBoxPhphRaSriWaiJornLang9.TabStop = False
        '
        'PictureBoxRaSriWaiJornBon1
        '
        Me.PictureBoxRaSriWaiJornBon1.Location = New System.Drawing.Point(429, 43)
        Me.PictureBoxRaSriWaiJornBon1.Name = "PictureBoxRaSriWaiJornBon1"
        Me.PictureBoxRaSriWaiJornBon1.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon1.TabIndex = 254
        Me.PictureBoxRaSriWaiJornBon1.TabStop = False
        '
        'PictureBoxRaSriWaiJornLang9
        '
        Me.PictureBoxRaSriWaiJornLang9.Location = New System.Drawing.Point(69, 75)
        Me.PictureBoxRaSriWaiJornLang9.Name = "PictureBoxRaSriWaiJornLang9"
        Me.PictureBoxRaSriWaiJornLang9.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang9.TabIndex = 279
        Me.PictureBoxRaSriWaiJornLang9.TabStop = False
        '
        'PictureBoxRaSriWaiJornLang1
        '
        Me.PictureBoxRaSriWaiJornLang1.Location = New System.Drawing.Point(429, 75)
        Me.PictureBoxRaSriWaiJornLang1.Name = "PictureBoxRaSriWaiJornLang1"
        Me.PictureBoxRaSriWaiJornLang1.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang1.TabIndex = 255
        Me.PictureBoxRaSriWaiJornLang1.TabStop = False
        '
        'PictureBoxRaSriWaiJornBon9
        '
        Me.PictureBoxRaSriWaiJornBon9.Location = New System.Drawing.Point(69, 43)
        Me.PictureBoxRaSriWaiJornBon9.Name = "PictureBoxRaSriWaiJornBon9"
        Me.PictureBoxRaSriWaiJornBon9.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon9.TabIndex = 278
        Me.PictureBoxRaSriWaiJornBon9.TabStop = False
        '
        'PictureBoxPhphRaSriWaiJornLang1
        '
        Me.PictureBoxPhphRaSriWaiJornLang1.Location = New System.Drawing.Point(426, 106)
        Me.PictureBoxPhphRaSriWaiJornLang1.Name = "PictureBoxPhphRaSriWaiJornLang1"
        Me.PictureBoxPhphRaSriWaiJornLang1.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang1.TabIndex = 256
        Me.PictureBoxPhphRaSriWaiJornLang1.TabStop = False
        '
        'PictureBoxPhphRaSriWaiJornLang8
        '
        Me.PictureBoxPhphRaSriWaiJornLang8.Location = New System.Drawing.Point(111, 106)
        Me.PictureBoxPhphRaSriWaiJornLang8.Name = "PictureBoxPhphRaSriWaiJornLang8"
        Me.PictureBoxPhphRaSriWaiJornLang8.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang8.TabIndex = 277
        Me.PictureBoxPhphRaSriWaiJornLang8.TabStop = False
        '
        'PictureBoxRaSriWaiJornBon2
        '
        Me.PictureBoxRaSriWaiJornBon2.Location = New System.Drawing.Point(384, 43)
        Me.PictureBoxRaSriWaiJornBon2.Name = "PictureBoxRaSriWaiJornBon2"
        Me.PictureBoxRaSriWaiJornBon2.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon2.TabIndex = 257
        Me.PictureBoxRaSriWaiJornBon2.TabStop = False
        '
        'PictureBoxRaSriWaiJornLang8
        '
        Me.PictureBoxRaSriWaiJornLang8.Location = New System.Drawing.Point(114, 75)
        Me.PictureBoxRaSriWaiJornLang8.Name = "PictureBoxRaSriWaiJornLang8"
        Me.PictureBoxRaSriWaiJornLang8.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang8.TabIndex = 276
        Me.PictureBoxRaSriWaiJornLang8.TabStop = False
        '
        'PictureBoxRaSriWaiJornLang2
        '
        Me.PictureBoxRaSriWaiJornLang2.Location = New System.Drawing.Point(384, 75)
        Me.PictureBoxRaSriWaiJornLang2.Name = "PictureBoxRaSriWaiJornLang2"
        Me.PictureBoxRaSriWaiJornLang2.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang2.TabIndex = 258
        Me.PictureBoxRaSriWaiJornLang2.TabStop = False
        '
        'PictureBoxRaSriWaiJornBon8
        '
        Me.PictureBoxRaSriWaiJornBon8.Location = New System.Drawing.Point(114, 43)
        Me.PictureBoxRaSriWaiJornBon8.Name = "PictureBoxRaSriWaiJornBon8"
        Me.PictureBoxRaSriWaiJornBon8.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon8.TabIndex = 275
        Me.PictureBoxRaSriWaiJornBon8.TabStop = False
        '
        'PictureBoxPhphRaSriWaiJornLang2
        '
        Me.PictureBoxPhphRaSriWaiJornLang2.Location = New System.Drawing.Point(381, 106)
        Me.PictureBoxPhphRaSriWaiJornLang2.Name = "PictureBoxPhphRaSriWaiJornLang2"
        Me.PictureBoxPhphRaSriWaiJornLang2.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang2.TabIndex = 259
        Me.PictureBoxPhphRaSriWaiJornLang2.TabStop = False
        '
        'PictureBoxPhphRaSriWaiJornLang7
        '
        Me.PictureBoxPhphRaSriWaiJornLang7.Location = New System.Drawing.Point(156, 106)
        Me.PictureBoxPhphRaSriWaiJornLang7.Name = "PictureBoxPhphRaSriWaiJornLang7"
        Me.PictureBoxPhphRaSriWaiJornLang7.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang7.TabIndex = 274
        Me.PictureBoxPhphRaSriWaiJornLang7.TabStop = False
        '
        'PictureBoxRaSriWaiJornBon3
        '
        Me.PictureBoxRaSriWaiJornBon3.Location = New System.Drawing.Point(339, 43)
        Me.PictureBoxRaSriWaiJornBon3.Name = "PictureBoxRaSriWaiJornBon3"
        Me.PictureBoxRaSriWaiJornBon3.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon3.TabIndex = 260
        Me.PictureBoxRaSriWaiJornBon3.TabStop = False
        '
        'PictureBoxRaSriWaiJornLang7
        '
        Me.PictureBoxRaSriWaiJornLang7.Location = New System.Drawing.Point(159, 75)
        Me.PictureBoxRaSriWaiJornLang7.Name = "PictureBoxRaSriWaiJornLang7"
        Me.PictureBoxRaSriWaiJornLang7.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang7.TabIndex = 273
        Me.PictureBoxRaSriWaiJornLang7.TabStop = False
        '
        'PictureBoxRaSriWaiJornLang3
        '
        Me.PictureBoxRaSriWaiJornLang3.Location = New System.Drawing.Point(339, 75)
        Me.PictureBoxRaSriWaiJornLang3.Name = "PictureBoxRaSriWaiJornLang3"
        Me.PictureBoxRaSriWaiJornLang3.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang3.TabIndex = 261
        Me.PictureBoxRaSriWaiJornLang3.TabStop = False
        '
        'PictureBoxRaSriWaiJornBon7
        '
        Me.PictureBoxRaSriWaiJornBon7.Location = New System.Drawing.Point(159, 43)
        Me.PictureBoxRaSriWaiJornBon7.Name = "PictureBoxRaSriWaiJornBon7"
        Me.PictureBoxRaSriWaiJornBon7.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon7.TabIndex = 272
        Me.PictureBoxRaSriWaiJornBon7.TabStop = False
        '
        'PictureBoxPhphRaSriWaiJornLang3
        '
        Me.PictureBoxPhphRaSriWaiJornLang3.Location = New System.Drawing.Point(336, 106)
        Me.PictureBoxPhphRaSriWaiJornLang3.Name = "PictureBoxPhphRaSriWaiJornLang3"
        Me.PictureBoxPhphRaSriWaiJornLang3.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang3.TabIndex = 262
        Me.PictureBoxPhphRaSriWaiJornLang3.TabStop = False
        '
        'PictureBoxPhphRaSriWaiJornLang6
        '
        Me.PictureBoxPhphRaSriWaiJornLang6.Location = New System.Drawing.Point(201, 106)
        Me.PictureBoxPhphRaSriWaiJornLang6.Name = "PictureBoxPhphRaSriWaiJornLang6"
        Me.PictureBoxPhphRaSriWaiJornLang6.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang6.TabIndex = 271
        Me.PictureBoxPhphRaSriWaiJornLang6.TabStop = False
        '
        'PictureBoxRaSriWaiJornBon4
        '
        Me.PictureBoxRaSriWaiJornBon4.Location = New System.Drawing.Point(294, 43)
        Me.PictureBoxRaSriWaiJornBon4.Name = "PictureBoxRaSriWaiJornBon4"
        Me.PictureBoxRaSriWaiJornBon4.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon4.TabIndex = 263
        Me.PictureBoxRaSriWaiJornBon4.TabStop = False
        '
        'PictureBoxRaSriWaiJornLang6
        '
        Me.PictureBoxRaSriWaiJornLang6.Location = New System.Drawing.Point(204, 75)
        Me.PictureBoxRaSriWaiJornLang6.Name = "PictureBoxRaSriWaiJornLang6"
        Me.PictureBoxRaSriWaiJornLang6.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang6.TabIndex = 270
        Me.PictureBoxRaSriWaiJornLang6.TabStop = False
        '
        'PictureBoxRaSriWaiJornLang4
        '
        Me.PictureBoxRaSriWaiJornLang4.Location = New System.Drawing.Point(294, 75)
        Me.PictureBoxRaSriWaiJornLang4.Name = "PictureBoxRaSriWaiJornLang4"
    End Sub

End Class
