Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.PictureBoxRasriDayJornLang13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang13.TabIndex = 504
        Me.PictureBoxRasriDayJornLang13.TabStop = False
        '
        'PictureBoxRasriDayJornBon18
        '
        Me.PictureBoxRasriDayJornBon18.Location = New System.Drawing.Point(557, 78)
        Me.PictureBoxRasriDayJornBon18.Name = "PictureBoxRasriDayJornBon18"
        Me.PictureBoxRasriDayJornBon18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon18.TabIndex = 583
        Me.PictureBoxRasriDayJornBon18.TabStop = False
        '
        'PictureBoxRasriDayJornBon14
        '
        Me.PictureBoxRasriDayJornBon14.Location = New System.Drawing.Point(65, 8)
        Me.PictureBoxRasriDayJornBon14.Name = "PictureBoxRasriDayJornBon14"
        Me.PictureBoxRasriDayJornBon14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon14.TabIndex = 502
        Me.PictureBoxRasriDayJornBon14.TabStop = False
        '
        'PictureBoxRasriDayJornLang17
        '
        Me.PictureBoxRasriDayJornLang17.Location = New System.Drawing.Point(598, 100)
        Me.PictureBoxRasriDayJornLang17.Name = "PictureBoxRasriDayJornLang17"
        Me.PictureBoxRasriDayJornLang17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang17.TabIndex = 585
        Me.PictureBoxRasriDayJornLang17.TabStop = False
        '
        'PictureBoxRasriDayJornBon13
        '
        Me.PictureBoxRasriDayJornBon13.Location = New System.Drawing.Point(106, 8)
        Me.PictureBoxRasriDayJornBon13.Name = "PictureBoxRasriDayJornBon13"
        Me.PictureBoxRasriDayJornBon13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon13.TabIndex = 501
        Me.PictureBoxRasriDayJornBon13.TabStop = False
        '
        'PictureBoxRasriDayJornLang18
        '
        Me.PictureBoxRasriDayJornLang18.Location = New System.Drawing.Point(557, 100)
        Me.PictureBoxRasriDayJornLang18.Name = "PictureBoxRasriDayJornLang18"
        Me.PictureBoxRasriDayJornLang18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang18.TabIndex = 586
        Me.PictureBoxRasriDayJornLang18.TabStop = False
        '
        'PictureBoxRasriDayJornBon15
        '
        Me.PictureBoxRasriDayJornBon15.Location = New System.Drawing.Point(24, 8)
        Me.PictureBoxRasriDayJornBon15.Name = "PictureBoxRasriDayJornBon15"
        Me.PictureBoxRasriDayJornBon15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon15.TabIndex = 503
        Me.PictureBoxRasriDayJornBon15.TabStop = False
        '
        'PictureBoxRasriDayJornLang19
        '
        Me.PictureBoxRasriDayJornLang19.Location = New System.Drawing.Point(516, 100)
        Me.PictureBoxRasriDayJornLang19.Name = "PictureBoxRasriDayJornLang19"
        Me.PictureBoxRasriDayJornLang19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang19.TabIndex = 587
        Me.PictureBoxRasriDayJornLang19.TabStop = False
        '
        'LabelRasriDayJorn12
        '
        Me.LabelRasriDayJorn12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn12.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn12.Location = New System.Drawing.Point(142, 50)
        Me.LabelRasriDayJorn12.Name = "LabelRasriDayJorn12"
        Me.LabelRasriDayJorn12.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn12.TabIndex = 518
        Me.LabelRasriDayJorn12.Text = "12"
        Me.LabelRasriDayJorn12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn17
        '
        Me.LabelRasriDayJorn17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn17.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn17.Location = New System.Drawing.Point(593, 120)
        Me.LabelRasriDayJorn17.Name = "LabelRasriDayJorn17"
        Me.LabelRasriDayJorn17.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn17.TabIndex = 588
        Me.LabelRasriDayJorn17.Text = "17"
        Me.LabelRasriDayJorn17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn11
        '
        Me.LabelRasriDayJorn11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn11.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn11.Location = New System.Drawing.Point(183, 50)
        Me.LabelRasriDayJorn11.Name = "LabelRasriDayJorn11"
        Me.LabelRasriDayJorn11.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn11.TabIndex = 517
        Me.LabelRasriDayJorn11.Text = "11"
        Me.LabelRasriDayJorn11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn18
        '
        Me.LabelRasriDayJorn18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn18.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn18.Location = New System.Drawing.Point(552, 120)
        Me.LabelRasriDayJorn18.Name = "LabelRasriDayJorn18"
        Me.LabelRasriDayJorn18.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn18.TabIndex = 589
        Me.LabelRasriDayJorn18.Text = "18"
        Me.LabelRasriDayJorn18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn10
        '
        Me.LabelRasriDayJorn10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn10.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn10.Location = New System.Drawing.Point(224, 50)
        Me.LabelRasriDayJorn10.Name = "LabelRasriDayJorn10"
        Me.LabelRasriDayJorn10.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn10.TabIndex = 516
        Me.LabelRasriDayJorn10.Text = "10"
        Me.LabelRasriDayJorn10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn19
        '
        Me.LabelRasriDayJorn19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn19.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn19.Location = New System.Drawing.Point(511, 120)
        Me.LabelRasriDayJorn19.Name = "LabelRasriDayJorn19"
        Me.LabelRasriDayJorn19.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn19.TabIndex = 590
        Me.LabelRasriDayJorn19.Text = "19"
        Me.LabelRasriDayJorn19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRasriDayJornLang12
        '
        Me.PictureBoxRasriDayJornLang12.Location = New System.Drawing.Point(147, 30)
        Me.PictureBoxRasriDayJornLang12.Name = "PictureBoxRasriDayJornLang12"
        Me.PictureBoxRasriDayJornLang12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang12.TabIndex = 515
        Me.PictureBoxRasriDayJornLang12.TabStop = False
        '
        'PictureBoxRasriDayJornBon22
        '
        Me.PictureBoxRasriDayJornBon22.Location = New System.Drawing.Point(393, 78)
        Me.PictureBoxRasriDayJornBon22.Name = "PictureBoxRasriDayJornBon22"
        Me.PictureBoxRasriDayJornBon22.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon22.TabIndex = 575
        Me.PictureBoxRasriDayJornBon22.TabStop = False
        '
        'PictureBoxRasriDayJornLang11
        '
        Me.PictureBoxRasriDayJornLang11.Location = New System.Drawing.Point(188, 30)
        Me.PictureBoxRasriDayJornLang11.Name = "PictureBoxRasriDayJornLang11"
        Me.PictureBoxRasriDayJornLang11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang11.TabIndex = 514
        Me.PictureBoxRasriDayJornLang11.TabStop = False
        '
        'PictureBoxRasriDayJornBon20
        '
        Me.PictureBoxRasriDayJornBon20.Location = New System.Drawing.Point(475, 78)
        Me.PictureBoxRasriDayJornBon20.Name = "PictureBoxRasriDayJornBon20"
        Me.PictureBoxRasriDayJornBon20.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon20.TabIndex = 573
        Me.PictureBoxRasriDayJornBon20.TabStop = False
        '
        'PictureBoxRasriDayJornLang10
        '
        Me.PictureBoxRasriDayJornLang10.Location = New System.Drawing.Point(229, 30)
        Me.PictureBoxRasriDayJornLang10.Name = "PictureBoxRasriDayJornLang10"
        Me.PictureBoxRasriDayJornLang10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang10.TabIndex = 513
        Me.PictureBoxRasriDayJornLang10.TabStop = False
        '
        'PictureBoxRasriDayJornBon21
        '
        Me.PictureBoxRasriDayJornBon21.Location = New System.Drawing.Point(434, 78)
        Me.PictureBoxRasriDayJornBon21.Name = "PictureBoxRasriDayJornBon21"
        Me.PictureBoxRasriDayJornBon21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon21.TabIndex = 574
        Me.PictureBoxRasriDayJornBon21.TabStop = False
        '
        'PictureBoxRasriDayJornBon11
        '
        Me.PictureBoxRasriDayJornBon11.Location = New System.Drawing.Point(188, 8)
        Me.PictureBoxRasriDayJornBon11.Name = "PictureBoxRasriDayJornBon11"
        Me.PictureBoxRasriDayJornBon11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon11.TabIndex = 511
        Me.PictureBoxRasriDayJornBon11.TabStop = False
        '
        'PictureBoxRasriDayJornLang20
        '
        Me.PictureBoxRasriDayJornLang20.Location = New System.Drawing.Point(475, 100)
        Me.PictureBoxRasriDayJornLang20.Name = "PictureBoxRasriDayJornLang20"
        Me.PictureBoxRasriDayJornLang20.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang20.TabIndex = 576
        Me.PictureBoxRasriDayJornLang20.TabStop = False
        '
        'PictureBoxRasriDayJornBon10
        '
        Me.PictureBoxRasriDayJornBon10.Location = New System.Drawing.Point(229, 8)
        Me.PictureBoxRasriDayJornBon10.Name = "PictureBoxRasriDayJornBon10"
        Me.PictureBoxRasriDayJornBon10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon10.TabIndex = 510
        Me.PictureBoxRasriDayJornBon10.TabStop = False
        '
        'PictureBoxRasriDayJornLang21
        '
        Me.PictureBoxRasriDayJornLang21.Location = New System.Drawing.Point(434, 100)
        Me.PictureBoxRasriDayJornLang21.Name = "PictureBoxRasriDayJornLang21"
        Me.PictureBoxRasriDayJornLang21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang21.TabIndex = 577
        Me.PictureBoxRasriDayJornLang21.TabStop = False
        '
        'PictureBoxRasriDayJornBon12
        '
        Me.PictureBoxRasriDayJornBon12.Location = New System.Drawing.Point(147, 8)
        Me.PictureBoxRasriDayJornBon12.Name = "PictureBoxRasriDayJornBon12"
        Me.PictureBoxRasriDayJornBon12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon12.TabIndex = 512
        Me.PictureBoxRasriDayJornBon12.TabStop = False
        '
        'PictureBoxRasriDayJornLang22
        '
        Me.PictureBoxRasriDayJornLang22.Location = New System.Drawing.Point(393, 100)
        Me.PictureBoxRasriDayJornLang22.Name = "PictureBoxRasriDayJornLang22"
        Me.PictureBoxRasriDayJornLang22.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang22.TabIndex = 578
        Me.PictureBoxRasriDayJornLang22.TabStop = False
        '
        'LabelRasriDayJorn9
        '
        Me.LabelRasriDayJorn9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn9.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn9.Location = New System.Drawing.Point(265, 50)
        Me.LabelRasriDayJorn9.Name = "LabelRasriDayJorn9"
        Me.LabelRasriDayJorn9.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn9.TabIndex = 527
        Me.LabelRasriDayJorn9.Text = "9"
        Me.LabelRasriDayJorn9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn20
        '
        Me.LabelRasriDayJorn20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn20.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn20.Location = New System.Drawing.Point(470, 120)
        Me.LabelRasriDayJorn20.Name = "LabelRasriDayJorn20"
        Me.LabelRasriDayJorn20.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn20.TabIndex = 579
        Me.LabelRasriDayJorn20.Text = "20"
        Me.LabelRasriDayJorn20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn8
        '
        Me.LabelRasriDayJorn8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn8.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn8.Location = New System.Drawing.Point(306, 50)
        Me.LabelRasriDayJorn8.Name = "LabelRasriDayJorn8"
        Me.LabelRasriDayJorn8.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn8.TabIndex = 526
        Me.LabelRasriDayJorn8.Text = "8"
        Me.LabelRasriDayJorn8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn21
        '
        Me.LabelRasriDayJorn21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn21.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn21.Location = New System.Drawing.Point(429, 120)
        Me.LabelRasriDayJorn21.Name = "LabelRasriDayJorn21"
        Me.LabelRasriDayJorn21.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn21.TabIndex = 580
        Me.LabelRasriDayJorn21.Text = "21"
        Me.LabelRasriDayJorn21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn7
        '
        Me.LabelRasriDayJorn7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn7.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn7.Location = New System.Drawing.Point(347, 50)
        Me.LabelRasriDayJorn7.Name = "LabelRasriDayJorn7"
        Me.LabelRasriDayJorn7.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn7.TabIndex = 525
        Me.LabelRasriDayJorn7.Text = "7"
        Me.LabelRasriDayJorn7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn22
        '
        Me.LabelRasriDayJorn22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn22.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn22.Location = New System.Drawing.Point(388, 120)
        Me.LabelRasriDayJorn22.Name = "LabelRasriDayJorn22"
        Me.LabelRasriDayJorn22.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn22.TabIndex = 581
        Me.LabelRasriDayJorn22.Text = "22"
        Me.LabelRasriDayJorn22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRasriDayJornLang9
        '
        Me.PictureBoxRasriDayJornLang9.Location = New System.Drawing.Point(270, 30)
        Me.PictureBoxRasriDayJornLang9.Name = "PictureBoxRasriDayJornLang9"
        Me.PictureBoxRasriDayJornLang9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang9.TabIndex = 524
        Me.PictureBoxRasriDayJornLang9.TabStop = False
        '
        'PictureBoxRasriDayJornBon25
        '
        Me.PictureBoxRasriDayJornBon25.Location = New System.Drawing.Point(270, 78)
        Me.PictureBoxRasriDayJornBon25.Name = "PictureBoxRasriDayJornBon25"
        Me.PictureBoxRasriDayJornBon25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon25.TabIndex = 566
        Me.PictureBoxRasriDayJornBon25.TabStop = False
        '
        'PictureBoxRasriDayJornLang8
        '
        Me.PictureBoxRasriDayJornLang8.Location = New System.Drawing.Point(311, 30)
        Me.PictureBoxRasriDayJornLang8.Name = "PictureBoxRasriDayJornLang8"
        Me.PictureBoxRasriDayJornLang8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang8.TabIndex = 523
        Me.PictureBoxRasriDayJornLang8.TabStop = False
        '
        'PictureBoxRasriDayJornBon23
        '
        Me.PictureBoxRasriDayJornBon23.Location = New System.Drawing.Point(352, 78)
        Me.PictureBoxRasriDayJornBon23.Name = "PictureBoxRasriDayJornBon23"
        Me.PictureBoxRasriDayJornBon23.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon23.TabIndex = 564
        Me.PictureBoxRasriDayJornBon23.TabStop = False
        '
        'PictureBoxRasriDayJornLang7
        '
        Me.PictureBoxRasriDayJornLang7.Location = New System.Drawing.Point(352, 30)
        Me.PictureBoxRasriDayJornLang7.Name = "PictureBoxRasriDayJornLang7"
        Me.PictureBoxRasriDayJornLang7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang7.TabIndex = 522
        Me.PictureBoxRasriDayJornLang7.TabStop = False
        '
        'PictureBoxRasriDayJornBon24
        '
        Me.PictureBoxRasriDayJornBon24.Location = New System.Drawing.Point(311, 78)
        Me.PictureBoxRasriDayJornBon24.Name = "PictureBoxRasriDayJornBon24"
        Me.PictureBoxRasriDayJornBon24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon24.TabIndex = 565
        Me.PictureBoxRasriDayJornBon24.TabStop = False
        '
        'PictureBoxRasriDayJornBon8
        '
        Me.PictureBoxRasriDayJornBon8.Location = New System.Drawing.Point(311, 8)
        Me.PictureBoxRasriDayJornBon8.Name = "PictureBoxRasriDayJornBon8"
        Me.PictureBoxRasriDayJornBon8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon8.TabIndex = 520
        Me.PictureBoxRasriDayJornBon8.TabStop = False
        '
        'PictureBoxRasriDayJornLang23
        '
        Me.PictureBoxRasriDayJornLang23.Location = New System.Drawing.Point(352, 100)
        Me.PictureBoxRasriDayJornLang23.Name = "PictureBoxRasriDayJornLang23"
        Me.PictureBoxRasriDayJornLang23.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang23.TabIndex = 567
        Me.PictureBoxRasriDayJornLang23.TabStop = False
        '
        'PictureBoxRasriDayJornBon7
        '
        Me.PictureBoxRasriDayJornBon7.Location = New System.Drawing.Point(352, 8)
        Me.PictureBoxRasriDayJornBon7.Name = "PictureBoxRasriDayJornBon7"
        Me.PictureBoxRasriDayJornBon7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon7.TabIndex = 519
        Me.PictureBoxRasriDayJornBon7.TabStop = False
        '
        'PictureBoxRasriDayJornLang24
        '
        Me.PictureBoxRasriDayJornLang24.Location = New System.Drawing.Point(311, 100)
        Me.PictureBoxRasriDayJornLang24.Name = "PictureBoxRasriDayJornLang24"
        Me.PictureBoxRasriDayJornLang24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang24.TabIndex = 568
        Me.PictureBoxRasriDayJornLang24.TabStop = False
        '
        'PictureBoxRasriDayJornBon9
        '
        Me.PictureBoxRasriDayJornBon9.Location = New System.Drawing.Point(270, 8)
        Me.PictureBoxRasriDayJornBon9.Name = "PictureBoxRasriDayJornBon9"
        Me.PictureBoxRasriDayJornBon9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon9.TabIndex = 521
        Me.PictureBoxRasriDayJornBon9.TabStop = False
        '
        'PictureBoxRasriDayJornLang25
        '
        Me.PictureBoxRasriDayJornLang25.Location = New System.Drawing.Point(270, 100)
        Me.PictureBoxRasriDayJornLang25.Name = "PictureBoxRasriDayJornLang25"
        Me.PictureBoxRasriDayJornLang25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang25.TabIndex = 569
        Me.PictureBoxRasriDayJornLang25.TabStop = False
        '
        'LabelRasriDayJorn6
        '
        Me.LabelRasriDayJorn6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn6.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn6.Location = New System.Drawing.Point(388, 50)
        Me.LabelRasriDayJorn6.Name = "LabelRasriDayJorn6"
        Me.LabelRasriDayJorn6.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn6.TabIndex = 536
        Me.LabelRasriDayJorn6.Text = "6"
        Me.LabelRasriDayJorn6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn23
        '
        Me.LabelRasriDayJorn23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn23.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn23.Location = New System.Drawing.Point(347, 120)
        Me.LabelRasriDayJorn23.Name = "LabelRasriDayJorn23"
        Me.LabelRasriDayJorn23.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn23.TabIndex = 570
        Me.LabelRasriDayJorn23.Text = "23"
        Me.LabelRasriDayJorn23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn5
        '
        Me.LabelRasriDayJorn5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn5.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn5.Location = New System.Drawing.Point(429, 50)
        Me.LabelRasriDayJorn5.Name = "LabelRasriDayJorn5"
        Me.LabelRasriDayJorn5.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn5.TabIndex = 535
        Me.LabelRasriDayJorn5.Text = "5"
        Me.LabelRasriDayJorn5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn24
        '
        Me.LabelRasriDayJorn24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn24.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn24.Location = New System.Drawing.Point(306, 120)
        Me.LabelRasriDayJorn24.Name = "LabelRasriDayJorn24"
        Me.LabelRasriDayJorn24.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn24.TabIndex = 571
        Me.LabelRasriDayJorn24.Text = "24"
        Me.LabelRasriDayJorn24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn4
        '
        Me.LabelRasriDayJorn4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn4.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn4.Location = New System.Drawing.Point(470, 50)
        Me.LabelRasriDayJorn4.Name = "LabelRasriDayJorn4"
        Me.LabelRasriDayJorn4.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn4.TabIndex = 534
        Me.LabelRasriDayJorn4.Text = "4"
        Me.LabelRasriDayJorn4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn25
        '
        Me.LabelRasriDayJorn25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn25.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn25.Location = New System.Drawing.Point(265, 120)
        Me.LabelRasriDayJorn25.Name = "LabelRasriDayJorn25"
        Me.LabelRasriDayJorn25.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn25.TabIndex = 572
        Me.LabelRasriDayJorn25.Text = "25"
        Me.LabelRasriDayJorn25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRasriDayJornLang6
        '
        Me.PictureBoxRasriDayJornLang6.Location = New System.Drawing.Point(393, 30)
        Me.PictureBoxRasriDayJornLang6.Name = "PictureBoxRasriDayJornLang6"
        Me.PictureBoxRasriDayJornLang6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang6.TabIndex = 533
        Me.PictureBoxRasriDayJornLang6.TabStop = False
        '
        'PictureBoxRasriDayJornBon28
        '
        Me.PictureBoxRasriDayJornBon28.Location = New System.Drawing.Point(147, 78)
        Me.PictureBoxRasriDayJornBon28.Name = "PictureBoxRasriDayJornBon28"
        Me.PictureBoxRasriDayJornBon28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon28.TabIndex = 557
        Me.PictureBoxRasriDayJornBon28.TabStop = False
        '
        'PictureBoxRasriDayJornLang5
        '
        Me.PictureBoxRasriDayJornLang5.Location = New System.Drawing.Point(434, 30)
        Me.PictureBoxRasriDayJornLang5.Name = "PictureBoxRasriDayJornLang5"
        Me.PictureBoxRasriDayJornLang5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang5.TabIndex = 532
        Me.PictureBoxRasriDayJornLang5.TabStop = False
        '
        'PictureBoxRasriDayJornBon26
        '
        Me.PictureBoxRasriDayJornBon26.Location = New System.Drawing.Point(229, 78)
        Me.PictureBoxRasriDayJornBon26.Name = "PictureBoxRasriDayJornBon26"
        Me.PictureBoxRasriDayJornBon26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon26.TabIndex = 555
        Me.PictureBoxRasriDayJornBon26.TabStop = False
        '
        'PictureBoxRasriDayJornLang4
        '
        Me.PictureBoxRasriDayJornLang4.Location = New System.Drawing.Point(475, 30)
        Me.PictureBoxRasriDayJornLang4.Name = "PictureBoxRasriDayJornLang4"
        Me.PictureBoxRasriDayJornLang4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang4.TabIndex = 531
        Me.PictureBoxRasriDayJornLang4.TabStop = False
        '
        'PictureBoxRasriDayJornBon27
        '
        Me.PictureBoxRasriDayJornBon27.Location = New System.Drawing.Point(188, 78)
        Me.PictureBoxRasriDayJornBon27.Name = "PictureBoxRasriDayJornBon27"
        Me.PictureBoxRasriDayJornBon27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon27.TabIndex = 556
        Me.PictureBoxRasriDayJornBon27.TabStop = False
        '
        'PictureBoxRasriDayJornBon5
        '
        Me.PictureBoxRasriDayJornBon5.Location = New System.Drawing.Point(434, 8)
        Me.PictureBoxRasriDayJornBon5.Name = "PictureBoxRasriDayJornBon5"
        Me.PictureBoxRasriDayJornBon5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon5.TabIndex = 529
        Me.PictureBoxRasriDayJornBon5.TabStop = False
        '
        'PictureBoxRasriDayJornLang26
        '
        Me.PictureBoxRasriDayJornLang26.Location = New System.Drawing.Point(229, 100)
        Me.PictureBoxRasriDayJornLang26.Name = "PictureBoxRasriDayJornLang26"
        Me.PictureBoxRasriDayJornLang26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang26.TabIndex = 558
        Me.PictureBoxRasriDayJornLang26.TabStop = False
        '
        'PictureBoxRasriDayJornBon4
        '
        Me.PictureBoxRasriDayJornBon4.Location = New System.Drawing.Point(475, 8)
        Me.PictureBoxRasriDayJornBon4.Name = "PictureBoxRasriDayJornBon4"
        Me.PictureBoxRasriDayJornBon4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon4.TabIndex = 528
        Me.PictureBoxRasriDayJornBon4.TabStop = False
        '
        'PictureBoxRasriDayJornLang27
        '
        Me.PictureBoxRasriDayJornLang27.Location = New System.Drawing.Point(188, 100)
        Me.PictureBoxRasriDayJornLang27.Name = "PictureBoxRasriDayJornLang27"
        Me.PictureBoxRasriDayJornLang27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang27.TabIndex = 559
        Me.PictureBoxRasriDayJornLang27.TabStop = False
        '
        'PictureBoxRasriDayJornBon6
        '
        Me.PictureBoxRasriDayJornBon6.Location = New System.Drawing.Point(393, 8)
        Me.PictureBoxRasriDayJornBon6.Name = "PictureBoxRasriDayJornBon6"
        Me.PictureBoxRasriDayJornBon6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon6.TabIndex = 530
        Me.PictureBoxRasriDayJornBon6.TabStop = False
        '
        'PictureBoxRasriDayJornLang28
        '
        Me.PictureBoxRasriDayJornLang28.Location = New System.Drawing.Point(147, 100)
        Me.PictureBoxRasriDayJornLang28.Name = "PictureBoxRasriDayJornLang28"
        Me.PictureBoxRasriDayJornLang28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang28.TabIndex = 560
        Me.PictureBoxRasriDayJornLang28.TabStop = False
        '
        'LabelRasriDayJorn3
        '
        Me.LabelRasriDayJorn3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn3.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn3.Location = New System.Drawing.Point(511, 50)
        Me.LabelRasriDayJorn3.Name = "LabelRasriDayJorn3"
        Me.LabelRasriDayJorn3.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn3.TabIndex = 545
        Me.LabelRasriDayJorn3.Text = "3"
        Me.LabelRasriDayJorn3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn26
        '
        Me.LabelRasriDayJorn26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn26.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn26.Location = New System.Drawing.Point(224, 120)
        Me.LabelRasriDayJorn26.Name = "LabelRasriDayJorn26"
        Me.LabelRasriDayJorn26.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn26.TabIndex = 561
        Me.LabelRasriDayJorn26.Text = "26"
        Me.LabelRasriDayJorn26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn2
        '
        Me.LabelRasriDayJorn2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn2.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn2.Location = New System.Drawing.Point(552, 50)
        Me.LabelRasriDayJorn2.Name = "LabelRasriDayJorn2"
        Me.LabelRasriDayJorn2.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn2.TabIndex = 544
        Me.LabelRasriDayJorn2.Text = "2"
        Me.LabelRasriDayJorn2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn27
        '
        Me.LabelRasriDayJorn27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn27.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn27.Location = New System.Drawing.Point(183, 120)
        Me.LabelRasriDayJorn27.Name = "LabelRasriDayJorn27"
        Me.LabelRasriDayJorn27.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn27.TabIndex = 562
        Me.LabelRasriDayJorn27.Text = "27"
        Me.LabelRasriDayJorn27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn1
        '
        Me.LabelRasriDayJorn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn1.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn1.Location = New System.Drawing.Point(593, 50)
        Me.LabelRasriDayJorn1.Name = "LabelRasriDayJorn1"
        Me.LabelRasriDayJorn1.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn1.TabIndex = 543
        Me.LabelRasriDayJorn1.Text = "1"
        Me.LabelRasriDayJorn1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn28
        '
        Me.LabelRasriDayJorn28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn28.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn28.Location = New System.Drawing.Point(142, 120)
        Me.LabelRasriDayJorn28.Name = "LabelRasriDayJorn28"
        Me.LabelRasriDayJorn28.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn28.TabIndex = 563
        Me.LabelRasriDayJorn28.Text = "28"
        Me.LabelRasriDayJorn28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRasriDayJornLang3
        '
        Me.PictureBoxRasriDayJornLang3.Location = New System.Drawing.Point(516, 30)
        Me.PictureBoxRasriDayJornLang3.Name = "PictureBoxRasriDayJornLang3"
        Me.PictureBoxRasriDayJornLang3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang3.TabIndex = 542
        Me.PictureBoxRasriDayJornLang3.TabStop = False
        '
        'PictureBoxRasriDayJornBon31
        '
        Me.PictureBoxRasriDayJornBon31.Location = New System.Drawing.Point(24, 78)
        Me.PictureBoxRasriDayJornBon31.Name = "PictureBoxRasriDayJornBon31"
        Me.PictureBoxRasriDayJornBon31.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon31.TabIndex = 548
        Me.PictureBoxRasriDayJornBon31.TabStop = False
        '
        'PictureBoxRasriDayJornLang2
        '
        Me.PictureBoxRasriDayJornLang2.Location = New System.Drawing.Point(557, 30)
        Me.PictureBoxRasriDayJornLang2.Name = "PictureBoxRasriDayJornLang2"
        Me.PictureBoxRasriDayJornLang2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang2.TabIndex = 541
        Me.PictureBoxRasriDayJornLang2.TabStop = False
        '
        'PictureBoxRasriDayJornBon29
        '
        Me.PictureBoxRasriDayJornBon29.Location = New System.Drawing.Point(106, 78)
        Me.PictureBoxRasriDayJornBon29.Name = "PictureBoxRasriDayJornBon29"
        Me.PictureBoxRasriDayJornBon29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon29.TabIndex = 546
        Me.PictureBoxRasriDayJornBon29.TabStop = False
        '
        'PictureBoxRasriDayJornLang1
        '
        Me.PictureBoxRasriDayJornLang1.Location = New System.Drawing.Point(598, 30)
        Me.PictureBoxRasriDayJornLang1.Name = "PictureBoxRasriDayJornLang1"
        Me.PictureBoxRasriDayJornLang1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang1.TabIndex = 540
        Me.PictureBoxRasriDayJornLang1.TabStop = False
        '
        'PictureBoxRasriDayJornBon30
        '
        Me.PictureBoxRasriDayJornBon30.Location = New System.Drawing.Point(65, 78)
        Me.PictureBoxRasriDayJornBon30.Name = "PictureBoxRasriDayJornBon30"
        Me.PictureBoxRasriDayJornBon30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon30.TabIndex = 547
        Me.PictureBoxRasriDayJornBon30.TabStop = False
        '
        'PictureBoxRasriDayJornBon2
        '
        Me.PictureBoxRasriDayJornBon2.Location = New System.Drawing.Point(557, 8)
        Me.PictureBoxRasriDayJornBon2.Name = "PictureBoxRasriDayJornBon2"
        Me.PictureBoxRasriDayJornBon2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon2.TabIndex = 538
        Me.PictureBoxRasriDayJornBon2.TabStop = False
        '
        'PictureBoxRasriDayJornLang29
        '
        Me.PictureBoxRasriDayJornLang29.Location = New System.Drawing.Point(106, 100)
        Me.PictureBoxRasriDayJornLang29.Name = "PictureBoxRasriDayJornLang29"
        Me.PictureBoxRasriDayJornLang29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang29.TabIndex = 549
        Me.PictureBoxRasriDayJornLang29.TabStop = False
        '
        'PictureBoxRasriDayJornBon1
        '
        Me.PictureBoxRasriDayJornBon1.Location = New System.Drawing.Point(598, 8)
        Me.PictureBoxRasriDayJornBon1.Name = "PictureBoxRasriDayJornBon1"
        Me.PictureBoxRasriDayJornBon1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon1.TabIndex = 537
        Me.PictureBoxRasriDayJornBon1.TabStop = False
        '
        'PictureBoxRasriDayJornLang30
        '
        Me.PictureBoxRasriDayJornLang30.Location = New System.Drawing.Point(65, 100)
        Me.PictureBoxRasriDayJornLang30.Name = "PictureBoxRasriDayJornLang30"
        Me.PictureBoxRasriDayJornLang30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang30.TabIndex = 550
        Me.PictureBoxRasriDayJornLang30.TabStop = False
        '
        'PictureBoxRasriDayJornBon3
        '
        Me.PictureBoxRasriDayJornBon3.Location = New System.Drawing.Point(516, 8)
        Me.PictureBoxRasriDayJornBon3.Name = "PictureBoxRasriDayJornBon3"
        Me.PictureBoxRasriDayJornBon3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon3.TabIndex = 539
        Me.PictureBoxRasriDayJornBon3.TabStop = False
        '
        'PictureBoxRasriDayJornLang31
        '
        Me.PictureBoxRasriDayJornLang31.Location = New System.Drawing.Point(24, 100)
        Me.PictureBoxRasriDayJornLang31.Name = "PictureBoxRasriDayJornLang31"
        Me.PictureBoxRasriDayJornLang31.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang31.TabIndex = 551
        Me.PictureBoxRasriDayJornLang31.TabStop = False
        '
        'LabelRasriDayJorn31
        '
        Me.LabelRasriDayJorn31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn31.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn31.Location = New System.Drawing.Point(19, 120)
        Me.LabelRasriDayJorn31.Name = "LabelRasriDayJorn31"
        Me.LabelRasriDayJorn31.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn31.TabIndex = 554
        Me.LabelRasriDayJorn31.Text = "31"
        Me.LabelRasriDayJorn31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn29
        '
        Me.LabelRasriDayJorn29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn29.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn29.Location = New System.Drawing.Point(101, 120)
        Me.LabelRasriDayJorn29.Name = "LabelRasriDayJorn29"
        Me.LabelRasriDayJorn29.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn29.TabIndex = 552
        Me.LabelRasriDayJorn29.Text = "29"
        Me.LabelRasriDayJorn29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn30
        '
        Me.LabelRasriDayJorn30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn30.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn30.Location = New System.Drawing.Point(60, 120)
        Me.LabelRasriDayJorn30.Name = "LabelRasriDayJorn30"
        Me.LabelRasriDayJorn30.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn30.TabIndex = 553
        Me.LabelRasriDayJorn30.Text = "30"
        Me.LabelRasriDayJorn30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShapeRasriDayJorn15, Me.RectangleShapeRasriDayJorn30, Me.RectangleShapeRasriDayJorn31, Me.RectangleShapeRasriDayJorn16, Me.RectangleShapeRasriDayJorn17, Me.RectangleShapeRasriDayJorn18, Me.RectangleShapeRasriDayJorn19, Me.RectangleShapeRasriDayJorn20, Me.RectangleShapeRasriDayJorn21, Me.RectangleShapeRasriDayJorn22, Me.RectangleShapeRasriDayJorn23, Me.RectangleShapeRasriDayJorn24, Me.RectangleShapeRasriDayJorn25, Me.RectangleShapeRasriDayJorn26, Me.RectangleShapeRasriDayJorn27, Me.RectangleShapeRasriDayJorn28, Me.RectangleShapeRasriDayJorn29, Me.RectangleShapeRasriDayJorn3, Me.RectangleShapeRasriDayJorn4, Me.RectangleShapeRasriDayJorn5, Me.RectangleShapeRasriDayJorn6, Me.RectangleShapeRasriDayJorn7, Me.RectangleShapeRasriDayJorn8, Me.RectangleShapeRasriDayJorn9, Me.RectangleShapeRasriDayJorn10, Me.RectangleShapeRasriDayJorn11, Me.RectangleShapeRasriDayJorn12, Me.RectangleShapeRasriDayJorn13, Me.RectangleShapeRasriDayJorn14, Me.RectangleShapeRasriDayJorn2, Me.RectangleShapeRasriDayJorn1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(40, 40)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShapeRasriDayJorn15
        '
        Me.RectangleShapeRasriDayJorn15.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn15.Location = New System.Drawing.Point(12, 1)
        Me.RectangleShapeRasriDayJorn15.Name = "RectangleShapeRasriDayJorn15"
        Me.RectangleShapeRasriDayJorn15.Size = New System.Drawing.Size(40, 68)
        Me.RectangleShapeRasriDayJorn15.Visible = False
        '
        'RectangleShapeRasriDayJorn30
        '
        Me.RectangleShapeRasriDayJorn30.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn30.Location = New System.Drawing.Point(52, 71)
        Me.RectangleShapeRasriDayJorn30.Name = "RectangleShapeRasriDayJorn30"
        Me.RectangleShapeRasriDayJorn30.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn30.Visible = False
        '
        'RectangleShapeRasriDayJorn31
        '
        Me.RectangleShapeRasriDayJorn31.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn31.Location = New System.Drawing.Point(12, 71)
        Me.RectangleShapeRasriDayJorn31.Name = "RectangleShapeRasriDayJorn31"
        Me.RectangleShapeRasriDayJorn31.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn31.Visible = False
        '
        'RectangleShapeRasriDayJorn16
        '
        Me.RectangleShapeRasriDayJorn16.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn16.Location = New System.Drawing.Point(626, 71)
        Me.RectangleShapeRasriDayJorn16.Name = "RectangleShapeRasriDayJorn16"
        Me.RectangleShapeRasriDayJorn16.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn16.Visible = False
        '
        'RectangleShapeRasriDayJorn17
        '
        Me.RectangleShapeRasriDayJorn17.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn17.Location = New System.Drawing.Point(586, 71)
        Me.RectangleShapeRasriDayJorn17.Name = "RectangleShapeRasriDayJorn17"
        Me.RectangleShapeRasriDayJorn17.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn17.Visible = False
        '
        'RectangleShapeRasriDayJorn18
        '
        Me.RectangleShapeRasriDayJorn18.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn18.Location = New System.Drawing.Point(544, 71)
        Me.RectangleShapeRasriDayJorn18.Name = "RectangleShapeRasriDayJorn18"
        Me.RectangleShapeRasriDayJorn18.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn18.Visible = False
        '
        'RectangleShapeRasriDayJorn19
        '
        Me.RectangleShapeRasriDayJorn19.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn19.Location = New System.Drawing.Point(504, 71)
        Me.RectangleShapeRasriDayJorn19.Name = "RectangleShapeRasriDayJorn19"
        Me.RectangleShapeRasriDayJorn19.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn19.Visible = False
        '
        'RectangleShapeRasriDayJorn20
        '
        Me.RectangleShapeRasriDayJorn20.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn20.Location = New System.Drawing.Point(462, 71)
        Me.RectangleShapeRasriDayJorn20.Name = "RectangleShapeRasriDayJorn20"
        Me.RectangleShapeRasriDayJorn20.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn20.Visible = False
        '
        'RectangleShapeRasriDayJorn21
        '
        Me.RectangleShapeRasriDayJorn21.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn21.Location = New System.Drawing.Point(422, 71)
        Me.RectangleShapeRasriDayJorn21.Name = "RectangleShapeRasriDayJorn21"
        Me.RectangleShapeRasriDayJorn21.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn21.Visible = False
        '
        'RectangleShapeRasriDayJorn22
        '
        Me.RectangleShapeRasriDayJorn22.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn22.Location = New System.Drawing.Point(380, 71)
        Me.RectangleShapeRasriDayJorn22.Name = "RectangleShapeRasriDayJorn22"
        Me.RectangleShapeRasriDayJorn22.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn22.Visible = False
        '
        'RectangleShapeRasriDayJorn23
        '
        Me.RectangleShapeRasriDayJorn23.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn23.Location = New System.Drawing.Point(340, 71)
        Me.RectangleShapeRasriDayJorn23.Name = "RectangleShapeRasriDayJorn23"
        Me.RectangleShapeRasriDayJorn23.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn23.Visible = False
        '
        'RectangleShapeRasriDayJorn24
        '
        Me.RectangleShapeRasriDayJorn24.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn24.Location = New System.Drawing.Point(298, 71)
        Me.RectangleShapeRasriDayJorn24.Name = "RectangleShapeRasriDayJorn24"
        Me.RectangleShapeRasriDayJorn24.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn24.Visible = False
        '
        'RectangleShapeRasriDayJorn25
        '
        Me.RectangleShapeRasriDayJorn25.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn25.Location = New System.Drawing.Point(258, 71)
        Me.RectangleShapeRasriDayJorn25.Name = "RectangleShapeRasriDayJorn25"
        Me.RectangleShapeRasriDayJorn25.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn25.Visible = False
        '
        'RectangleShapeRasriDayJorn26
        '
        Me.RectangleShapeRasriDayJorn26.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn26.Location = New System.Drawing.Point(216, 71)
        Me.RectangleShapeRasriDayJorn26.Name = "RectangleShapeRasriDayJorn26"
        Me.RectangleShapeRasriDayJorn26.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn26.Visible = False
        '
        'RectangleShapeRasriDayJorn27
        '
        Me.RectangleShapeRasriDayJorn27.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn27.Location = New System.Drawing.Point(176, 71)
        Me.RectangleShapeRasriDayJorn27.Name = "RectangleShapeRasriDayJorn27"
        Me.RectangleShapeRasriDayJorn27.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn27.Visible = False
        '
        'RectangleShapeRasriDayJorn28
        '
        Me.RectangleShapeRasriDayJorn28.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn28.Location = New System.Drawing.Point(134, 71)
        Me.RectangleShapeRasriDayJorn28.Name = "RectangleShapeRasriDayJorn28"
        Me.RectangleShapeRasriDayJorn28.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn28.Visible = False
        '
        'RectangleShapeRasriDayJorn29
        '
        Me.RectangleShapeRasriDayJorn29.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn29.Location = New System.Drawing.Point(94, 71)
        Me.RectangleShapeRasriDayJorn29.Name = "RectangleShapeRasriDayJorn29"
        Me.RectangleShapeRasriDayJorn29.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn29.Visible = False
        '
        'RectangleShapeRasriDayJorn3
        '
        Me.RectangleShapeRasriDayJorn3.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn3.Location = New System.Drawing.Point(503, 1)
        Me.RectangleShapeRasriDayJorn3.Name = "RectangleShapeRasriDayJorn3"
        Me.RectangleShapeRasriDayJorn3.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn3.Visible = False
        '
        'RectangleShapeRasriDayJorn4
        '
        Me.RectangleShapeRasriDayJorn4.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn4.Location = New System.Drawing.Point(463, 1)
        Me.RectangleShapeRasriDayJorn4.Name = "RectangleShapeRasriDayJorn4"
        Me.RectangleShapeRasriDayJorn4.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn4.Visible = False
        '
        'RectangleShapeRasriDayJorn5
        '
        Me.RectangleShapeRasriDayJorn5.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn5.Location = New System.Drawing.Point(421, 1)
        Me.RectangleShapeRasriDayJorn5.Name = "RectangleShapeRasriDayJorn5"
        Me.RectangleShapeRasriDayJorn5.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn5.Visible = False
        '
        'RectangleShapeRasriDayJorn6
        '
        Me.RectangleShapeRasriDayJorn6.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRasriDayJorn6.Location = New System.Drawing.Point(381, 1)
        Me.RectangleShapeRasriDayJorn6.Name = "RectangleShapeRasriDayJorn6"
        Me.RectangleShapeRasriDayJorn6.Size = New System.Drawing.Size(41, 68)
        Me.RectangleShapeRasriDayJorn6.Visible = False

    End Sub

End Class
