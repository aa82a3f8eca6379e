Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        Me.LabelAllYearJornEraYYYY01.Location = New System.Drawing.Point(472, 3)
        Me.LabelAllYearJornEraYYYY01.Name = "LabelAllYearJornEraYYYY01"
        Me.LabelAllYearJornEraYYYY01.Size = New System.Drawing.Size(30, 13)
        Me.LabelAllYearJornEraYYYY01.TabIndex = 455
        Me.LabelAllYearJornEraYYYY01.Text = "พ.ศ."
        '
        'LabelAllYearJornEraYYYY11
        '
        Me.LabelAllYearJornEraYYYY11.AutoSize = True
        Me.LabelAllYearJornEraYYYY11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY11.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY11.Location = New System.Drawing.Point(616, 124)
        Me.LabelAllYearJornEraYYYY11.Name = "LabelAllYearJornEraYYYY11"
        Me.LabelAllYearJornEraYYYY11.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY11.TabIndex = 490
        Me.LabelAllYearJornEraYYYY11.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang35
        '
        Me.PictureBoxAllRasriYearJornLang35.Location = New System.Drawing.Point(235, 100)
        Me.PictureBoxAllRasriYearJornLang35.Name = "PictureBoxAllRasriYearJornLang35"
        Me.PictureBoxAllRasriYearJornLang35.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang35.TabIndex = 394
        Me.PictureBoxAllRasriYearJornLang35.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang8
        '
        Me.PictureBoxAllRasriYearJornLang8.Location = New System.Drawing.Point(106, 34)
        Me.PictureBoxAllRasriYearJornLang8.Name = "PictureBoxAllRasriYearJornLang8"
        Me.PictureBoxAllRasriYearJornLang8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang8.TabIndex = 361
        Me.PictureBoxAllRasriYearJornLang8.TabStop = False
        '
        'LabelAllYearJornYYYY01
        '
        Me.LabelAllYearJornYYYY01.AutoSize = True
        Me.LabelAllYearJornYYYY01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY01.ForeColor = System.Drawing.Color.Purple
        Me.LabelAllYearJornYYYY01.Location = New System.Drawing.Point(516, 3)
        Me.LabelAllYearJornYYYY01.Name = "LabelAllYearJornYYYY01"
        Me.LabelAllYearJornYYYY01.Size = New System.Drawing.Size(29, 13)
        Me.LabelAllYearJornYYYY01.TabIndex = 456
        Me.LabelAllYearJornYYYY01.Text = "ค.ศ."
        '
        'LabelAllYearJornEraYYYY10
        '
        Me.LabelAllYearJornEraYYYY10.AutoSize = True
        Me.LabelAllYearJornEraYYYY10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY10.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY10.Location = New System.Drawing.Point(616, 102)
        Me.LabelAllYearJornEraYYYY10.Name = "LabelAllYearJornEraYYYY10"
        Me.LabelAllYearJornEraYYYY10.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY10.TabIndex = 489
        Me.LabelAllYearJornEraYYYY10.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang44
        '
        Me.PictureBoxAllRasriYearJornLang44.Location = New System.Drawing.Point(276, 122)
        Me.PictureBoxAllRasriYearJornLang44.Name = "PictureBoxAllRasriYearJornLang44"
        Me.PictureBoxAllRasriYearJornLang44.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang44.TabIndex = 393
        Me.PictureBoxAllRasriYearJornLang44.TabStop = False
        '
        'PictureBoxAllRasriYearJornBon9
        '
        Me.PictureBoxAllRasriYearJornBon9.Location = New System.Drawing.Point(65, 1)
        Me.PictureBoxAllRasriYearJornBon9.Name = "PictureBoxAllRasriYearJornBon9"
        Me.PictureBoxAllRasriYearJornBon9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornBon9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornBon9.TabIndex = 362
        Me.PictureBoxAllRasriYearJornBon9.TabStop = False
        '
        'LabelAllYearJornAge02
        '
        Me.LabelAllYearJornAge02.AutoSize = True
        Me.LabelAllYearJornAge02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge02.ForeColor = System.Drawing.Color.Purple
        Me.LabelAllYearJornAge02.Location = New System.Drawing.Point(575, 3)
        Me.LabelAllYearJornAge02.Name = "LabelAllYearJornAge02"
        Me.LabelAllYearJornAge02.Size = New System.Drawing.Size(27, 13)
        Me.LabelAllYearJornAge02.TabIndex = 457
        Me.LabelAllYearJornAge02.Text = "อายุ"
        '
        'LabelAllYearJornEraYYYY9
        '
        Me.LabelAllYearJornEraYYYY9.AutoSize = True
        Me.LabelAllYearJornEraYYYY9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY9.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY9.Location = New System.Drawing.Point(616, 80)
        Me.LabelAllYearJornEraYYYY9.Name = "LabelAllYearJornEraYYYY9"
        Me.LabelAllYearJornEraYYYY9.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY9.TabIndex = 488
        Me.LabelAllYearJornEraYYYY9.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang34
        '
        Me.PictureBoxAllRasriYearJornLang34.Location = New System.Drawing.Point(276, 100)
        Me.PictureBoxAllRasriYearJornLang34.Name = "PictureBoxAllRasriYearJornLang34"
        Me.PictureBoxAllRasriYearJornLang34.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang34.TabIndex = 392
        Me.PictureBoxAllRasriYearJornLang34.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang9
        '
        Me.PictureBoxAllRasriYearJornLang9.Location = New System.Drawing.Point(65, 34)
        Me.PictureBoxAllRasriYearJornLang9.Name = "PictureBoxAllRasriYearJornLang9"
        Me.PictureBoxAllRasriYearJornLang9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang9.TabIndex = 363
        Me.PictureBoxAllRasriYearJornLang9.TabStop = False
        '
        'LabelAllYearJornEraYYYY02
        '
        Me.LabelAllYearJornEraYYYY02.AutoSize = True
        Me.LabelAllYearJornEraYYYY02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY02.ForeColor = System.Drawing.Color.Purple
        Me.LabelAllYearJornEraYYYY02.Location = New System.Drawing.Point(616, 3)
        Me.LabelAllYearJornEraYYYY02.Name = "LabelAllYearJornEraYYYY02"
        Me.LabelAllYearJornEraYYYY02.Size = New System.Drawing.Size(30, 13)
        Me.LabelAllYearJornEraYYYY02.TabIndex = 458
        Me.LabelAllYearJornEraYYYY02.Text = "พ.ศ."
        '
        'LabelAllYearJornEraYYYY8
        '
        Me.LabelAllYearJornEraYYYY8.AutoSize = True
        Me.LabelAllYearJornEraYYYY8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY8.Location = New System.Drawing.Point(616, 58)
        Me.LabelAllYearJornEraYYYY8.Name = "LabelAllYearJornEraYYYY8"
        Me.LabelAllYearJornEraYYYY8.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY8.TabIndex = 487
        Me.LabelAllYearJornEraYYYY8.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang43
        '
        Me.PictureBoxAllRasriYearJornLang43.Location = New System.Drawing.Point(317, 122)
        Me.PictureBoxAllRasriYearJornLang43.Name = "PictureBoxAllRasriYearJornLang43"
        Me.PictureBoxAllRasriYearJornLang43.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang43.TabIndex = 391
        Me.PictureBoxAllRasriYearJornLang43.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang10
        '
        Me.PictureBoxAllRasriYearJornLang10.Location = New System.Drawing.Point(24, 34)
        Me.PictureBoxAllRasriYearJornLang10.Name = "PictureBoxAllRasriYearJornLang10"
        Me.PictureBoxAllRasriYearJornLang10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang10.TabIndex = 365
        Me.PictureBoxAllRasriYearJornLang10.TabStop = False
        '
        'LabelAllYearJornYYYY02
        '
        Me.LabelAllYearJornYYYY02.AutoSize = True
        Me.LabelAllYearJornYYYY02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY02.ForeColor = System.Drawing.Color.Purple
        Me.LabelAllYearJornYYYY02.Location = New System.Drawing.Point(660, 3)
        Me.LabelAllYearJornYYYY02.Name = "LabelAllYearJornYYYY02"
        Me.LabelAllYearJornYYYY02.Size = New System.Drawing.Size(29, 13)
        Me.LabelAllYearJornYYYY02.TabIndex = 459
        Me.LabelAllYearJornYYYY02.Text = "ค.ศ."
        '
        'LabelAllYearJornEraYYYY7
        '
        Me.LabelAllYearJornEraYYYY7.AutoSize = True
        Me.LabelAllYearJornEraYYYY7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY7.Location = New System.Drawing.Point(616, 36)
        Me.LabelAllYearJornEraYYYY7.Name = "LabelAllYearJornEraYYYY7"
        Me.LabelAllYearJornEraYYYY7.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY7.TabIndex = 486
        Me.LabelAllYearJornEraYYYY7.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang33
        '
        Me.PictureBoxAllRasriYearJornLang33.Location = New System.Drawing.Point(317, 100)
        Me.PictureBoxAllRasriYearJornLang33.Name = "PictureBoxAllRasriYearJornLang33"
        Me.PictureBoxAllRasriYearJornLang33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang33.TabIndex = 390
        Me.PictureBoxAllRasriYearJornLang33.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang11
        '
        Me.PictureBoxAllRasriYearJornLang11.Location = New System.Drawing.Point(399, 56)
        Me.PictureBoxAllRasriYearJornLang11.Name = "PictureBoxAllRasriYearJornLang11"
        Me.PictureBoxAllRasriYearJornLang11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang11.TabIndex = 366
        Me.PictureBoxAllRasriYearJornLang11.TabStop = False
        '
        'LabelAllYearJornAge1
        '
        Me.LabelAllYearJornAge1.AutoSize = True
        Me.LabelAllYearJornAge1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge1.Location = New System.Drawing.Point(438, 36)
        Me.LabelAllYearJornAge1.Name = "LabelAllYearJornAge1"
        Me.LabelAllYearJornAge1.Size = New System.Drawing.Size(13, 13)
        Me.LabelAllYearJornAge1.TabIndex = 462
        Me.LabelAllYearJornAge1.Text = "1"
        '
        'LabelAllYearJornAge12
        '
        Me.LabelAllYearJornAge12.AutoSize = True
        Me.LabelAllYearJornAge12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge12.Location = New System.Drawing.Point(576, 146)
        Me.LabelAllYearJornAge12.Name = "LabelAllYearJornAge12"
        Me.LabelAllYearJornAge12.Size = New System.Drawing.Size(25, 13)
        Me.LabelAllYearJornAge12.TabIndex = 485
        Me.LabelAllYearJornAge12.Text = "111"
        '
        'PictureBoxAllRasriYearJornLang42
        '
        Me.PictureBoxAllRasriYearJornLang42.Location = New System.Drawing.Point(358, 122)
        Me.PictureBoxAllRasriYearJornLang42.Name = "PictureBoxAllRasriYearJornLang42"
        Me.PictureBoxAllRasriYearJornLang42.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang42.TabIndex = 389
        Me.PictureBoxAllRasriYearJornLang42.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang21
        '
        Me.PictureBoxAllRasriYearJornLang21.Location = New System.Drawing.Point(399, 78)
        Me.PictureBoxAllRasriYearJornLang21.Name = "PictureBoxAllRasriYearJornLang21"
        Me.PictureBoxAllRasriYearJornLang21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang21.TabIndex = 367
        Me.PictureBoxAllRasriYearJornLang21.TabStop = False
        '
        'LabelAllYearJornAge2
        '
        Me.LabelAllYearJornAge2.AutoSize = True
        Me.LabelAllYearJornAge2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge2.Location = New System.Drawing.Point(435, 58)
        Me.LabelAllYearJornAge2.Name = "LabelAllYearJornAge2"
        Me.LabelAllYearJornAge2.Size = New System.Drawing.Size(19, 13)
        Me.LabelAllYearJornAge2.TabIndex = 463
        Me.LabelAllYearJornAge2.Text = "11"
        '
        'LabelAllYearJornAge11
        '
        Me.LabelAllYearJornAge11.AutoSize = True
        Me.LabelAllYearJornAge11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge11.Location = New System.Drawing.Point(576, 124)
        Me.LabelAllYearJornAge11.Name = "LabelAllYearJornAge11"
        Me.LabelAllYearJornAge11.Size = New System.Drawing.Size(25, 13)
        Me.LabelAllYearJornAge11.TabIndex = 484
        Me.LabelAllYearJornAge11.Text = "101"
        '
        'PictureBoxAllRasriYearJornLang32
        '
        Me.PictureBoxAllRasriYearJornLang32.Location = New System.Drawing.Point(358, 100)
        Me.PictureBoxAllRasriYearJornLang32.Name = "PictureBoxAllRasriYearJornLang32"
        Me.PictureBoxAllRasriYearJornLang32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang32.TabIndex = 388
        Me.PictureBoxAllRasriYearJornLang32.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang12
        '
        Me.PictureBoxAllRasriYearJornLang12.Location = New System.Drawing.Point(358, 56)
        Me.PictureBoxAllRasriYearJornLang12.Name = "PictureBoxAllRasriYearJornLang12"
        Me.PictureBoxAllRasriYearJornLang12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang12.TabIndex = 368
        Me.PictureBoxAllRasriYearJornLang12.TabStop = False
        '
        'LabelAllYearJornAge3
        '
        Me.LabelAllYearJornAge3.AutoSize = True
        Me.LabelAllYearJornAge3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge3.Location = New System.Drawing.Point(435, 80)
        Me.LabelAllYearJornAge3.Name = "LabelAllYearJornAge3"
        Me.LabelAllYearJornAge3.Size = New System.Drawing.Size(19, 13)
        Me.LabelAllYearJornAge3.TabIndex = 464
        Me.LabelAllYearJornAge3.Text = "21"
        '
        'LabelAllYearJornAge10
        '
        Me.LabelAllYearJornAge10.AutoSize = True
        Me.LabelAllYearJornAge10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge10.Location = New System.Drawing.Point(579, 102)
        Me.LabelAllYearJornAge10.Name = "LabelAllYearJornAge10"
        Me.LabelAllYearJornAge10.Size = New System.Drawing.Size(19, 13)
        Me.LabelAllYearJornAge10.TabIndex = 483
        Me.LabelAllYearJornAge10.Text = "91"
        '
        'PictureBoxAllRasriYearJornLang41
        '
        Me.PictureBoxAllRasriYearJornLang41.Location = New System.Drawing.Point(399, 122)
        Me.PictureBoxAllRasriYearJornLang41.Name = "PictureBoxAllRasriYearJornLang41"
        Me.PictureBoxAllRasriYearJornLang41.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang41.TabIndex = 387
        Me.PictureBoxAllRasriYearJornLang41.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang22
        '
        Me.PictureBoxAllRasriYearJornLang22.Location = New System.Drawing.Point(358, 78)
        Me.PictureBoxAllRasriYearJornLang22.Name = "PictureBoxAllRasriYearJornLang22"
        Me.PictureBoxAllRasriYearJornLang22.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang22.TabIndex = 369
        Me.PictureBoxAllRasriYearJornLang22.TabStop = False
        '
        'LabelAllYearJornAge4
        '
        Me.LabelAllYearJornAge4.AutoSize = True
        Me.LabelAllYearJornAge4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge4.Location = New System.Drawing.Point(435, 102)
        Me.LabelAllYearJornAge4.Name = "LabelAllYearJornAge4"
        Me.LabelAllYearJornAge4.Size = New System.Drawing.Size(19, 13)
        Me.LabelAllYearJornAge4.TabIndex = 465
        Me.LabelAllYearJornAge4.Text = "31"
        '
        'LabelAllYearJornAge9
        '
        Me.LabelAllYearJornAge9.AutoSize = True
        Me.LabelAllYearJornAge9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge9.Location = New System.Drawing.Point(579, 80)
        Me.LabelAllYearJornAge9.Name = "LabelAllYearJornAge9"
        Me.LabelAllYearJornAge9.Size = New System.Drawing.Size(19, 13)
        Me.LabelAllYearJornAge9.TabIndex = 482
        Me.LabelAllYearJornAge9.Text = "81"
        '
        'PictureBoxAllRasriYearJornLang31
        '
        Me.PictureBoxAllRasriYearJornLang31.Location = New System.Drawing.Point(399, 100)
        Me.PictureBoxAllRasriYearJornLang31.Name = "PictureBoxAllRasriYearJornLang31"
        Me.PictureBoxAllRasriYearJornLang31.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang31.TabIndex = 386
        Me.PictureBoxAllRasriYearJornLang31.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang13
        '
        Me.PictureBoxAllRasriYearJornLang13.Location = New System.Drawing.Point(317, 56)
        Me.PictureBoxAllRasriYearJornLang13.Name = "PictureBoxAllRasriYearJornLang13"
        Me.PictureBoxAllRasriYearJornLang13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang13.TabIndex = 370
        Me.PictureBoxAllRasriYearJornLang13.TabStop = False
        '
        'LabelAllYearJornAge5
        '
        Me.LabelAllYearJornAge5.AutoSize = True
        Me.LabelAllYearJornAge5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge5.Location = New System.Drawing.Point(435, 124)
        Me.LabelAllYearJornAge5.Name = "LabelAllYearJornAge5"
        Me.LabelAllYearJornAge5.Size = New System.Drawing.Size(19, 13)
        Me.LabelAllYearJornAge5.TabIndex = 466
        Me.LabelAllYearJornAge5.Text = "41"
        '
        'LabelAllYearJornAge8
        '
        Me.LabelAllYearJornAge8.AutoSize = True
        Me.LabelAllYearJornAge8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge8.Location = New System.Drawing.Point(579, 58)
        Me.LabelAllYearJornAge8.Name = "LabelAllYearJornAge8"
        Me.LabelAllYearJornAge8.Size = New System.Drawing.Size(19, 13)
        Me.LabelAllYearJornAge8.TabIndex = 481
        Me.LabelAllYearJornAge8.Text = "71"
        '
        'PictureBoxAllRasriYearJornLang30
        '
        Me.PictureBoxAllRasriYearJornLang30.Location = New System.Drawing.Point(24, 78)
        Me.PictureBoxAllRasriYearJornLang30.Name = "PictureBoxAllRasriYearJornLang30"
        Me.PictureBoxAllRasriYearJornLang30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang30.TabIndex = 385
        Me.PictureBoxAllRasriYearJornLang30.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang23
        '
        Me.PictureBoxAllRasriYearJornLang23.Location = New System.Drawing.Point(317, 78)
        Me.PictureBoxAllRasriYearJornLang23.Name = "PictureBoxAllRasriYearJornLang23"
        Me.PictureBoxAllRasriYearJornLang23.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang23.TabIndex = 371
        Me.PictureBoxAllRasriYearJornLang23.TabStop = False
        '
        'LabelAllYearJornAge6
        '
        Me.LabelAllYearJornAge6.AutoSize = True
        Me.LabelAllYearJornAge6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge6.Location = New System.Drawing.Point(435, 146)
        Me.LabelAllYearJornAge6.Name = "LabelAllYearJornAge6"
        Me.LabelAllYearJornAge6.Size = New System.Drawing.Size(19, 13)
        Me.LabelAllYearJornAge6.TabIndex = 467
        Me.LabelAllYearJornAge6.Text = "51"
        '
        'LabelAllYearJornAge7
        '
        Me.LabelAllYearJornAge7.AutoSize = True
        Me.LabelAllYearJornAge7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornAge7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAllYearJornAge7.Location = New System.Drawing.Point(579, 36)
        Me.LabelAllYearJornAge7.Name = "LabelAllYearJornAge7"
        Me.LabelAllYearJornAge7.Size = New System.Drawing.Size(19, 13)
        Me.LabelAllYearJornAge7.TabIndex = 480
        Me.LabelAllYearJornAge7.Text = "61"
        '
        'PictureBoxAllRasriYearJornLang20
        '
        Me.PictureBoxAllRasriYearJornLang20.Location = New System.Drawing.Point(24, 56)
        Me.PictureBoxAllRasriYearJornLang20.Name = "PictureBoxAllRasriYearJornLang20"
        Me.PictureBoxAllRasriYearJornLang20.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang20.TabIndex = 384
        Me.PictureBoxAllRasriYearJornLang20.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang14
        '
        Me.PictureBoxAllRasriYearJornLang14.Location = New System.Drawing.Point(276, 56)
        Me.PictureBoxAllRasriYearJornLang14.Name = "PictureBoxAllRasriYearJornLang14"
        Me.PictureBoxAllRasriYearJornLang14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang14.TabIndex = 372
        Me.PictureBoxAllRasriYearJornLang14.TabStop = False
        '
        'LabelAllYearJornEraYYYY1
        '
        Me.LabelAllYearJornEraYYYY1.AutoSize = True
        Me.LabelAllYearJornEraYYYY1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY1.Location = New System.Drawing.Point(472, 36)
        Me.LabelAllYearJornEraYYYY1.Name = "LabelAllYearJornEraYYYY1"
        Me.LabelAllYearJornEraYYYY1.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY1.TabIndex = 468
        Me.LabelAllYearJornEraYYYY1.Text = "0000"
        '
        'LabelAllYearJornYYYY6
        '
        Me.LabelAllYearJornYYYY6.AutoSize = True
        Me.LabelAllYearJornYYYY6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY6.Location = New System.Drawing.Point(515, 146)
        Me.LabelAllYearJornYYYY6.Name = "LabelAllYearJornYYYY6"
        Me.LabelAllYearJornYYYY6.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY6.TabIndex = 479
        Me.LabelAllYearJornYYYY6.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang29
        '
        Me.PictureBoxAllRasriYearJornLang29.Location = New System.Drawing.Point(65, 78)
        Me.PictureBoxAllRasriYearJornLang29.Name = "PictureBoxAllRasriYearJornLang29"
        Me.PictureBoxAllRasriYearJornLang29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang29.TabIndex = 383
        Me.PictureBoxAllRasriYearJornLang29.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang24
        '
        Me.PictureBoxAllRasriYearJornLang24.Location = New System.Drawing.Point(276, 78)
        Me.PictureBoxAllRasriYearJornLang24.Name = "PictureBoxAllRasriYearJornLang24"
        Me.PictureBoxAllRasriYearJornLang24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang24.TabIndex = 373
        Me.PictureBoxAllRasriYearJornLang24.TabStop = False
        '
        'LabelAllYearJornEraYYYY2
        '
        Me.LabelAllYearJornEraYYYY2.AutoSize = True
        Me.LabelAllYearJornEraYYYY2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY2.Location = New System.Drawing.Point(472, 58)
        Me.LabelAllYearJornEraYYYY2.Name = "LabelAllYearJornEraYYYY2"
        Me.LabelAllYearJornEraYYYY2.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY2.TabIndex = 469
        Me.LabelAllYearJornEraYYYY2.Text = "0000"
        '
        'LabelAllYearJornYYYY5
        '
        Me.LabelAllYearJornYYYY5.AutoSize = True
        Me.LabelAllYearJornYYYY5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY5.Location = New System.Drawing.Point(515, 124)
        Me.LabelAllYearJornYYYY5.Name = "LabelAllYearJornYYYY5"
        Me.LabelAllYearJornYYYY5.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY5.TabIndex = 478
        Me.LabelAllYearJornYYYY5.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang19
        '
        Me.PictureBoxAllRasriYearJornLang19.Location = New System.Drawing.Point(65, 56)
        Me.PictureBoxAllRasriYearJornLang19.Name = "PictureBoxAllRasriYearJornLang19"
        Me.PictureBoxAllRasriYearJornLang19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang19.TabIndex = 382
        Me.PictureBoxAllRasriYearJornLang19.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang15
        '
        Me.PictureBoxAllRasriYearJornLang15.Location = New System.Drawing.Point(235, 56)
        Me.PictureBoxAllRasriYearJornLang15.Name = "PictureBoxAllRasriYearJornLang15"
        Me.PictureBoxAllRasriYearJornLang15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang15.TabIndex = 374
        Me.PictureBoxAllRasriYearJornLang15.TabStop = False
        '
        'LabelAllYearJornEraYYYY3
        '
        Me.LabelAllYearJornEraYYYY3.AutoSize = True
        Me.LabelAllYearJornEraYYYY3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY3.Location = New System.Drawing.Point(472, 80)
        Me.LabelAllYearJornEraYYYY3.Name = "LabelAllYearJornEraYYYY3"
        Me.LabelAllYearJornEraYYYY3.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY3.TabIndex = 470
        Me.LabelAllYearJornEraYYYY3.Text = "0000"
        '
        'LabelAllYearJornYYYY4
        '
        Me.LabelAllYearJornYYYY4.AutoSize = True
        Me.LabelAllYearJornYYYY4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY4.Location = New System.Drawing.Point(515, 102)
        Me.LabelAllYearJornYYYY4.Name = "LabelAllYearJornYYYY4"
        Me.LabelAllYearJornYYYY4.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY4.TabIndex = 477
        Me.LabelAllYearJornYYYY4.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang28
        '
        Me.PictureBoxAllRasriYearJornLang28.Location = New System.Drawing.Point(106, 78)
        Me.PictureBoxAllRasriYearJornLang28.Name = "PictureBoxAllRasriYearJornLang28"
        Me.PictureBoxAllRasriYearJornLang28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang28.TabIndex = 381
        Me.PictureBoxAllRasriYearJornLang28.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang25
        '
        Me.PictureBoxAllRasriYearJornLang25.Location = New System.Drawing.Point(235, 78)
        Me.PictureBoxAllRasriYearJornLang25.Name = "PictureBoxAllRasriYearJornLang25"
        Me.PictureBoxAllRasriYearJornLang25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang25.TabIndex = 375
        Me.PictureBoxAllRasriYearJornLang25.TabStop = False
        '
        'LabelAllYearJornEraYYYY4
        '
        Me.LabelAllYearJornEraYYYY4.AutoSize = True
        Me.LabelAllYearJornEraYYYY4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY4.Location = New System.Drawing.Point(472, 102)
        Me.LabelAllYearJornEraYYYY4.Name = "LabelAllYearJornEraYYYY4"
        Me.LabelAllYearJornEraYYYY4.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY4.TabIndex = 471
        Me.LabelAllYearJornEraYYYY4.Text = "0000"
        '
        'LabelAllYearJornYYYY3
        '
        Me.LabelAllYearJornYYYY3.AutoSize = True
        Me.LabelAllYearJornYYYY3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY3.Location = New System.Drawing.Point(515, 80)
        Me.LabelAllYearJornYYYY3.Name = "LabelAllYearJornYYYY3"
        Me.LabelAllYearJornYYYY3.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY3.TabIndex = 476
        Me.LabelAllYearJornYYYY3.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang18
        '
        Me.PictureBoxAllRasriYearJornLang18.Location = New System.Drawing.Point(106, 56)
        Me.PictureBoxAllRasriYearJornLang18.Name = "PictureBoxAllRasriYearJornLang18"
        Me.PictureBoxAllRasriYearJornLang18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang18.TabIndex = 380
        Me.PictureBoxAllRasriYearJornLang18.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang16
        '
        Me.PictureBoxAllRasriYearJornLang16.Location = New System.Drawing.Point(188, 56)
        Me.PictureBoxAllRasriYearJornLang16.Name = "PictureBoxAllRasriYearJornLang16"
        Me.PictureBoxAllRasriYearJornLang16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang16.TabIndex = 376
        Me.PictureBoxAllRasriYearJornLang16.TabStop = False
        '
        'LabelAllYearJornEraYYYY5
        '
        Me.LabelAllYearJornEraYYYY5.AutoSize = True
        Me.LabelAllYearJornEraYYYY5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY5.Location = New System.Drawing.Point(472, 124)
        Me.LabelAllYearJornEraYYYY5.Name = "LabelAllYearJornEraYYYY5"
        Me.LabelAllYearJornEraYYYY5.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY5.TabIndex = 472
        Me.LabelAllYearJornEraYYYY5.Text = "0000"
        '
        'LabelAllYearJornYYYY2
        '
        Me.LabelAllYearJornYYYY2.AutoSize = True
        Me.LabelAllYearJornYYYY2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY2.Location = New System.Drawing.Point(515, 58)
        Me.LabelAllYearJornYYYY2.Name = "LabelAllYearJornYYYY2"
        Me.LabelAllYearJornYYYY2.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY2.TabIndex = 475
        Me.LabelAllYearJornYYYY2.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang27
        '
        Me.PictureBoxAllRasriYearJornLang27.Location = New System.Drawing.Point(147, 78)
        Me.PictureBoxAllRasriYearJornLang27.Name = "PictureBoxAllRasriYearJornLang27"
        Me.PictureBoxAllRasriYearJornLang27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang27.TabIndex = 379
        Me.PictureBoxAllRasriYearJornLang27.TabStop = False
        '
        'PictureBoxAllRasriYearJornLang26
        '
        Me.PictureBoxAllRasriYearJornLang26.Location = New System.Drawing.Point(188, 78)
        Me.PictureBoxAllRasriYearJornLang26.Name = "PictureBoxAllRasriYearJornLang26"
        Me.PictureBoxAllRasriYearJornLang26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang26.TabIndex = 377
        Me.PictureBoxAllRasriYearJornLang26.TabStop = False
        '
        'LabelAllYearJornEraYYYY6
        '
        Me.LabelAllYearJornEraYYYY6.AutoSize = True
        Me.LabelAllYearJornEraYYYY6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornEraYYYY6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornEraYYYY6.Location = New System.Drawing.Point(472, 146)
        Me.LabelAllYearJornEraYYYY6.Name = "LabelAllYearJornEraYYYY6"
        Me.LabelAllYearJornEraYYYY6.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornEraYYYY6.TabIndex = 473
        Me.LabelAllYearJornEraYYYY6.Text = "0000"
        '
        'LabelAllYearJornYYYY1
        '
        Me.LabelAllYearJornYYYY1.AutoSize = True
        Me.LabelAllYearJornYYYY1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAllYearJornYYYY1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelAllYearJornYYYY1.Location = New System.Drawing.Point(515, 36)
        Me.LabelAllYearJornYYYY1.Name = "LabelAllYearJornYYYY1"
        Me.LabelAllYearJornYYYY1.Size = New System.Drawing.Size(31, 13)
        Me.LabelAllYearJornYYYY1.TabIndex = 474
        Me.LabelAllYearJornYYYY1.Text = "0000"
        '
        'PictureBoxAllRasriYearJornLang17
        '
        Me.PictureBoxAllRasriYearJornLang17.Location = New System.Drawing.Point(147, 56)
        Me.PictureBoxAllRasriYearJornLang17.Name = "PictureBoxAllRasriYearJornLang17"
        Me.PictureBoxAllRasriYearJornLang17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxAllRasriYearJornLang17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAllRasriYearJornLang17.TabIndex = 378
        Me.PictureBoxAllRasriYearJornLang17.TabStop = False
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6})
        Me.ShapeContainer6.Size = New System.Drawing.Size(40, 40)
        Me.ShapeContainer6.TabIndex = 0
        Me.ShapeContainer6.TabStop = False
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 435
        Me.LineShape9.X2 = 683
        Me.LineShape9.Y1 = 25
        Me.LineShape9.Y2 = 25
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 559
        Me.LineShape8.X2 = 559
        Me.LineShape8.Y1 = 1
        Me.LineShape8.Y2 = 159
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 219
        Me.LineShape7.X2 = 219
        Me.LineShape7.Y1 = 1
        Me.LineShape7.Y2 = 159
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 23
        Me.LineShape6.X2 = 413
        Me.LineShape6.Y1 = 25
        Me.LineShape6.Y2 = 25
        '
        'PanelDestinyDisplay6
        '
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn_2)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxDestinyDisplay6Close)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn_1)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn15)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon16)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn14)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang16)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn13)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn16)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang15)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon19)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang14)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon17)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang13)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon18)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon14)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang17)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon13)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang18)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon15)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang19)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn12)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn17)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn11)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn18)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn10)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn19)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang12)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon22)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang11)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon20)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang10)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon21)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon11)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang20)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon10)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang21)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon12)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang22)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn9)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn20)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn8)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn21)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn7)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn22)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang9)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon25)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang8)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon23)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang7)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon24)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon8)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang23)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon7)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang24)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon9)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang25)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn6)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn23)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn5)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn24)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn4)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn25)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang6)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon28)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang5)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon26)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang4)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon27)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon5)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang26)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon4)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang27)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon6)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang28)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn3)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn26)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn2)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn27)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn1)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn28)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang3)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon31)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang2)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon29)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang1)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon30)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon2)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang29)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon1)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang30)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornBon3)
        Me.PanelDestinyDisplay6.Controls.Add(Me.PictureBoxRasriDayJornLang31)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn31)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn29)
        Me.PanelDestinyDisplay6.Controls.Add(Me.LabelRasriDayJorn30)
        Me.PanelDestinyDisplay6.Controls.Add(Me.ShapeContainer1)
        Me.PanelDestinyDisplay6.Location = New System.Drawing.Point(95, 207)
        Me.PanelDestinyDisplay6.Name = "PanelDestinyDisplay6"
        Me.PanelDestinyDisplay6.Size = New System.Drawing.Size(40, 40)
        Me.PanelDestinyDisplay6.TabIndex = 5
        Me.ToolTipDestiny.SetToolTip(Me.PanelDestinyDisplay6, "คลิกที่นี่! เพื่อแสดงปุ่มปิดวันจร")
        '
        'LabelRasriDayJorn_2
        '
        Me.LabelRasriDayJorn_2.AutoSize = True
        Me.LabelRasriDayJorn_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn_2.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn_2.Location = New System.Drawing.Point(629, 32)
        Me.LabelRasriDayJorn_2.Name = "LabelRasriDayJorn_2"
        Me.LabelRasriDayJorn_2.Size = New System.Drawing.Size(33, 13)
        Me.LabelRasriDayJorn_2.TabIndex = 596
        Me.LabelRasriDayJorn_2.Text = "เดือน"
        '
        'PictureBoxDestinyDisplay6Close
        '
        Me.PictureBoxDestinyDisplay6Close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDestinyDisplay6Close.Image = CType(resources.GetObject("PictureBoxDestinyDisplay6Close.Image"), System.Drawing.Image)
        Me.PictureBoxDestinyDisplay6Close.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxDestinyDisplay6Close.Name = "PictureBoxDestinyDisplay6Close"
        Me.PictureBoxDestinyDisplay6Close.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxDestinyDisplay6Close.TabIndex = 500
        Me.PictureBoxDestinyDisplay6Close.TabStop = False
        Me.ToolTipDestiny.SetToolTip(Me.PictureBoxDestinyDisplay6Close, "Close")
        Me.PictureBoxDestinyDisplay6Close.Visible = False
        '
        'LabelRasriDayJorn_1
        '
        Me.LabelRasriDayJorn_1.AutoSize = True
        Me.LabelRasriDayJorn_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn_1.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn_1.Location = New System.Drawing.Point(629, 10)
        Me.LabelRasriDayJorn_1.Name = "LabelRasriDayJorn_1"
        Me.LabelRasriDayJorn_1.Size = New System.Drawing.Size(33, 13)
        Me.LabelRasriDayJorn_1.TabIndex = 594
        Me.LabelRasriDayJorn_1.Text = "วันจร"
        '
        'LabelRasriDayJorn15
        '
        Me.LabelRasriDayJorn15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn15.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn15.Location = New System.Drawing.Point(19, 50)
        Me.LabelRasriDayJorn15.Name = "LabelRasriDayJorn15"
        Me.LabelRasriDayJorn15.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn15.TabIndex = 509
        Me.LabelRasriDayJorn15.Text = "15"
        Me.LabelRasriDayJorn15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRasriDayJornBon16
        '
        Me.PictureBoxRasriDayJornBon16.Location = New System.Drawing.Point(639, 78)
        Me.PictureBoxRasriDayJornBon16.Name = "PictureBoxRasriDayJornBon16"
        Me.PictureBoxRasriDayJornBon16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon16.TabIndex = 591
        Me.PictureBoxRasriDayJornBon16.TabStop = False
        '
        'LabelRasriDayJorn14
        '
        Me.LabelRasriDayJorn14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn14.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn14.Location = New System.Drawing.Point(60, 50)
        Me.LabelRasriDayJorn14.Name = "LabelRasriDayJorn14"
        Me.LabelRasriDayJorn14.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn14.TabIndex = 508
        Me.LabelRasriDayJorn14.Text = "14"
        Me.LabelRasriDayJorn14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRasriDayJornLang16
        '
        Me.PictureBoxRasriDayJornLang16.Location = New System.Drawing.Point(639, 100)
        Me.PictureBoxRasriDayJornLang16.Name = "PictureBoxRasriDayJornLang16"
        Me.PictureBoxRasriDayJornLang16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang16.TabIndex = 592
        Me.PictureBoxRasriDayJornLang16.TabStop = False
        '
        'LabelRasriDayJorn13
        '
        Me.LabelRasriDayJorn13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn13.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn13.Location = New System.Drawing.Point(101, 50)
        Me.LabelRasriDayJorn13.Name = "LabelRasriDayJorn13"
        Me.LabelRasriDayJorn13.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn13.TabIndex = 507
        Me.LabelRasriDayJorn13.Text = "13"
        Me.LabelRasriDayJorn13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRasriDayJorn16
        '
        Me.LabelRasriDayJorn16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasriDayJorn16.ForeColor = System.Drawing.Color.BlueViolet
        Me.LabelRasriDayJorn16.Location = New System.Drawing.Point(634, 120)
        Me.LabelRasriDayJorn16.Name = "LabelRasriDayJorn16"
        Me.LabelRasriDayJorn16.Size = New System.Drawing.Size(27, 13)
        Me.LabelRasriDayJorn16.TabIndex = 593
        Me.LabelRasriDayJorn16.Text = "16"
        Me.LabelRasriDayJorn16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxRasriDayJornLang15
        '
        Me.PictureBoxRasriDayJornLang15.Location = New System.Drawing.Point(24, 30)
        Me.PictureBoxRasriDayJornLang15.Name = "PictureBoxRasriDayJornLang15"
        Me.PictureBoxRasriDayJornLang15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang15.TabIndex = 506
        Me.PictureBoxRasriDayJornLang15.TabStop = False
        '
        'PictureBoxRasriDayJornBon19
        '
        Me.PictureBoxRasriDayJornBon19.Location = New System.Drawing.Point(516, 78)
        Me.PictureBoxRasriDayJornBon19.Name = "PictureBoxRasriDayJornBon19"
        Me.PictureBoxRasriDayJornBon19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon19.TabIndex = 584
        Me.PictureBoxRasriDayJornBon19.TabStop = False
        '
        'PictureBoxRasriDayJornLang14
        '
        Me.PictureBoxRasriDayJornLang14.Location = New System.Drawing.Point(65, 30)
        Me.PictureBoxRasriDayJornLang14.Name = "PictureBoxRasriDayJornLang14"
        Me.PictureBoxRasriDayJornLang14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornLang14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornLang14.TabIndex = 505
        Me.PictureBoxRasriDayJornLang14.TabStop = False
        '
        'PictureBoxRasriDayJornBon17
        '
        Me.PictureBoxRasriDayJornBon17.Location = New System.Drawing.Point(598, 78)
        Me.PictureBoxRasriDayJornBon17.Name = "PictureBoxRasriDayJornBon17"
        Me.PictureBoxRasriDayJornBon17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxRasriDayJornBon17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasriDayJornBon17.TabIndex = 582
        Me.PictureBoxRasriDayJornBon17.TabStop = False
        '
        'PictureBoxRasriDayJornLang13
        '
        Me.PictureBoxRasriDayJornLang13.Location = New System.Drawing.Point(106, 30)
        Me.PictureBoxRasriDayJornLang13.Name = "PictureBoxRasriDayJornLang13"
        Me.PictureBoxRasriDayJornLang13.Size = New System.Drawing.Size(16, 16)
    End Sub
End Class
