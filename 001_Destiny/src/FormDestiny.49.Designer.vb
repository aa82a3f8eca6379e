Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'ComboBoxDisplayFont
        '
        Me.ComboBoxDisplayFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDisplayFont.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBoxDisplayFont.FormattingEnabled = True
        Me.ComboBoxDisplayFont.Items.AddRange(New Object() {"แสดงผลดวงเป็นอักษรจีน", "แสดงผลดวงเป็นรหัส"})
        Me.ComboBoxDisplayFont.Location = New System.Drawing.Point(12, 8)
        Me.ComboBoxDisplayFont.Name = "ComboBoxDisplayFont"
        Me.ComboBoxDisplayFont.Size = New System.Drawing.Size(194, 24)
        Me.ComboBoxDisplayFont.TabIndex = 1
        '
        'PanelLineInput
        '
        Me.PanelLineInput.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelLineInput.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelLineInput.Location = New System.Drawing.Point(0, 760)
        Me.PanelLineInput.Name = "PanelLineInput"
        Me.PanelLineInput.Size = New System.Drawing.Size(1201, 1)
        Me.PanelLineInput.TabIndex = 2
        '
        'PanelRichMode
        '
        Me.PanelRichMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelRichMode.Controls.Add(Me.ButtonBackspace)
        Me.PanelRichMode.Controls.Add(Me.ButtonDel)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber0)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber9)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber8)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber7)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber6)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber5)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber4)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber3)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber2)
        Me.PanelRichMode.Controls.Add(Me.ButtonNumber1)
        Me.PanelRichMode.Controls.Add(Me.ButtonGenderGirl)
        Me.PanelRichMode.Controls.Add(Me.ButtonGenderBoy)
        Me.PanelRichMode.Controls.Add(Me.PictureBoxConceptionTouchAction)
        Me.PanelRichMode.Controls.Add(Me.PictureBoxTimeTouchAction)
        Me.PanelRichMode.Controls.Add(Me.PictureBoxYearTouchAction)
        Me.PanelRichMode.Controls.Add(Me.PictureBoxMonthTouchAction)
        Me.PanelRichMode.Controls.Add(Me.PictureBoxDayTouchAction)
        Me.PanelRichMode.Controls.Add(Me.TextBoxConceptionTouch)
        Me.PanelRichMode.Controls.Add(Me.TextBoxTimeTouch)
        Me.PanelRichMode.Controls.Add(Me.TextBoxYearTouch)
        Me.PanelRichMode.Controls.Add(Me.TextBoxMonthTouch)
        Me.PanelRichMode.Controls.Add(Me.TextBoxDayTouch)
        Me.PanelRichMode.Controls.Add(Me.LabelConceptionTouchUnit)
        Me.PanelRichMode.Controls.Add(Me.LabelConceptionTouch)
        Me.PanelRichMode.Controls.Add(Me.LabelTimeTouch)
        Me.PanelRichMode.Controls.Add(Me.LabelYearTouch)
        Me.PanelRichMode.Controls.Add(Me.LabelMonthTouch)
        Me.PanelRichMode.Controls.Add(Me.LabelDayTouch)
        Me.PanelRichMode.Controls.Add(Me.TextBoxGenderTouch)
        Me.PanelRichMode.Controls.Add(Me.LabelGenderTouch)
        Me.PanelRichMode.Controls.Add(Me.ButtonSaveTouch)
        Me.PanelRichMode.Controls.Add(Me.TextBoxNameTouch)
        Me.PanelRichMode.Controls.Add(Me.ButtonNameTouch)
        Me.PanelRichMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelRichMode.Location = New System.Drawing.Point(0, 380)
        Me.PanelRichMode.Name = "PanelRichMode"
        Me.PanelRichMode.Size = New System.Drawing.Size(1201, 380)
        Me.PanelRichMode.TabIndex = 1
        Me.PanelRichMode.Visible = False
        '
        'ButtonBackspace
        '
        Me.ButtonBackspace.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonBackspace.Location = New System.Drawing.Point(792, 219)
        Me.ButtonBackspace.Name = "ButtonBackspace"
        Me.ButtonBackspace.Size = New System.Drawing.Size(80, 62)
        Me.ButtonBackspace.TabIndex = 34
        Me.ButtonBackspace.Text = "←"
        Me.ButtonBackspace.UseVisualStyleBackColor = True
        '
        'ButtonDel
        '
        Me.ButtonDel.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonDel.Location = New System.Drawing.Point(620, 219)
        Me.ButtonDel.Name = "ButtonDel"
        Me.ButtonDel.Size = New System.Drawing.Size(80, 62)
        Me.ButtonDel.TabIndex = 33
        Me.ButtonDel.Text = "ลบ"
        Me.ButtonDel.UseVisualStyleBackColor = True
        '
        'ButtonNumber0
        '
        Me.ButtonNumber0.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber0.Location = New System.Drawing.Point(706, 219)
        Me.ButtonNumber0.Name = "ButtonNumber0"
        Me.ButtonNumber0.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber0.TabIndex = 32
        Me.ButtonNumber0.Text = "0"
        Me.ButtonNumber0.UseVisualStyleBackColor = True
        '
        'ButtonNumber9
        '
        Me.ButtonNumber9.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber9.Location = New System.Drawing.Point(792, 15)
        Me.ButtonNumber9.Name = "ButtonNumber9"
        Me.ButtonNumber9.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber9.TabIndex = 31
        Me.ButtonNumber9.Text = "9"
        Me.ButtonNumber9.UseVisualStyleBackColor = True
        '
        'ButtonNumber8
        '
        Me.ButtonNumber8.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber8.Location = New System.Drawing.Point(706, 15)
        Me.ButtonNumber8.Name = "ButtonNumber8"
        Me.ButtonNumber8.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber8.TabIndex = 30
        Me.ButtonNumber8.Text = "8"
        Me.ButtonNumber8.UseVisualStyleBackColor = True
        '
        'ButtonNumber7
        '
        Me.ButtonNumber7.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber7.Location = New System.Drawing.Point(620, 15)
        Me.ButtonNumber7.Name = "ButtonNumber7"
        Me.ButtonNumber7.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber7.TabIndex = 29
        Me.ButtonNumber7.Text = "7"
        Me.ButtonNumber7.UseVisualStyleBackColor = True
        '
        'ButtonNumber6
        '
        Me.ButtonNumber6.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber6.Location = New System.Drawing.Point(792, 83)
        Me.ButtonNumber6.Name = "ButtonNumber6"
        Me.ButtonNumber6.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber6.TabIndex = 28
        Me.ButtonNumber6.Text = "6"
        Me.ButtonNumber6.UseVisualStyleBackColor = True
        '
        'ButtonNumber5
        '
        Me.ButtonNumber5.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber5.Location = New System.Drawing.Point(706, 83)
        Me.ButtonNumber5.Name = "ButtonNumber5"
        Me.ButtonNumber5.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber5.TabIndex = 27
        Me.ButtonNumber5.Text = "5"
        Me.ButtonNumber5.UseVisualStyleBackColor = True
        '
        'ButtonNumber4
        '
        Me.ButtonNumber4.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber4.Location = New System.Drawing.Point(620, 83)
        Me.ButtonNumber4.Name = "ButtonNumber4"
        Me.ButtonNumber4.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber4.TabIndex = 26
        Me.ButtonNumber4.Text = "4"
        Me.ButtonNumber4.UseVisualStyleBackColor = True
        '
        'ButtonNumber3
        '
        Me.ButtonNumber3.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber3.Location = New System.Drawing.Point(792, 151)
        Me.ButtonNumber3.Name = "ButtonNumber3"
        Me.ButtonNumber3.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber3.TabIndex = 25
        Me.ButtonNumber3.Text = "3"
        Me.ButtonNumber3.UseVisualStyleBackColor = True
        '
        'ButtonNumber2
        '
        Me.ButtonNumber2.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber2.Location = New System.Drawing.Point(706, 151)
        Me.ButtonNumber2.Name = "ButtonNumber2"
        Me.ButtonNumber2.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber2.TabIndex = 24
        Me.ButtonNumber2.Text = "2"
        Me.ButtonNumber2.UseVisualStyleBackColor = True
        '
        'ButtonNumber1
        '
        Me.ButtonNumber1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNumber1.Location = New System.Drawing.Point(620, 151)
        Me.ButtonNumber1.Name = "ButtonNumber1"
        Me.ButtonNumber1.Size = New System.Drawing.Size(80, 62)
        Me.ButtonNumber1.TabIndex = 23
        Me.ButtonNumber1.Text = "1"
        Me.ButtonNumber1.UseVisualStyleBackColor = True
        '
        'ButtonGenderGirl
        '
        Me.ButtonGenderGirl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonGenderGirl.Location = New System.Drawing.Point(400, 258)
        Me.ButtonGenderGirl.Name = "ButtonGenderGirl"
        Me.ButtonGenderGirl.Size = New System.Drawing.Size(64, 54)
        Me.ButtonGenderGirl.TabIndex = 22
        Me.ButtonGenderGirl.Text = "หญิง"
        Me.ButtonGenderGirl.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonGenderGirl.UseVisualStyleBackColor = True
        '
        'ButtonGenderBoy
        '
        Me.ButtonGenderBoy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonGenderBoy.Location = New System.Drawing.Point(330, 258)
        Me.ButtonGenderBoy.Name = "ButtonGenderBoy"
        Me.ButtonGenderBoy.Size = New System.Drawing.Size(64, 54)
        Me.ButtonGenderBoy.TabIndex = 21
        Me.ButtonGenderBoy.Text = "ชาย"
        Me.ButtonGenderBoy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonGenderBoy.UseVisualStyleBackColor = True
        '
        'PictureBoxConceptionTouchAction
        '
        Me.PictureBoxConceptionTouchAction.Location = New System.Drawing.Point(15, 219)
        Me.PictureBoxConceptionTouchAction.Name = "PictureBoxConceptionTouchAction"
        Me.PictureBoxConceptionTouchAction.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxConceptionTouchAction.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxConceptionTouchAction.TabIndex = 20
        Me.PictureBoxConceptionTouchAction.TabStop = False
        Me.PictureBoxConceptionTouchAction.Visible = False
        '
        'PictureBoxTimeTouchAction
        '
        Me.PictureBoxTimeTouchAction.Location = New System.Drawing.Point(15, 169)
        Me.PictureBoxTimeTouchAction.Name = "PictureBoxTimeTouchAction"
        Me.PictureBoxTimeTouchAction.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxTimeTouchAction.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTimeTouchAction.TabIndex = 19
        Me.PictureBoxTimeTouchAction.TabStop = False
        Me.PictureBoxTimeTouchAction.Visible = False
        '
        'PictureBoxYearTouchAction
        '
        Me.PictureBoxYearTouchAction.Location = New System.Drawing.Point(15, 119)
        Me.PictureBoxYearTouchAction.Name = "PictureBoxYearTouchAction"
        Me.PictureBoxYearTouchAction.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxYearTouchAction.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxYearTouchAction.TabIndex = 18
        Me.PictureBoxYearTouchAction.TabStop = False
        Me.PictureBoxYearTouchAction.Visible = False
        '
        'PictureBoxMonthTouchAction
        '
        Me.PictureBoxMonthTouchAction.Location = New System.Drawing.Point(15, 69)
        Me.PictureBoxMonthTouchAction.Name = "PictureBoxMonthTouchAction"
        Me.PictureBoxMonthTouchAction.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxMonthTouchAction.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMonthTouchAction.TabIndex = 17
        Me.PictureBoxMonthTouchAction.TabStop = False
        Me.PictureBoxMonthTouchAction.Visible = False
        '
        'PictureBoxDayTouchAction
        '
        Me.PictureBoxDayTouchAction.Location = New System.Drawing.Point(15, 19)
        Me.PictureBoxDayTouchAction.Name = "PictureBoxDayTouchAction"
        Me.PictureBoxDayTouchAction.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxDayTouchAction.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxDayTouchAction.TabIndex = 16
        Me.PictureBoxDayTouchAction.TabStop = False
        '
        'TextBoxConceptionTouch
        '
        Me.TextBoxConceptionTouch.BackColor = System.Drawing.Color.White
        Me.TextBoxConceptionTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxConceptionTouch.Location = New System.Drawing.Point(200, 215)
        Me.TextBoxConceptionTouch.Name = "TextBoxConceptionTouch"
        Me.TextBoxConceptionTouch.ReadOnly = True
        Me.TextBoxConceptionTouch.Size = New System.Drawing.Size(260, 40)
        Me.TextBoxConceptionTouch.TabIndex = 15
        '
        'TextBoxTimeTouch
        '
        Me.TextBoxTimeTouch.BackColor = System.Drawing.Color.White
        Me.TextBoxTimeTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxTimeTouch.Location = New System.Drawing.Point(200, 165)
        Me.TextBoxTimeTouch.Name = "TextBoxTimeTouch"
        Me.TextBoxTimeTouch.ReadOnly = True
        Me.TextBoxTimeTouch.Size = New System.Drawing.Size(260, 40)
        Me.TextBoxTimeTouch.TabIndex = 14
        '
        'TextBoxYearTouch
        '
        Me.TextBoxYearTouch.BackColor = System.Drawing.Color.White
        Me.TextBoxYearTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxYearTouch.Location = New System.Drawing.Point(200, 115)
        Me.TextBoxYearTouch.Name = "TextBoxYearTouch"
        Me.TextBoxYearTouch.ReadOnly = True
        Me.TextBoxYearTouch.Size = New System.Drawing.Size(260, 40)
        Me.TextBoxYearTouch.TabIndex = 13
        '
        'TextBoxMonthTouch
        '
        Me.TextBoxMonthTouch.BackColor = System.Drawing.Color.White
        Me.TextBoxMonthTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxMonthTouch.Location = New System.Drawing.Point(200, 65)
        Me.TextBoxMonthTouch.Name = "TextBoxMonthTouch"
        Me.TextBoxMonthTouch.ReadOnly = True
        Me.TextBoxMonthTouch.Size = New System.Drawing.Size(260, 40)
        Me.TextBoxMonthTouch.TabIndex = 12
        '
        'TextBoxDayTouch
        '
        Me.TextBoxDayTouch.BackColor = System.Drawing.Color.White
        Me.TextBoxDayTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxDayTouch.Location = New System.Drawing.Point(200, 15)
        Me.TextBoxDayTouch.Name = "TextBoxDayTouch"
        Me.TextBoxDayTouch.ReadOnly = True
        Me.TextBoxDayTouch.Size = New System.Drawing.Size(260, 40)
        Me.TextBoxDayTouch.TabIndex = 11
        '
        'LabelConceptionTouchUnit
        '
        Me.LabelConceptionTouchUnit.AutoSize = True
        Me.LabelConceptionTouchUnit.BackColor = System.Drawing.Color.Transparent
        Me.LabelConceptionTouchUnit.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConceptionTouchUnit.Location = New System.Drawing.Point(470, 222)
        Me.LabelConceptionTouchUnit.Name = "LabelConceptionTouchUnit"
        Me.LabelConceptionTouchUnit.Size = New System.Drawing.Size(70, 33)
        Me.LabelConceptionTouchUnit.TabIndex = 10
        Me.LabelConceptionTouchUnit.Text = "เดือน"
        '
        'LabelConceptionTouch
        '
        Me.LabelConceptionTouch.BackColor = System.Drawing.Color.Transparent
        Me.LabelConceptionTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConceptionTouch.Location = New System.Drawing.Point(55, 215)
        Me.LabelConceptionTouch.Name = "LabelConceptionTouch"
        Me.LabelConceptionTouch.Size = New System.Drawing.Size(140, 50)
        Me.LabelConceptionTouch.TabIndex = 9
        Me.LabelConceptionTouch.Text = "ปฏิสนธิ"
        Me.LabelConceptionTouch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTimeTouch
        '
        Me.LabelTimeTouch.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimeTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelTimeTouch.Location = New System.Drawing.Point(55, 165)
        Me.LabelTimeTouch.Name = "LabelTimeTouch"
        Me.LabelTimeTouch.Size = New System.Drawing.Size(140, 50)
        Me.LabelTimeTouch.TabIndex = 8
        Me.LabelTimeTouch.Text = "เวลา"
        Me.LabelTimeTouch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelYearTouch
        '
        Me.LabelYearTouch.BackColor = System.Drawing.Color.Transparent
        Me.LabelYearTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelYearTouch.Location = New System.Drawing.Point(55, 115)
        Me.LabelYearTouch.Name = "LabelYearTouch"
        Me.LabelYearTouch.Size = New System.Drawing.Size(140, 50)
        Me.LabelYearTouch.TabIndex = 7
        Me.LabelYearTouch.Text = "ปี"
        Me.LabelYearTouch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelMonthTouch
        '
        Me.LabelMonthTouch.BackColor = System.Drawing.Color.Transparent
        Me.LabelMonthTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMonthTouch.Location = New System.Drawing.Point(55, 65)
        Me.LabelMonthTouch.Name = "LabelMonthTouch"
        Me.LabelMonthTouch.Size = New System.Drawing.Size(140, 50)
        Me.LabelMonthTouch.TabIndex = 6
        Me.LabelMonthTouch.Text = "เดือน"
        Me.LabelMonthTouch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDayTouch
        '
        Me.LabelDayTouch.BackColor = System.Drawing.Color.Transparent
        Me.LabelDayTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDayTouch.Location = New System.Drawing.Point(55, 15)
        Me.LabelDayTouch.Name = "LabelDayTouch"
        Me.LabelDayTouch.Size = New System.Drawing.Size(140, 50)
        Me.LabelDayTouch.TabIndex = 5
        Me.LabelDayTouch.Text = "วัน"
        Me.LabelDayTouch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxGenderTouch
        '
        Me.TextBoxGenderTouch.BackColor = System.Drawing.Color.White
        Me.TextBoxGenderTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxGenderTouch.Location = New System.Drawing.Point(200, 265)
        Me.TextBoxGenderTouch.Name = "TextBoxGenderTouch"
        Me.TextBoxGenderTouch.ReadOnly = True
        Me.TextBoxGenderTouch.Size = New System.Drawing.Size(120, 40)
        Me.TextBoxGenderTouch.TabIndex = 4
        '
        'LabelGenderTouch
        '
        Me.LabelGenderTouch.AutoSize = True
        Me.LabelGenderTouch.BackColor = System.Drawing.Color.Transparent
        Me.LabelGenderTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelGenderTouch.Location = New System.Drawing.Point(55, 272)
        Me.LabelGenderTouch.Name = "LabelGenderTouch"
        Me.LabelGenderTouch.Size = New System.Drawing.Size(55, 33)
        Me.LabelGenderTouch.TabIndex = 3
        Me.LabelGenderTouch.Text = "เพศ"
        '
        'ButtonSaveTouch
        '
        Me.ButtonSaveTouch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonSaveTouch.Location = New System.Drawing.Point(470, 313)
        Me.ButtonSaveTouch.Name = "ButtonSaveTouch"
        Me.ButtonSaveTouch.Size = New System.Drawing.Size(64, 54)
        Me.ButtonSaveTouch.TabIndex = 2
        Me.ButtonSaveTouch.Text = "บันทึก"
        Me.ButtonSaveTouch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonSaveTouch.UseVisualStyleBackColor = True
        '
        'TextBoxNameTouch
        '
        Me.TextBoxNameTouch.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxNameTouch.Location = New System.Drawing.Point(200, 320)
        Me.TextBoxNameTouch.Name = "TextBoxNameTouch"
        Me.TextBoxNameTouch.Size = New System.Drawing.Size(260, 40)
        Me.TextBoxNameTouch.TabIndex = 1
        '
        'ButtonNameTouch
        '
        Me.ButtonNameTouch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonNameTouch.Location = New System.Drawing.Point(540, 313)
        Me.ButtonNameTouch.Name = "ButtonNameTouch"
        Me.ButtonNameTouch.Size = New System.Drawing.Size(64, 54)
        Me.ButtonNameTouch.TabIndex = 0
        Me.ButtonNameTouch.Text = "รายชื่อ"
        Me.ButtonNameTouch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonNameTouch.UseVisualStyleBackColor = True
        '
        'PanelClassicMode
        '
        Me.PanelClassicMode.Controls.Add(Me.PanelLeuxkPHHruxKH)
        Me.PanelClassicMode.Controls.Add(Me.RadioButtonGenderFemale)
        Me.PanelClassicMode.Controls.Add(Me.RadioButtonGenderMale)
        Me.PanelClassicMode.Controls.Add(Me.LabelMyGender)
        Me.PanelClassicMode.Controls.Add(Me.ComboBoxBirthConception)
        Me.PanelClassicMode.Controls.Add(Me.LabelMyBirthConceptionUnit)
        Me.PanelClassicMode.Controls.Add(Me.LabelMyBirthConception)
        Me.PanelClassicMode.Controls.Add(Me.ComboBoxBirthTime)
        Me.PanelClassicMode.Controls.Add(Me.LabelBirthTime)
        Me.PanelClassicMode.Controls.Add(Me.ComboBoxBirthYear)
        Me.PanelClassicMode.Controls.Add(Me.ComboBoxBirthMonth)
        Me.PanelClassicMode.Controls.Add(Me.ComboBoxBirthDay)
        Me.PanelClassicMode.Controls.Add(Me.LabelMyBirthDay)
        Me.PanelClassicMode.Controls.Add(Me.ButtonSave)
        Me.PanelClassicMode.Controls.Add(Me.TextBoxName)
        Me.PanelClassicMode.Controls.Add(Me.ButtonName)
        Me.PanelClassicMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelClassicMode.Location = New System.Drawing.Point(0, 0)
        Me.PanelClassicMode.Name = "PanelClassicMode"
        Me.PanelClassicMode.Size = New System.Drawing.Size(1201, 380)
        Me.PanelClassicMode.TabIndex = 0
        '
        'PanelLeuxkPHHruxKH
        '
        Me.PanelLeuxkPHHruxKH.Controls.Add(Me.RadioButtonYearPH)
        Me.PanelLeuxkPHHruxKH.Controls.Add(Me.RadioButtonYearKH)
        Me.PanelLeuxkPHHruxKH.Controls.Add(Me.LabelLeuxkPHHruxKH)
        Me.PanelLeuxkPHHruxKH.Location = New System.Drawing.Point(540, 75)
        Me.PanelLeuxkPHHruxKH.Name = "PanelLeuxkPHHruxKH"
        Me.PanelLeuxkPHHruxKH.Size = New System.Drawing.Size(330, 41)
        Me.PanelLeuxkPHHruxKH.TabIndex = 10
        '
        'RadioButtonYearPH
        '
        Me.RadioButtonYearPH.AutoSize = True
        Me.RadioButtonYearPH.Checked = True
        Me.RadioButtonYearPH.Location = New System.Drawing.Point(170, 8)
        Me.RadioButtonYearPH.Name = "RadioButtonYearPH"
        Me.RadioButtonYearPH.Size = New System.Drawing.Size(56, 23)
        Me.RadioButtonYearPH.TabIndex = 0
        Me.RadioButtonYearPH.TabStop = True
        Me.RadioButtonYearPH.Text = "พ.ศ."
        Me.RadioButtonYearPH.UseVisualStyleBackColor = True
        '
        'RadioButtonYearKH
        '
        Me.RadioButtonYearKH.AutoSize = True
        Me.RadioButtonYearKH.Location = New System.Drawing.Point(250, 8)
        Me.RadioButtonYearKH.Name = "RadioButtonYearKH"
        Me.RadioButtonYearKH.Size = New System.Drawing.Size(56, 23)
        Me.RadioButtonYearKH.TabIndex = 1
        Me.RadioButtonYearKH.Text = "ค.ศ."
        Me.RadioButtonYearKH.UseVisualStyleBackColor = True
        '
        'LabelLeuxkPHHruxKH
        '
        Me.LabelLeuxkPHHruxKH.AutoSize = True
        Me.LabelLeuxkPHHruxKH.Location = New System.Drawing.Point(0, 10)
        Me.LabelLeuxkPHHruxKH.Name = "LabelLeuxkPHHruxKH"
        Me.LabelLeuxkPHHruxKH.Size = New System.Drawing.Size(160, 19)
        Me.LabelLeuxkPHHruxKH.TabIndex = 2
        Me.LabelLeuxkPHHruxKH.Text = "เลือก พ.ศ. หรือ ค.ศ."
        '
        'RadioButtonGenderFemale
        '
        Me.RadioButtonGenderFemale.AutoSize = True
        Me.RadioButtonGenderFemale.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RadioButtonGenderFemale.Location = New System.Drawing.Point(330, 188)
        Me.RadioButtonGenderFemale.Name = "RadioButtonGenderFemale"
        Me.RadioButtonGenderFemale.Size = New System.Drawing.Size(84, 37)
        Me.RadioButtonGenderFemale.TabIndex = 6
        Me.RadioButtonGenderFemale.Text = "หญิง"
        Me.RadioButtonGenderFemale.UseVisualStyleBackColor = True
        '
        'RadioButtonGenderMale
        '
        Me.RadioButtonGenderMale.AutoSize = True
        Me.RadioButtonGenderMale.Checked = True
        Me.RadioButtonGenderMale.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RadioButtonGenderMale.Location = New System.Drawing.Point(220, 188)
        Me.RadioButtonGenderMale.Name = "RadioButtonGenderMale"
        Me.RadioButtonGenderMale.Size = New System.Drawing.Size(78, 37)
        Me.RadioButtonGenderMale.TabIndex = 5
        Me.RadioButtonGenderMale.TabStop = True
        Me.RadioButtonGenderMale.Text = "ชาย"
        Me.RadioButtonGenderMale.UseVisualStyleBackColor = True
        '
        'LabelMyGender
        '
        Me.LabelMyGender.AutoSize = True
        Me.LabelMyGender.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMyGender.Location = New System.Drawing.Point(20, 192)
        Me.LabelMyGender.Name = "LabelMyGender"
        Me.LabelMyGender.Size = New System.Drawing.Size(55, 33)
        Me.LabelMyGender.TabIndex = 15
        Me.LabelMyGender.Text = "เพศ"
        '
        'ComboBoxBirthConception
        '
        Me.ComboBoxBirthConception.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBoxBirthConception.FormattingEnabled = True
        Me.ComboBoxBirthConception.Location = New System.Drawing.Point(220, 130)
        Me.ComboBoxBirthConception.Name = "ComboBoxBirthConception"
        Me.ComboBoxBirthConception.Size = New System.Drawing.Size(80, 41)
        Me.ComboBoxBirthConception.TabIndex = 4
        '
        'LabelMyBirthConceptionUnit
        '
        Me.LabelMyBirthConceptionUnit.AutoSize = True
        Me.LabelMyBirthConceptionUnit.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMyBirthConceptionUnit.Location = New System.Drawing.Point(310, 137)
        Me.LabelMyBirthConceptionUnit.Name = "LabelMyBirthConceptionUnit"
        Me.LabelMyBirthConceptionUnit.Size = New System.Drawing.Size(70, 33)
        Me.LabelMyBirthConceptionUnit.TabIndex = 14
        Me.LabelMyBirthConceptionUnit.Text = "เดือน"
        '
        'LabelMyBirthConception
        '
        Me.LabelMyBirthConception.AutoSize = True
        Me.LabelMyBirthConception.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMyBirthConception.Location = New System.Drawing.Point(20, 137)
        Me.LabelMyBirthConception.Name = "LabelMyBirthConception"
        Me.LabelMyBirthConception.Size = New System.Drawing.Size(96, 33)
        Me.LabelMyBirthConception.TabIndex = 13
        Me.LabelMyBirthConception.Text = "ปฏิสนธิ"
        '
        'ComboBoxBirthTime
        '
        Me.ComboBoxBirthTime.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBoxBirthTime.FormattingEnabled = True
        Me.ComboBoxBirthTime.Location = New System.Drawing.Point(220, 75)
        Me.ComboBoxBirthTime.Name = "ComboBoxBirthTime"
        Me.ComboBoxBirthTime.Size = New System.Drawing.Size(310, 41)
        Me.ComboBoxBirthTime.TabIndex = 3
        '
        'LabelBirthTime
        '
        Me.LabelBirthTime.AutoSize = True
        Me.LabelBirthTime.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelBirthTime.Location = New System.Drawing.Point(20, 82)
        Me.LabelBirthTime.Name = "LabelBirthTime"
        Me.LabelBirthTime.Size = New System.Drawing.Size(117, 33)
        Me.LabelBirthTime.TabIndex = 12
        Me.LabelBirthTime.Text = "เวลาเกิด"
        '
        'ComboBoxBirthYear
        '
        Me.ComboBoxBirthYear.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBoxBirthYear.FormattingEnabled = True
        Me.ComboBoxBirthYear.Location = New System.Drawing.Point(540, 20)
        Me.ComboBoxBirthYear.Name = "ComboBoxBirthYear"
        Me.ComboBoxBirthYear.Size = New System.Drawing.Size(110, 41)
        Me.ComboBoxBirthYear.TabIndex = 2
        '
        'ComboBoxBirthMonth
        '
        Me.ComboBoxBirthMonth.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBoxBirthMonth.FormattingEnabled = True
        Me.ComboBoxBirthMonth.Location = New System.Drawing.Point(310, 20)
        Me.ComboBoxBirthMonth.Name = "ComboBoxBirthMonth"
        Me.ComboBoxBirthMonth.Size = New System.Drawing.Size(220, 41)
        Me.ComboBoxBirthMonth.TabIndex = 1
        '
        'ComboBoxBirthDay
        '
        Me.ComboBoxBirthDay.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBoxBirthDay.FormattingEnabled = True
        Me.ComboBoxBirthDay.Location = New System.Drawing.Point(220, 20)
        Me.ComboBoxBirthDay.Name = "ComboBoxBirthDay"
        Me.ComboBoxBirthDay.Size = New System.Drawing.Size(80, 41)
        Me.ComboBoxBirthDay.TabIndex = 0
        '
        'LabelMyBirthDay
        '
        Me.LabelMyBirthDay.AutoSize = True
        Me.LabelMyBirthDay.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMyBirthDay.Location = New System.Drawing.Point(20, 27)
        Me.LabelMyBirthDay.Name = "LabelMyBirthDay"
        Me.LabelMyBirthDay.Size = New System.Drawing.Size(102, 33)
        Me.LabelMyBirthDay.TabIndex = 11
        Me.LabelMyBirthDay.Text = "วันเกิด"
        '
        'ButtonSave
        '
        Me.ButtonSave.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(540, 240)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(150, 53)
        Me.ButtonSave.TabIndex = 8
        Me.ButtonSave.Text = "บันทึก"
        Me.ButtonSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TextBoxName
        '
        Me.TextBoxName.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxName.Location = New System.Drawing.Point(220, 245)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.Size = New System.Drawing.Size(310, 40)
        Me.TextBoxName.TabIndex = 7
        '
        'ButtonName
        '
        Me.ButtonName.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonName.Location = New System.Drawing.Point(700, 240)
        Me.ButtonName.Name = "ButtonName"
        Me.ButtonName.Size = New System.Drawing.Size(170, 53)
        Me.ButtonName.TabIndex = 9
        Me.ButtonName.Text = "รายชื่อ"
        Me.ButtonName.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonName.UseVisualStyleBackColor = True
        '
        'ButtonQuickPrint
        '
        Me.ButtonQuickPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonQuickPrint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonQuickPrint.Location = New System.Drawing.Point(606, 5)
        Me.ButtonQuickPrint.Name = "ButtonQuickPrint"
        Me.ButtonQuickPrint.Size = New System.Drawing.Size(67, 53)
        Me.ButtonQuickPrint.TabIndex = 499
        Me.ButtonQuickPrint.Text = "พิมพ์ด่วน"
        Me.ButtonQuickPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTipDestiny.SetToolTip(Me.ButtonQuickPrint, "Quick Print")
        Me.ButtonQuickPrint.UseVisualStyleBackColor = True
        '
        'PanelVariables
        '
        Me.PanelVariables.Controls.Add(Me.FlowLayoutPanelVariables)
        Me.PanelVariables.Location = New System.Drawing.Point(0, 1048)
        Me.PanelVariables.Name = "PanelVariables"
        Me.PanelVariables.Size = New System.Drawing.Size(1100, 300)
        Me.PanelVariables.TabIndex = 3
        Me.PanelVariables.Visible = False
        '
        'FlowLayoutPanelVariables
        '
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelTouchLine)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelColumnDayTouch)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelColumnMonthTouch)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelColumnYearTouch)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelColumnTimeTouch)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelColumnConceptionTouch)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelTouchTime)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelCodeRaSri)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelGender)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelRaSriLook)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelRaSriLNJornLang)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelRaSriLNJornBon)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelRaSriLNJornAge)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelYearJorn)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelYearJornAge)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelCurrentRasriWaiJornLang)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelCurrentRasriWaiJornBon)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelCurrentWaiJorn)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelErrorToBeBornPercent)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelBirthday)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelAge)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelCheckDestinyInput)
        Me.FlowLayoutPanelVariables.Controls.Add(Me.LabelDisplayMonth_DayJorn)
        Me.FlowLayoutPanelVariables.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanelVariables.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanelVariables.Name = "FlowLayoutPanelVariables"
        Me.FlowLayoutPanelVariables.Size = New System.Drawing.Size(1100, 300)
        Me.FlowLayoutPanelVariables.TabIndex = 0
        '
        'LabelTouchLine
        '
        Me.LabelTouchLine.AutoSize = True
        Me.LabelTouchLine.Location = New System.Drawing.Point(3, 0)
        Me.LabelTouchLine.Name = "LabelTouchLine"
        Me.LabelTouchLine.Size = New System.Drawing.Size(18, 19)
        Me.LabelTouchLine.TabIndex = 0
        Me.LabelTouchLine.Text = "1"
        '
        'LabelColumnDayTouch
        '
        Me.LabelColumnDayTouch.AutoSize = True
        Me.LabelColumnDayTouch.Location = New System.Drawing.Point(27, 0)
        Me.LabelColumnDayTouch.Name = "LabelColumnDayTouch"
        Me.LabelColumnDayTouch.Size = New System.Drawing.Size(18, 19)
        Me.LabelColumnDayTouch.TabIndex = 1
        Me.LabelColumnDayTouch.Text = "0"
        '
        'LabelColumnMonthTouch
        '
        Me.LabelColumnMonthTouch.AutoSize = True
        Me.LabelColumnMonthTouch.Location = New System.Drawing.Point(51, 0)
        Me.LabelColumnMonthTouch.Name = "LabelColumnMonthTouch"
        Me.LabelColumnMonthTouch.Size = New System.Drawing.Size(18, 19)
        Me.LabelColumnMonthTouch.TabIndex = 2
        Me.LabelColumnMonthTouch.Text = "0"
        '
        'LabelColumnYearTouch
        '
        Me.LabelColumnYearTouch.AutoSize = True
        Me.LabelColumnYearTouch.Location = New System.Drawing.Point(75, 0)
        Me.LabelColumnYearTouch.Name = "LabelColumnYearTouch"
        Me.LabelColumnYearTouch.Size = New System.Drawing.Size(18, 19)
        Me.LabelColumnYearTouch.TabIndex = 3
        Me.LabelColumnYearTouch.Text = "0"
        '
        'LabelColumnTimeTouch
        '
        Me.LabelColumnTimeTouch.AutoSize = True
        Me.LabelColumnTimeTouch.Location = New System.Drawing.Point(99, 0)
        Me.LabelColumnTimeTouch.Name = "LabelColumnTimeTouch"
        Me.LabelColumnTimeTouch.Size = New System.Drawing.Size(18, 19)
        Me.LabelColumnTimeTouch.TabIndex = 4
        Me.LabelColumnTimeTouch.Text = "0"
        '
        'LabelColumnConceptionTouch
        '
        Me.LabelColumnConceptionTouch.AutoSize = True
        Me.LabelColumnConceptionTouch.Location = New System.Drawing.Point(123, 0)
        Me.LabelColumnConceptionTouch.Name = "LabelColumnConceptionTouch"
        Me.LabelColumnConceptionTouch.Size = New System.Drawing.Size(18, 19)
        Me.LabelColumnConceptionTouch.TabIndex = 5
        Me.LabelColumnConceptionTouch.Text = "0"
        '
        'LabelTouchTime
        '
        Me.LabelTouchTime.AutoSize = True
        Me.LabelTouchTime.Location = New System.Drawing.Point(147, 0)
        Me.LabelTouchTime.Name = "LabelTouchTime"
        Me.LabelTouchTime.Size = New System.Drawing.Size(18, 19)
        Me.LabelTouchTime.TabIndex = 6
        Me.LabelTouchTime.Text = "0"
        '
        'LabelCodeRaSri
        '
        Me.LabelCodeRaSri.AutoSize = True
        Me.LabelCodeRaSri.Location = New System.Drawing.Point(171, 0)
        Me.LabelCodeRaSri.Name = "LabelCodeRaSri"
        Me.LabelCodeRaSri.Size = New System.Drawing.Size(0, 19)
        Me.LabelCodeRaSri.TabIndex = 7
        '
        'LabelGender
        '
        Me.LabelGender.AutoSize = True
        Me.LabelGender.Location = New System.Drawing.Point(177, 0)
        Me.LabelGender.Name = "LabelGender"
        Me.LabelGender.Size = New System.Drawing.Size(0, 19)
        Me.LabelGender.TabIndex = 8
        '
        'LabelRaSriLook
        '
        Me.LabelRaSriLook.AutoSize = True
        Me.LabelRaSriLook.Location = New System.Drawing.Point(183, 0)
        Me.LabelRaSriLook.Name = "LabelRaSriLook"
        Me.LabelRaSriLook.Size = New System.Drawing.Size(0, 19)
        Me.LabelRaSriLook.TabIndex = 9
        '
        'LabelRaSriLNJornLang
        '
        Me.LabelRaSriLNJornLang.AutoSize = True
        Me.LabelRaSriLNJornLang.Location = New System.Drawing.Point(189, 0)
        Me.LabelRaSriLNJornLang.Name = "LabelRaSriLNJornLang"
        Me.LabelRaSriLNJornLang.Size = New System.Drawing.Size(18, 19)
        Me.LabelRaSriLNJornLang.TabIndex = 10
        Me.LabelRaSriLNJornLang.Text = "0"
        '
        'LabelRaSriLNJornBon
        '
        Me.LabelRaSriLNJornBon.AutoSize = True
        Me.LabelRaSriLNJornBon.Location = New System.Drawing.Point(213, 0)
        Me.LabelRaSriLNJornBon.Name = "LabelRaSriLNJornBon"
        Me.LabelRaSriLNJornBon.Size = New System.Drawing.Size(18, 19)
        Me.LabelRaSriLNJornBon.TabIndex = 11
        Me.LabelRaSriLNJornBon.Text = "0"
        '
        'LabelRaSriLNJornAge
        '
        Me.LabelRaSriLNJornAge.AutoSize = True
        Me.LabelRaSriLNJornAge.Location = New System.Drawing.Point(237, 0)
        Me.LabelRaSriLNJornAge.Name = "LabelRaSriLNJornAge"
        Me.LabelRaSriLNJornAge.Size = New System.Drawing.Size(0, 19)
        Me.LabelRaSriLNJornAge.TabIndex = 12
        '
        'LabelYearJorn
        '
        Me.LabelYearJorn.AutoSize = True
        Me.LabelYearJorn.Location = New System.Drawing.Point(243, 0)
        Me.LabelYearJorn.Name = "LabelYearJorn"
        Me.LabelYearJorn.Size = New System.Drawing.Size(18, 19)
        Me.LabelYearJorn.TabIndex = 13
        Me.LabelYearJorn.Text = "0"
        '
        'LabelYearJornAge
        '
        Me.LabelYearJornAge.AutoSize = True
        Me.LabelYearJornAge.Location = New System.Drawing.Point(267, 0)
        Me.LabelYearJornAge.Name = "LabelYearJornAge"
        Me.LabelYearJornAge.Size = New System.Drawing.Size(0, 19)
        Me.LabelYearJornAge.TabIndex = 14
        '
        'LabelCurrentRasriWaiJornLang
        '
        Me.LabelCurrentRasriWaiJornLang.AutoSize = True
        Me.LabelCurrentRasriWaiJornLang.Location = New System.Drawing.Point(273, 0)
        Me.LabelCurrentRasriWaiJornLang.Name = "LabelCurrentRasriWaiJornLang"
        Me.LabelCurrentRasriWaiJornLang.Size = New System.Drawing.Size(18, 19)
        Me.LabelCurrentRasriWaiJornLang.TabIndex = 15
        Me.LabelCurrentRasriWaiJornLang.Text = "0"
        '
        'LabelCurrentRasriWaiJornBon
        '
        Me.LabelCurrentRasriWaiJornBon.AutoSize = True
        Me.LabelCurrentRasriWaiJornBon.Location = New System.Drawing.Point(297, 0)
        Me.LabelCurrentRasriWaiJornBon.Name = "LabelCurrentRasriWaiJornBon"
        Me.LabelCurrentRasriWaiJornBon.Size = New System.Drawing.Size(18, 19)
        Me.LabelCurrentRasriWaiJornBon.TabIndex = 16
        Me.LabelCurrentRasriWaiJornBon.Text = "0"
        '
        'LabelCurrentWaiJorn
        '
        Me.LabelCurrentWaiJorn.AutoSize = True
        Me.LabelCurrentWaiJorn.Location = New System.Drawing.Point(321, 0)
        Me.LabelCurrentWaiJorn.Name = "LabelCurrentWaiJorn"
        Me.LabelCurrentWaiJorn.Size = New System.Drawing.Size(18, 19)
        Me.LabelCurrentWaiJorn.TabIndex = 17
        Me.LabelCurrentWaiJorn.Text = "0"
        '
        'LabelErrorToBeBornPercent
        '
        Me.LabelErrorToBeBornPercent.AutoSize = True
        Me.LabelErrorToBeBornPercent.Location = New System.Drawing.Point(345, 0)
        Me.LabelErrorToBeBornPercent.Name = "LabelErrorToBeBornPercent"
        Me.LabelErrorToBeBornPercent.Size = New System.Drawing.Size(0, 19)
        Me.LabelErrorToBeBornPercent.TabIndex = 18
        '
        'LabelBirthday
        '
        Me.LabelBirthday.AutoSize = True
        Me.LabelBirthday.Location = New System.Drawing.Point(351, 0)
        Me.LabelBirthday.Name = "LabelBirthday"
        Me.LabelBirthday.Size = New System.Drawing.Size(0, 19)
        Me.LabelBirthday.TabIndex = 19
        '
        'LabelAge
        '
        Me.LabelAge.AutoSize = True
        Me.LabelAge.Location = New System.Drawing.Point(357, 0)
        Me.LabelAge.Name = "LabelAge"
        Me.LabelAge.Size = New System.Drawing.Size(18, 19)
        Me.LabelAge.TabIndex = 20
        Me.LabelAge.Text = "0"
        '
        'LabelCheckDestinyInput
        '
        Me.LabelCheckDestinyInput.AutoSize = True
        Me.LabelCheckDestinyInput.Location = New System.Drawing.Point(381, 0)
        Me.LabelCheckDestinyInput.Name = "LabelCheckDestinyInput"
        Me.LabelCheckDestinyInput.Size = New System.Drawing.Size(27, 19)
        Me.LabelCheckDestinyInput.TabIndex = 21
        Me.LabelCheckDestinyInput.Text = "no"
        '
        'LabelDisplayMonth_DayJorn
        '
        Me.LabelDisplayMonth_DayJorn.AutoSize = True
        Me.LabelDisplayMonth_DayJorn.Location = New System.Drawing.Point(414, 0)
        Me.LabelDisplayMonth_DayJorn.Name = "LabelDisplayMonth_DayJorn"
        Me.LabelDisplayMonth_DayJorn.Size = New System.Drawing.Size(27, 19)
        Me.LabelDisplayMonth_DayJorn.TabIndex = 22
        Me.LabelDisplayMonth_DayJorn.Text = "no"
        '
        'LabelStartWaiJorn
        '
        Me.LabelStartWaiJorn.BackColor = System.Drawing.Color.Transparent
        Me.LabelStartWaiJorn.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelStartWaiJorn.Location = New System.Drawing.Point(424, 2)
        Me.LabelStartWaiJorn.Name = "LabelStartWaiJorn"
        Me.LabelStartWaiJorn.Size = New System.Drawing.Size(35, 17)
        Me.LabelStartWaiJorn.TabIndex = 206
        Me.LabelStartWaiJorn.Text = "0"
        Me.LabelStartWaiJorn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFarFastival
        '
        Me.LabelFarFastival.BackColor = System.Drawing.Color.Transparent
        Me.LabelFarFastival.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelFarFastival.ForeColor = System.Drawing.Color.White
        Me.LabelFarFastival.Location = New System.Drawing.Point(131, 244)
        Me.LabelFarFastival.Name = "LabelFarFastival"
        Me.LabelFarFastival.Size = New System.Drawing.Size(43, 19)
        Me.LabelFarFastival.TabIndex = 136
        Me.LabelFarFastival.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelErrorToBeBorn
        '
        Me.LabelErrorToBeBorn.BackColor = System.Drawing.Color.Transparent
        Me.LabelErrorToBeBorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelErrorToBeBorn.Location = New System.Drawing.Point(180, 252)
        Me.LabelErrorToBeBorn.Name = "LabelErrorToBeBorn"
        Me.LabelErrorToBeBorn.Size = New System.Drawing.Size(150, 17)
        Me.LabelErrorToBeBorn.TabIndex = 137
        '
        'LabelDiffFastival
        '
        Me.LabelDiffFastival.BackColor = System.Drawing.Color.Transparent
        Me.LabelDiffFastival.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDiffFastival.Location = New System.Drawing.Point(180, 270)
        Me.LabelDiffFastival.Name = "LabelDiffFastival"
        Me.LabelDiffFastival.Size = New System.Drawing.Size(150, 17)
        Me.LabelDiffFastival.TabIndex = 138
        '
        'LabelRaSriLSLang
        '
        Me.LabelRaSriLSLang.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriLSLang.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriLSLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRaSriLSLang.Location = New System.Drawing.Point(19, 185)
        Me.LabelRaSriLSLang.Name = "LabelRaSriLSLang"
        Me.LabelRaSriLSLang.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriLSLang.TabIndex = 77
        Me.LabelRaSriLSLang.Text = "0"
        Me.LabelRaSriLSLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriYYBon
        '
        Me.LabelRaSriYYBon.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriYYBon.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
    End Sub

End Class
