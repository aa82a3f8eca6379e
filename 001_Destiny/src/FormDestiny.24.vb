Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        '
        'LabelToHoroscope1
        '
        Me.LabelToHoroscope1.Size = New System.Drawing.Size(38, 19)
        Me.LabelToHoroscope1.TabIndex = 0
        Me.LabelToHoroscope1.Text = "วันที่"
        '
        'LabelToHoroscope2
        '
        Me.LabelToHoroscope2.AutoSize = True
        Me.LabelToHoroscope2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelToHoroscope2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelToHoroscope2.Location = New System.Drawing.Point(3, 54)
        Me.LabelToHoroscope2.Name = "LabelToHoroscope2"
        Me.LabelToHoroscope2.Size = New System.Drawing.Size(35, 18)
        Me.LabelToHoroscope2.TabIndex = 1
        Me.LabelToHoroscope2.Text = "เพศ"
        '
        'LabelProgrammer1
        '
        Me.LabelProgrammer1.AutoSize = True
        Me.LabelProgrammer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelProgrammer1.Location = New System.Drawing.Point(0, 0)
        Me.LabelProgrammer1.Name = "LabelProgrammer1"
        Me.LabelProgrammer1.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer1.TabIndex = 406
        Me.LabelProgrammer1.Text = "โปรแกรมโดย นายสมชาย ใจดี ศิษย์รุ่นที่ 27"
        '
        'TabPagePrint
        '
        Me.TabPagePrint.AutoScroll = True
        Me.TabPagePrint.BackColor = System.Drawing.Color.White
        Me.TabPagePrint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPagePrint.Controls.Add(Me.PanelPrint)
        Me.TabPagePrint.ImageIndex = 1
        Me.TabPagePrint.Location = New System.Drawing.Point(4, 45)
        Me.TabPagePrint.Name = "TabPagePrint"
        Me.TabPagePrint.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePrint.Size = New System.Drawing.Size(92, 51)
        Me.TabPagePrint.TabIndex = 1
        Me.TabPagePrint.Text = "พิมพ์ดวงจีน"
        Me.ToolTipDestiny.SetToolTip(Me.TabPagePrint, "Print")
        Me.TabPagePrint.ToolTipText = "Print"
        '
        'PanelPrint
        '
        Me.PanelPrint.AutoScroll = True
        Me.PanelPrint.BackColor = System.Drawing.Color.DarkSlateGray
        Me.PanelPrint.Controls.Add(Me.CheckBoxPrintAnalyze3)
        Me.PanelPrint.Controls.Add(Me.CheckBoxPrintAnalyze1)
        Me.PanelPrint.Controls.Add(Me.LabelPrintAnalyze)
        Me.PanelPrint.Controls.Add(Me.CheckBoxPrintAnalyze2)
        Me.PanelPrint.Controls.Add(Me.ButtonForm6)
        Me.PanelPrint.Controls.Add(Me.ButtonForm7)
        Me.PanelPrint.Controls.Add(Me.PictureBox_Print)
        Me.PanelPrint.Controls.Add(Me.PictureBox_Preview)
        Me.PanelPrint.Controls.Add(Me.LabelPrint)
        Me.PanelPrint.Controls.Add(Me.Button_Print)
        Me.PanelPrint.Controls.Add(Me.Button_Preview)
        Me.PanelPrint.Controls.Add(Me.ButtonForm5)
        Me.PanelPrint.Controls.Add(Me.LabelForm)
        Me.PanelPrint.Controls.Add(Me.ButtonForm1)
        Me.PanelPrint.Controls.Add(Me.ButtonForm4)
        Me.PanelPrint.Controls.Add(Me.ButtonForm2)
        Me.PanelPrint.Controls.Add(Me.ButtonForm3)
        Me.PanelPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPrint.Location = New System.Drawing.Point(3, 3)
        Me.PanelPrint.Name = "PanelPrint"
        Me.PanelPrint.Size = New System.Drawing.Size(82, 41)
        Me.PanelPrint.TabIndex = 5
        '
        'CheckBoxPrintAnalyze3
        '
        Me.CheckBoxPrintAnalyze3.AutoSize = True
        Me.CheckBoxPrintAnalyze3.Checked = True
        Me.CheckBoxPrintAnalyze3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrintAnalyze3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBoxPrintAnalyze3.ForeColor = System.Drawing.Color.Azure
        Me.CheckBoxPrintAnalyze3.Location = New System.Drawing.Point(787, 24)
        Me.CheckBoxPrintAnalyze3.Name = "CheckBoxPrintAnalyze3"
        Me.CheckBoxPrintAnalyze3.Size = New System.Drawing.Size(135, 22)
        Me.CheckBoxPrintAnalyze3.TabIndex = 20
        Me.CheckBoxPrintAnalyze3.Text = "แสดงเส้นภาคี, ชง"
        Me.CheckBoxPrintAnalyze3.UseVisualStyleBackColor = True
        Me.CheckBoxPrintAnalyze3.Visible = False
        '
        'CheckBoxPrintAnalyze1
        '
        Me.CheckBoxPrintAnalyze1.AutoSize = True
        Me.CheckBoxPrintAnalyze1.Checked = True
        Me.CheckBoxPrintAnalyze1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrintAnalyze1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBoxPrintAnalyze1.ForeColor = System.Drawing.Color.Azure
        Me.CheckBoxPrintAnalyze1.Location = New System.Drawing.Point(791, 52)
        Me.CheckBoxPrintAnalyze1.Name = "CheckBoxPrintAnalyze1"
        Me.CheckBoxPrintAnalyze1.Size = New System.Drawing.Size(131, 22)
        Me.CheckBoxPrintAnalyze1.TabIndex = 19
        Me.CheckBoxPrintAnalyze1.Text = "น้ำหนัก, อุณหภูมิ"
        Me.CheckBoxPrintAnalyze1.UseVisualStyleBackColor = True
        '
        'LabelPrintAnalyze
        '
        Me.LabelPrintAnalyze.AutoSize = True
        Me.LabelPrintAnalyze.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPrintAnalyze.ForeColor = System.Drawing.Color.Azure
        Me.LabelPrintAnalyze.Location = New System.Drawing.Point(603, 54)
        Me.LabelPrintAnalyze.Name = "LabelPrintAnalyze"
        Me.LabelPrintAnalyze.Size = New System.Drawing.Size(77, 18)
        Me.LabelPrintAnalyze.TabIndex = 18
        Me.LabelPrintAnalyze.Text = "เลือกพิมพ์"
        '
        'CheckBoxPrintAnalyze2
        '
        Me.CheckBoxPrintAnalyze2.AutoSize = True
        Me.CheckBoxPrintAnalyze2.Checked = True
        Me.CheckBoxPrintAnalyze2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrintAnalyze2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBoxPrintAnalyze2.ForeColor = System.Drawing.Color.Azure
        Me.CheckBoxPrintAnalyze2.Location = New System.Drawing.Point(692, 52)
        Me.CheckBoxPrintAnalyze2.Name = "CheckBoxPrintAnalyze2"
        Me.CheckBoxPrintAnalyze2.Size = New System.Drawing.Size(88, 22)
        Me.CheckBoxPrintAnalyze2.TabIndex = 17
        Me.CheckBoxPrintAnalyze2.Text = "ธาตุสำคัญ"
        Me.CheckBoxPrintAnalyze2.UseVisualStyleBackColor = True
        '
        'ButtonForm6
        '
        Me.ButtonForm6.BackColor = System.Drawing.Color.IndianRed
        Me.ButtonForm6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForm6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonForm6.ForeColor = System.Drawing.Color.White
        Me.ButtonForm6.Location = New System.Drawing.Point(763, 199)
        Me.ButtonForm6.Name = "ButtonForm6"
        Me.ButtonForm6.Size = New System.Drawing.Size(150, 105)
        Me.ButtonForm6.TabIndex = 16
        Me.ButtonForm6.Text = "นามบัตรดวงจีน (สี)"
        Me.ButtonForm6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonForm6.UseVisualStyleBackColor = False
        '
        'ButtonForm7
        '
        Me.ButtonForm7.BackColor = System.Drawing.Color.SaddleBrown
        Me.ButtonForm7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForm7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonForm7.ForeColor = System.Drawing.Color.White
        Me.ButtonForm7.Location = New System.Drawing.Point(606, 310)
        Me.ButtonForm7.Name = "ButtonForm7"
        Me.ButtonForm7.Size = New System.Drawing.Size(307, 105)
        Me.ButtonForm7.TabIndex = 15
        Me.ButtonForm7.Text = "แผ่นดวงรหัส + จีน"
        Me.ButtonForm7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonForm7.UseVisualStyleBackColor = False
        Me.ButtonForm7.Visible = False
        '
        'PictureBox_Print
        '
        Me.PictureBox_Print.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Print.Image = CType(resources.GetObject("PictureBox_Print.Image"), System.Drawing.Image)
        Me.PictureBox_Print.Location = New System.Drawing.Point(42, 219)
        Me.PictureBox_Print.Name = "PictureBox_Print"
        Me.PictureBox_Print.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox_Print.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Print.TabIndex = 14
        Me.PictureBox_Print.TabStop = False
        Me.PictureBox_Print.Visible = False
        '
        'PictureBox_Preview
        '
        Me.PictureBox_Preview.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Preview.Image = CType(resources.GetObject("PictureBox_Preview.Image"), System.Drawing.Image)
        Me.PictureBox_Preview.Location = New System.Drawing.Point(42, 107)
        Me.PictureBox_Preview.Name = "PictureBox_Preview"
        Me.PictureBox_Preview.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox_Preview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Preview.TabIndex = 13
        Me.PictureBox_Preview.TabStop = False
        '
        'LabelPrint
        '
        Me.LabelPrint.AutoSize = True
        Me.LabelPrint.BackColor = System.Drawing.Color.Transparent
        Me.LabelPrint.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPrint.ForeColor = System.Drawing.Color.White
        Me.LabelPrint.Location = New System.Drawing.Point(112, 40)
        Me.LabelPrint.Name = "LabelPrint"
        Me.LabelPrint.Size = New System.Drawing.Size(136, 35)
        Me.LabelPrint.TabIndex = 12
        Me.LabelPrint.Text = "เลือกพิมพ์"
        '
        'Button_Print
        '
        Me.Button_Print.BackColor = System.Drawing.Color.SteelBlue
        Me.Button_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Print.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button_Print.ForeColor = System.Drawing.Color.White
        Me.Button_Print.Location = New System.Drawing.Point(111, 199)
        Me.Button_Print.Name = "Button_Print"
        Me.Button_Print.Size = New System.Drawing.Size(172, 105)
        Me.Button_Print.TabIndex = 6
        Me.Button_Print.Text = " พิมพ์ออกเครื่อง"
        Me.Button_Print.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Print.UseVisualStyleBackColor = False
        '
        'Button_Preview
        '
        Me.Button_Preview.BackColor = System.Drawing.Color.SeaGreen
        Me.Button_Preview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Preview.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button_Preview.ForeColor = System.Drawing.Color.White
        Me.Button_Preview.Location = New System.Drawing.Point(112, 87)
        Me.Button_Preview.Name = "Button_Preview"
        Me.Button_Preview.Size = New System.Drawing.Size(172, 105)
        Me.Button_Preview.TabIndex = 5
        Me.Button_Preview.Text = "ภาพก่อนพิมพ์"
        Me.Button_Preview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Preview.UseVisualStyleBackColor = False
        '
        'ButtonForm5
        '
        Me.ButtonForm5.BackColor = System.Drawing.Color.DarkRed
        Me.ButtonForm5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForm5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonForm5.ForeColor = System.Drawing.Color.White
        Me.ButtonForm5.Location = New System.Drawing.Point(333, 310)
        Me.ButtonForm5.Name = "ButtonForm5"
        Me.ButtonForm5.Size = New System.Drawing.Size(266, 105)
        Me.ButtonForm5.TabIndex = 7
        Me.ButtonForm5.Text = "เอกสารวิเคราะห์ดวง"
        Me.ButtonForm5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonForm5.UseVisualStyleBackColor = False
        Me.ButtonForm5.Visible = False
        '
        'LabelForm
        '
        Me.LabelForm.AutoSize = True
        Me.LabelForm.BackColor = System.Drawing.Color.Transparent
        Me.LabelForm.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelForm.ForeColor = System.Drawing.Color.White
        Me.LabelForm.Location = New System.Drawing.Point(333, 40)
        Me.LabelForm.Name = "LabelForm"
        Me.LabelForm.Size = New System.Drawing.Size(196, 35)
        Me.LabelForm.TabIndex = 4
        Me.LabelForm.Text = "เลือกแบบฟอร์ม"
        '
        'ButtonForm1
        '
        Me.ButtonForm1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.ButtonForm1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForm1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonForm1.ForeColor = System.Drawing.Color.White
        Me.ButtonForm1.Location = New System.Drawing.Point(333, 199)
        Me.ButtonForm1.Name = "ButtonForm1"
        Me.ButtonForm1.Size = New System.Drawing.Size(266, 105)
        Me.ButtonForm1.TabIndex = 0
        Me.ButtonForm1.Text = "แผ่นดวงจีน + รหัส"
        Me.ButtonForm1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonForm1.UseVisualStyleBackColor = False
        '
        'ButtonForm4
        '
        Me.ButtonForm4.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonForm4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForm4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonForm4.ForeColor = System.Drawing.Color.White
        Me.ButtonForm4.Location = New System.Drawing.Point(606, 199)
        Me.ButtonForm4.Name = "ButtonForm4"
        Me.ButtonForm4.Size = New System.Drawing.Size(150, 105)
        Me.ButtonForm4.TabIndex = 3
        Me.ButtonForm4.Text = "นามบัตรดวงจีน"
        Me.ButtonForm4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonForm4.UseVisualStyleBackColor = False
        '
        'ButtonForm2
        '
        Me.ButtonForm2.BackColor = System.Drawing.Color.Teal
        Me.ButtonForm2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForm2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonForm2.ForeColor = System.Drawing.Color.White
        Me.ButtonForm2.Location = New System.Drawing.Point(606, 87)
        Me.ButtonForm2.Name = "ButtonForm2"
        Me.ButtonForm2.Size = New System.Drawing.Size(307, 105)
        Me.ButtonForm2.TabIndex = 1
        Me.ButtonForm2.Text = "แผ่นดวงจีน + รหัส + เดือนจร"
        Me.ButtonForm2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonForm2.UseVisualStyleBackColor = False
        '
        'ButtonForm3
        '
        Me.ButtonForm3.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.ButtonForm3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForm3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonForm3.ForeColor = System.Drawing.Color.White
        Me.ButtonForm3.Location = New System.Drawing.Point(333, 87)
        Me.ButtonForm3.Name = "ButtonForm3"
        Me.ButtonForm3.Size = New System.Drawing.Size(266, 105)
        Me.ButtonForm3.TabIndex = 2
        Me.ButtonForm3.Text = "แผ่นดวงรหัส"
        Me.ButtonForm3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonForm3.UseVisualStyleBackColor = False
        '
        'TabPageOptions
        '
        Me.TabPageOptions.Controls.Add(Me.PanelOptions)
        Me.TabPageOptions.ImageIndex = 5
        Me.TabPageOptions.Location = New System.Drawing.Point(4, 45)
        Me.TabPageOptions.Name = "TabPageOptions"
        Me.TabPageOptions.Size = New System.Drawing.Size(92, 51)
        Me.TabPageOptions.TabIndex = 5
        Me.TabPageOptions.Text = "ปรับแต่ง"
        Me.ToolTipDestiny.SetToolTip(Me.TabPageOptions, "Options")
        Me.TabPageOptions.ToolTipText = "Options"
        Me.TabPageOptions.UseVisualStyleBackColor = True
        '
        'PanelOptions
        '
        Me.PanelOptions.AutoScroll = True
        Me.PanelOptions.BackColor = System.Drawing.Color.DarkSlateGray
        Me.PanelOptions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelOptions.Controls.Add(Me.LabelAboutUs4)
        Me.PanelOptions.Controls.Add(Me.ListBoxAboutUs)
        Me.PanelOptions.Controls.Add(Me.GroupBoxCustomizeControl)
        Me.PanelOptions.Controls.Add(Me.WebBrowserCheckUpdate)
        Me.PanelOptions.Controls.Add(Me.LabelAboutUs3)
        Me.PanelOptions.Controls.Add(Me.ButtonClearTemporary)
        Me.PanelOptions.Controls.Add(Me.LabelAboutUs2)
        Me.PanelOptions.Controls.Add(Me.ButtonCheckUpdate)
        Me.PanelOptions.Controls.Add(Me.LabelAboutUs1)
        Me.PanelOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelOptions.Location = New System.Drawing.Point(0, 0)
        Me.PanelOptions.Name = "PanelOptions"
        Me.PanelOptions.Size = New System.Drawing.Size(92, 51)
        Me.PanelOptions.TabIndex = 0
        '
        'LabelAboutUs4
        '
        Me.LabelAboutUs4.AutoSize = True
        Me.LabelAboutUs4.BackColor = System.Drawing.Color.Transparent
        Me.LabelAboutUs4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAboutUs4.ForeColor = System.Drawing.Color.AliceBlue
        Me.LabelAboutUs4.Location = New System.Drawing.Point(456, 1002)
        Me.LabelAboutUs4.Name = "LabelAboutUs4"
        Me.LabelAboutUs4.Size = New System.Drawing.Size(426, 19)
        Me.LabelAboutUs4.TabIndex = 14
        Me.LabelAboutUs4.Text = "Advisor : คุณสมศักดิ์ รักสงบ ( ศิษย์รุ่นที่ 14 )"
        '
        'ListBoxAboutUs
        '
        Me.ListBoxAboutUs.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ListBoxAboutUs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBoxAboutUs.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListBoxAboutUs.ForeColor = System.Drawing.Color.White
        Me.ListBoxAboutUs.FormattingEnabled = True
        Me.ListBoxAboutUs.ItemHeight = 23
        Me.ListBoxAboutUs.Items.AddRange(New Object() {"RALSAVO Destiny PRO", "", "เนื่องจาก การหาธาตุสำคัญ ในความเป็นจริงมีเงื่อนไขที่ซับซ้อนมาก", "ฝ่ายพัฒนาโปรแกรมพยายามเขียนให้ครอบคลุมมากที่สุดเท่าที่จะกระทำได้", "อย่างไรก็ตาม ยังต้องอาศัยวิจารณญาณและประสบการณ์ของผู้วิเคราะห์ในการสรุป" & _
                                                    "สุดท้าย", "", "รวมถึง ระบบอุณหภูมิ แม้จะสามารถใช้เป็นแนวทางในการศึกษาได้ดีระดับหนึ่ง", "เช่น ดวงที่เย็นจัด หรือร้อนจัด มีสิทธิ์เข้าข่ายเป็นดวงพิเศษตามกระแส เป็นต้น", "แต่ก็อาจไม่สอด" & _
                                                    "คล้องในบางดวงได้", "", "ดังนั้น หากท่านผู้ใช้พบเห็นประเด็นใดที่ค่อนข้างแน่ชัดว่า การหาธาตุสำคัญ", "หรือระบบอุณหภูมิ หรืออื่น ๆ ใด ไม่สอดคล้องกับความเป็นจริง", "โปรดแจ้งให้เร" & _
                                                    "าทราบ เพื่อนำไปพัฒนาให้ดีขึ้น จักเป็นพระคุณยิ่ง", "อนึ่ง ท่านสามารถแจ้งข้อผิดพลาด หรือเสนอแนะ ติชม คุณสมบัติเพิ่มเติมที่คิดว่าน่าจะมี", "และเ" & _
                                                    "ป็นประโยชน์ต่อส่วนรวม โปรดแจ้งให้เราทราบด้วยครับ", "ขอบพระคุณยิ่ง", "", "ฝ่ายพัฒนาโปรแกรม", "contact@program.example"})
        Me.ListBoxAboutUs.Location = New System.Drawing.Point(45, 587)
        Me.ListBoxAboutUs.Name = "ListBoxAboutUs"
        Me.ListBoxAboutUs.Size = New System.Drawing.Size(837, 322)
        Me.ListBoxAboutUs.TabIndex = 3
        '
        'GroupBoxCustomizeControl
        '
        Me.GroupBoxCustomizeControl.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxCustomizeControl.Controls.Add(Me.PanelOptionPrintAnalyze)
        Me.GroupBoxCustomizeControl.Controls.Add(Me.PanelTabControlMainDestinyDisplayOpenTab)
        Me.GroupBoxCustomizeControl.Controls.Add(Me.PanelSetLayout)
        Me.GroupBoxCustomizeControl.Controls.Add(Me.PanelSetDisplay)
        Me.GroupBoxCustomizeControl.Controls.Add(Me.ButtonDestinyCustomizeDelete)
        Me.GroupBoxCustomizeControl.Controls.Add(Me.ButtonDestinyCustomizeSave)
        Me.GroupBoxCustomizeControl.Controls.Add(Me.PanelSetQuickPrint)
        Me.GroupBoxCustomizeControl.Controls.Add(Me.PanelSetInputMode)
        Me.GroupBoxCustomizeControl.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBoxCustomizeControl.ForeColor = System.Drawing.Color.White
        Me.GroupBoxCustomizeControl.Location = New System.Drawing.Point(45, 31)
        Me.GroupBoxCustomizeControl.Name = "GroupBoxCustomizeControl"
        Me.GroupBoxCustomizeControl.Size = New System.Drawing.Size(837, 532)
        Me.GroupBoxCustomizeControl.TabIndex = 13
        Me.GroupBoxCustomizeControl.TabStop = False
        Me.GroupBoxCustomizeControl.Text = "ปรับแต่งการใช้งาน ( บันทึกเป็นค่าตั้งต้นเมื่อเปิดโปรแกรม )"
        '
        'PanelOptionPrintAnalyze
        '
        Me.PanelOptionPrintAnalyze.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelOptionPrintAnalyze.Controls.Add(Me.CheckBoxOptionPrintAnalyze3)
        Me.PanelOptionPrintAnalyze.Controls.Add(Me.CheckBoxOptionPrintAnalyze1)
        Me.PanelOptionPrintAnalyze.Controls.Add(Me.CheckBoxOptionPrintAnalyze2)
        Me.PanelOptionPrintAnalyze.Controls.Add(Me.LabelOptionPrintAnalyze)
        Me.PanelOptionPrintAnalyze.Location = New System.Drawing.Point(13, 367)
        Me.PanelOptionPrintAnalyze.Name = "PanelOptionPrintAnalyze"
        Me.PanelOptionPrintAnalyze.Size = New System.Drawing.Size(811, 56)
        Me.PanelOptionPrintAnalyze.TabIndex = 14
        '
        'CheckBoxOptionPrintAnalyze3
        '
        Me.CheckBoxOptionPrintAnalyze3.AutoSize = True
        Me.CheckBoxOptionPrintAnalyze3.Checked = True
        Me.CheckBoxOptionPrintAnalyze3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOptionPrintAnalyze3.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBoxOptionPrintAnalyze3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxOptionPrintAnalyze3.Location = New System.Drawing.Point(226, 13)
        Me.CheckBoxOptionPrintAnalyze3.Name = "CheckBoxOptionPrintAnalyze3"
        Me.CheckBoxOptionPrintAnalyze3.Size = New System.Drawing.Size(346, 29)
        Me.CheckBoxOptionPrintAnalyze3.TabIndex = 23
        Me.CheckBoxOptionPrintAnalyze3.Text = "แสดงเส้นภาคี, ไตรภาคี, กลุ่มทิศ, ชง"
        Me.CheckBoxOptionPrintAnalyze3.UseVisualStyleBackColor = True
        '
        'CheckBoxOptionPrintAnalyze1
        '
        Me.CheckBoxOptionPrintAnalyze1.AutoSize = True
        Me.CheckBoxOptionPrintAnalyze1.Checked = True
        Me.CheckBoxOptionPrintAnalyze1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOptionPrintAnalyze1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBoxOptionPrintAnalyze1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxOptionPrintAnalyze1.Location = New System.Drawing.Point(694, 8)
        Me.CheckBoxOptionPrintAnalyze1.Name = "CheckBoxOptionPrintAnalyze1"
        Me.CheckBoxOptionPrintAnalyze1.Size = New System.Drawing.Size(108, 17)
        Me.CheckBoxOptionPrintAnalyze1.TabIndex = 22
        Me.CheckBoxOptionPrintAnalyze1.Text = "น้ำหนัก, อุณหภูมิ"
        Me.CheckBoxOptionPrintAnalyze1.UseVisualStyleBackColor = True
        Me.CheckBoxOptionPrintAnalyze1.Visible = False
        '
        'CheckBoxOptionPrintAnalyze2
        '
        Me.CheckBoxOptionPrintAnalyze2.AutoSize = True
        Me.CheckBoxOptionPrintAnalyze2.Checked = True
        Me.CheckBoxOptionPrintAnalyze2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOptionPrintAnalyze2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBoxOptionPrintAnalyze2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBoxOptionPrintAnalyze2.Location = New System.Drawing.Point(694, 29)
        Me.CheckBoxOptionPrintAnalyze2.Name = "CheckBoxOptionPrintAnalyze2"
        Me.CheckBoxOptionPrintAnalyze2.Size = New System.Drawing.Size(79, 17)
        Me.CheckBoxOptionPrintAnalyze2.TabIndex = 21
        Me.CheckBoxOptionPrintAnalyze2.Text = "ธาตุสำคัญ"
        Me.CheckBoxOptionPrintAnalyze2.UseVisualStyleBackColor = True
        Me.CheckBoxOptionPrintAnalyze2.Visible = False
        '
        'LabelOptionPrintAnalyze
        '
        Me.LabelOptionPrintAnalyze.AutoSize = True
        Me.LabelOptionPrintAnalyze.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelOptionPrintAnalyze.Location = New System.Drawing.Point(14, 15)
        Me.LabelOptionPrintAnalyze.Name = "LabelOptionPrintAnalyze"
        Me.LabelOptionPrintAnalyze.Size = New System.Drawing.Size(101, 25)
        Me.LabelOptionPrintAnalyze.TabIndex = 0
        Me.LabelOptionPrintAnalyze.Text = "เลือกพิมพ์"
        '
        'PanelTabControlMainDestinyDisplayOpenTab
        '
        Me.PanelTabControlMainDestinyDisplayOpenTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTabControlMainDestinyDisplayOpenTab.Controls.Add(Me.ComboBoxTabControlMainDestinyDisplayOpenTab)
        Me.PanelTabControlMainDestinyDisplayOpenTab.Controls.Add(Me.LabelTabControlMainDestinyDisplayOpenTab)
        Me.PanelTabControlMainDestinyDisplayOpenTab.Location = New System.Drawing.Point(12, 233)
        Me.PanelTabControlMainDestinyDisplayOpenTab.Name = "PanelTabControlMainDestinyDisplayOpenTab"
        Me.PanelTabControlMainDestinyDisplayOpenTab.Size = New System.Drawing.Size(811, 56)
        Me.PanelTabControlMainDestinyDisplayOpenTab.TabIndex = 13
        '
        'ComboBoxTabControlMainDestinyDisplayOpenTab
        '
        Me.ComboBoxTabControlMainDestinyDisplayOpenTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTabControlMainDestinyDisplayOpenTab.FormattingEnabled = True
        Me.ComboBoxTabControlMainDestinyDisplayOpenTab.Items.AddRange(New Object() {"วิเคราะห์ดวง", "คี่มึ้งตุ้งกะ", "พยากรณ์ดวง", "เกณฑ์โหราศาสตร์", "ทำนายเฉี่ยงแซ", "สุขภาพ", "หลักเกณฑ์เพิ่มเติม"})
        Me.ComboBoxTabControlMainDestinyDisplayOpenTab.Location = New System.Drawing.Point(226, 11)
        Me.ComboBoxTabControlMainDestinyDisplayOpenTab.Name = "ComboBoxTabControlMainDestinyDisplayOpenTab"
        Me.ComboBoxTabControlMainDestinyDisplayOpenTab.Size = New System.Drawing.Size(201, 33)
        Me.ComboBoxTabControlMainDestinyDisplayOpenTab.TabIndex = 1
        '
        'LabelTabControlMainDestinyDisplayOpenTab
        '
        Me.LabelTabControlMainDestinyDisplayOpenTab.AutoSize = True
        Me.LabelTabControlMainDestinyDisplayOpenTab.Location = New System.Drawing.Point(14, 15)
        Me.LabelTabControlMainDestinyDisplayOpenTab.Name = "LabelTabControlMainDestinyDisplayOpenTab"
        Me.LabelTabControlMainDestinyDisplayOpenTab.Size = New System.Drawing.Size(143, 25)
        Me.LabelTabControlMainDestinyDisplayOpenTab.TabIndex = 0
        Me.LabelTabControlMainDestinyDisplayOpenTab.Text = "แสดง Tab แรก"
        '
        'PanelSetLayout
        '
        Me.PanelSetLayout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSetLayout.Controls.Add(Me.RadioButtonSetLayout2)
        Me.PanelSetLayout.Controls.Add(Me.RadioButtonSetLayout1)
        Me.PanelSetLayout.Controls.Add(Me.LabelSetLayout)
        Me.PanelSetLayout.Location = New System.Drawing.Point(12, 166)
        Me.PanelSetLayout.Name = "PanelSetLayout"
        Me.PanelSetLayout.Size = New System.Drawing.Size(811, 56)
        Me.PanelSetLayout.TabIndex = 12
        '
        'RadioButtonSetLayout2
        '
        Me.RadioButtonSetLayout2.AutoSize = True
        Me.RadioButtonSetLayout2.Location = New System.Drawing.Point(402, 13)
        Me.RadioButtonSetLayout2.Name = "RadioButtonSetLayout2"
        Me.RadioButtonSetLayout2.Size = New System.Drawing.Size(88, 29)
        Me.RadioButtonSetLayout2.TabIndex = 2
        Me.RadioButtonSetLayout2.Text = "แนวตั้ง"
        Me.RadioButtonSetLayout2.UseVisualStyleBackColor = True
        '
        'RadioButtonSetLayout1
        '
        Me.RadioButtonSetLayout1.AutoSize = True
        Me.RadioButtonSetLayout1.Checked = True
        Me.RadioButtonSetLayout1.Location = New System.Drawing.Point(226, 13)
        Me.RadioButtonSetLayout1.Name = "RadioButtonSetLayout1"
        Me.RadioButtonSetLayout1.Size = New System.Drawing.Size(104, 29)
        Me.RadioButtonSetLayout1.TabIndex = 1
        Me.RadioButtonSetLayout1.TabStop = True
        Me.RadioButtonSetLayout1.Text = "แนวนอน"
        Me.RadioButtonSetLayout1.UseVisualStyleBackColor = True
        '
        'LabelSetLayout
        '
        Me.LabelSetLayout.AutoSize = True
        Me.LabelSetLayout.Location = New System.Drawing.Point(14, 15)
        Me.LabelSetLayout.Name = "LabelSetLayout"
        Me.LabelSetLayout.Size = New System.Drawing.Size(142, 25)
        Me.LabelSetLayout.TabIndex = 0
        Me.LabelSetLayout.Text = "การวาง Layout"
        '
        'PanelSetDisplay
        '
        Me.PanelSetDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSetDisplay.Controls.Add(Me.RadioButtonSetDisplay2)
        Me.PanelSetDisplay.Controls.Add(Me.RadioButtonSetDisplay1)
        Me.PanelSetDisplay.Controls.Add(Me.LabelSetDisplay)
        Me.PanelSetDisplay.Location = New System.Drawing.Point(12, 99)
        Me.PanelSetDisplay.Name = "PanelSetDisplay"
        Me.PanelSetDisplay.Size = New System.Drawing.Size(811, 56)
        Me.PanelSetDisplay.TabIndex = 11
        '
        'RadioButtonSetDisplay2
        '
        Me.RadioButtonSetDisplay2.AutoSize = True
        Me.RadioButtonSetDisplay2.Location = New System.Drawing.Point(402, 13)
        Me.RadioButtonSetDisplay2.Name = "RadioButtonSetDisplay2"
        Me.RadioButtonSetDisplay2.Size = New System.Drawing.Size(66, 29)
        Me.RadioButtonSetDisplay2.TabIndex = 2
        Me.RadioButtonSetDisplay2.Text = "รหัส"
        Me.RadioButtonSetDisplay2.UseVisualStyleBackColor = True
        '
        'RadioButtonSetDisplay1
        '
        Me.RadioButtonSetDisplay1.AutoSize = True
        Me.RadioButtonSetDisplay1.Checked = True
        Me.RadioButtonSetDisplay1.Location = New System.Drawing.Point(226, 13)
        Me.RadioButtonSetDisplay1.Name = "RadioButtonSetDisplay1"
        Me.RadioButtonSetDisplay1.Size = New System.Drawing.Size(129, 29)
        Me.RadioButtonSetDisplay1.TabIndex = 1
        Me.RadioButtonSetDisplay1.TabStop = True
        Me.RadioButtonSetDisplay1.Text = "ตัวอักษรจีน"
        Me.RadioButtonSetDisplay1.UseVisualStyleBackColor = True
        '
        'LabelSetDisplay
        '
        Me.LabelSetDisplay.AutoSize = True
        Me.LabelSetDisplay.Location = New System.Drawing.Point(14, 15)
        Me.LabelSetDisplay.Name = "LabelSetDisplay"
        Me.LabelSetDisplay.Size = New System.Drawing.Size(151, 25)
        Me.LabelSetDisplay.TabIndex = 0
        Me.LabelSetDisplay.Text = "การแสดงผลดวง"
        '
        'ButtonDestinyCustomizeDelete
        '
        Me.ButtonDestinyCustomizeDelete.BackColor = System.Drawing.Color.LightSlateGray
        Me.ButtonDestinyCustomizeDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDestinyCustomizeDelete.ForeColor = System.Drawing.Color.White
        Me.ButtonDestinyCustomizeDelete.Location = New System.Drawing.Point(617, 447)
        Me.ButtonDestinyCustomizeDelete.Name = "ButtonDestinyCustomizeDelete"
        Me.ButtonDestinyCustomizeDelete.Size = New System.Drawing.Size(197, 60)
        Me.ButtonDestinyCustomizeDelete.TabIndex = 10
        Me.ButtonDestinyCustomizeDelete.Text = "Clear"
        Me.ButtonDestinyCustomizeDelete.UseVisualStyleBackColor = False
        '
        'ButtonDestinyCustomizeSave
        '
        Me.ButtonDestinyCustomizeSave.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.ButtonDestinyCustomizeSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDestinyCustomizeSave.ForeColor = System.Drawing.Color.White
        Me.ButtonDestinyCustomizeSave.Location = New System.Drawing.Point(410, 447)
        Me.ButtonDestinyCustomizeSave.Name = "ButtonDestinyCustomizeSave"
        Me.ButtonDestinyCustomizeSave.Size = New System.Drawing.Size(197, 60)
        Me.ButtonDestinyCustomizeSave.TabIndex = 9
        Me.ButtonDestinyCustomizeSave.Text = "บันทึก"
        Me.ButtonDestinyCustomizeSave.UseVisualStyleBackColor = False
        '
        'PanelSetQuickPrint
        '
        Me.PanelSetQuickPrint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSetQuickPrint.Controls.Add(Me.RadioButtonSetQuickPrint2)
        Me.PanelSetQuickPrint.Controls.Add(Me.RadioButtonSetQuickPrint1)
        Me.PanelSetQuickPrint.Controls.Add(Me.LabelSetQuickPrint)
        Me.PanelSetQuickPrint.Location = New System.Drawing.Point(12, 300)
        Me.PanelSetQuickPrint.Name = "PanelSetQuickPrint"
        Me.PanelSetQuickPrint.Size = New System.Drawing.Size(811, 56)
        Me.PanelSetQuickPrint.TabIndex = 1
        '
        'RadioButtonSetQuickPrint2
        '
        Me.RadioButtonSetQuickPrint2.AutoSize = True
        Me.RadioButtonSetQuickPrint2.Location = New System.Drawing.Point(402, 13)
        Me.RadioButtonSetQuickPrint2.Name = "RadioButtonSetQuickPrint2"
        Me.RadioButtonSetQuickPrint2.Size = New System.Drawing.Size(249, 29)
        Me.RadioButtonSetQuickPrint2.TabIndex = 2
        Me.RadioButtonSetQuickPrint2.Text = "ดวงจีน + รหัส + เดือนจร"
        Me.RadioButtonSetQuickPrint2.UseVisualStyleBackColor = True
        '
        'RadioButtonSetQuickPrint1
        '
        Me.RadioButtonSetQuickPrint1.AutoSize = True
        Me.RadioButtonSetQuickPrint1.Checked = True
        Me.RadioButtonSetQuickPrint1.Location = New System.Drawing.Point(226, 13)
        Me.RadioButtonSetQuickPrint1.Name = "RadioButtonSetQuickPrint1"
        Me.RadioButtonSetQuickPrint1.Size = New System.Drawing.Size(97, 29)
        Me.RadioButtonSetQuickPrint1.TabIndex = 1
        Me.RadioButtonSetQuickPrint1.TabStop = True
        Me.RadioButtonSetQuickPrint1.Text = "Default"
        Me.RadioButtonSetQuickPrint1.UseVisualStyleBackColor = True
        '
        'LabelSetQuickPrint
        '
        Me.LabelSetQuickPrint.AutoSize = True
        Me.LabelSetQuickPrint.Location = New System.Drawing.Point(14, 15)
        Me.LabelSetQuickPrint.Name = "LabelSetQuickPrint"
        Me.LabelSetQuickPrint.Size = New System.Drawing.Size(179, 25)
        Me.LabelSetQuickPrint.TabIndex = 0
        Me.LabelSetQuickPrint.Text = "แบบฟอร์มพิมพ์ด่วน"
        '
        'PanelSetInputMode
        '
        Me.PanelSetInputMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSetInputMode.Controls.Add(Me.LabelSetMode)
        Me.PanelSetInputMode.Controls.Add(Me.RadioButtonSetRichMode)
        Me.PanelSetInputMode.Controls.Add(Me.RadioButtonSetClassicMode)
        Me.PanelSetInputMode.Location = New System.Drawing.Point(12, 32)
        Me.PanelSetInputMode.Name = "PanelSetInputMode"
        Me.PanelSetInputMode.Size = New System.Drawing.Size(811, 56)
        Me.PanelSetInputMode.TabIndex = 0
        '
        'LabelSetMode
        '
        Me.LabelSetMode.AutoSize = True
        Me.LabelSetMode.Location = New System.Drawing.Point(14, 18)
        Me.LabelSetMode.Name = "LabelSetMode"
        Me.LabelSetMode.Size = New System.Drawing.Size(196, 25)
        Me.LabelSetMode.TabIndex = 2
        Me.LabelSetMode.Text = "เปิดโปรแกรมในโหมด"
        '
        'RadioButtonSetRichMode
        '
        Me.RadioButtonSetRichMode.AutoSize = True
        Me.RadioButtonSetRichMode.Location = New System.Drawing.Point(402, 16)
        Me.RadioButtonSetRichMode.Name = "RadioButtonSetRichMode"
        Me.RadioButtonSetRichMode.Size = New System.Drawing.Size(127, 29)
        Me.RadioButtonSetRichMode.TabIndex = 1
        Me.RadioButtonSetRichMode.Text = "Rich Mode"
        Me.RadioButtonSetRichMode.UseVisualStyleBackColor = True
        '
        'RadioButtonSetClassicMode
        '
        Me.RadioButtonSetClassicMode.AutoSize = True
        Me.RadioButtonSetClassicMode.Checked = True
        Me.RadioButtonSetClassicMode.Location = New System.Drawing.Point(226, 16)
        Me.RadioButtonSetClassicMode.Name = "RadioButtonSetClassicMode"
        Me.RadioButtonSetClassicMode.Size = New System.Drawing.Size(149, 29)
        Me.RadioButtonSetClassicMode.TabIndex = 0
        Me.RadioButtonSetClassicMode.TabStop = True
        Me.RadioButtonSetClassicMode.Text = "Classic Mode"
        Me.RadioButtonSetClassicMode.UseVisualStyleBackColor = True
        '
        'WebBrowserCheckUpdate
        '
        Me.WebBrowserCheckUpdate.Location = New System.Drawing.Point(45, 587)
        Me.WebBrowserCheckUpdate.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserCheckUpdate.Name = "WebBrowserCheckUpdate"
        Me.WebBrowserCheckUpdate.Size = New System.Drawing.Size(590, 112)
        Me.WebBrowserCheckUpdate.TabIndex = 12
        Me.WebBrowserCheckUpdate.Url = New System.Uri("http://update.example/program/DestinyUpdate.htm", System.UriKind.Absolute)
        Me.WebBrowserCheckUpdate.Visible = False
        '
        'LabelAboutUs3
        '
        Me.LabelAboutUs3.AutoSize = True
        Me.LabelAboutUs3.BackColor = System.Drawing.Color.Transparent
        Me.LabelAboutUs3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAboutUs3.ForeColor = System.Drawing.Color.AliceBlue
        Me.LabelAboutUs3.Location = New System.Drawing.Point(507, 1034)
        Me.LabelAboutUs3.Name = "LabelAboutUs3"
        Me.LabelAboutUs3.Size = New System.Drawing.Size(375, 19)
        Me.LabelAboutUs3.TabIndex = 10
        Me.LabelAboutUs3.Text = "Programmer : สมชาย ใจดี ( ศิษย์รุ่นที่ 27 )"
        '
        'ButtonClearTemporary
        '
        Me.ButtonClearTemporary.BackColor = System.Drawing.Color.Teal
        Me.ButtonClearTemporary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClearTemporary.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonClearTemporary.ForeColor = System.Drawing.Color.White
        Me.ButtonClearTemporary.Location = New System.Drawing.Point(648, 646)
        Me.ButtonClearTemporary.Name = "ButtonClearTemporary"
        Me.ButtonClearTemporary.Size = New System.Drawing.Size(234, 53)
        Me.ButtonClearTemporary.TabIndex = 11
        Me.ButtonClearTemporary.Text = "Clear temporary files"
        Me.ButtonClearTemporary.UseVisualStyleBackColor = False
        Me.ButtonClearTemporary.Visible = False
        '
        'LabelAboutUs2
        '
        Me.LabelAboutUs2.AutoSize = True
        Me.LabelAboutUs2.BackColor = System.Drawing.Color.Transparent
        Me.LabelAboutUs2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAboutUs2.ForeColor = System.Drawing.Color.AliceBlue
        Me.LabelAboutUs2.Location = New System.Drawing.Point(516, 970)
        Me.LabelAboutUs2.Name = "LabelAboutUs2"
        Me.LabelAboutUs2.Size = New System.Drawing.Size(366, 19)
        Me.LabelAboutUs2.TabIndex = 9
        Me.LabelAboutUs2.Text = "Advisor : วิชัย มั่นคง ( ศิษย์รุ่นที่ 14 )"
        '
        'ButtonCheckUpdate
        '
        Me.ButtonCheckUpdate.BackColor = System.Drawing.Color.IndianRed
        Me.ButtonCheckUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCheckUpdate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonCheckUpdate.ForeColor = System.Drawing.Color.White
        Me.ButtonCheckUpdate.Location = New System.Drawing.Point(648, 587)
        Me.ButtonCheckUpdate.Name = "ButtonCheckUpdate"
        Me.ButtonCheckUpdate.Size = New System.Drawing.Size(234, 53)
        Me.ButtonCheckUpdate.TabIndex = 8
        Me.ButtonCheckUpdate.Text = "ตรวจสอบการอัพเดทโปรแกรม"
        Me.ButtonCheckUpdate.UseVisualStyleBackColor = False
        Me.ButtonCheckUpdate.Visible = False
        '
        'LabelAboutUs1
        '
        Me.LabelAboutUs1.AutoSize = True
        Me.LabelAboutUs1.BackColor = System.Drawing.Color.Transparent
        Me.LabelAboutUs1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAboutUs1.ForeColor = System.Drawing.Color.AliceBlue
        Me.LabelAboutUs1.Location = New System.Drawing.Point(496, 938)
        Me.LabelAboutUs1.Name = "LabelAboutUs1"
        Me.LabelAboutUs1.Size = New System.Drawing.Size(386, 19)
        Me.LabelAboutUs1.TabIndex = 6
        Me.LabelAboutUs1.Text = "Fengshui Master : อาจารย์ สมบัติ ศรีสุข"
        '
        'TabPageClose
        '
        Me.TabPageClose.ImageIndex = 3
        Me.TabPageClose.Location = New System.Drawing.Point(4, 45)
        Me.TabPageClose.Name = "TabPageClose"
        Me.TabPageClose.Size = New System.Drawing.Size(92, 51)
        Me.TabPageClose.TabIndex = 3
        Me.TabPageClose.Text = "ออก"
        Me.ToolTipDestiny.SetToolTip(Me.TabPageClose, "Close")
        Me.TabPageClose.ToolTipText = "Close"
        Me.TabPageClose.UseVisualStyleBackColor = True
        '
        'ImageListTabControl
        '
        Me.ImageListTabControl.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.ImageListTabControl.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageListTabControl.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageListO
        '
        Me.ImageListO.ImageStream = CType(resources.GetObject("ImageListO.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListO.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListO.Images.SetKeyName(0, "OB0.png")
        Me.ImageListO.Images.SetKeyName(1, "O1.png")
        Me.ImageListO.Images.SetKeyName(2, "O2.png")
        Me.ImageListO.Images.SetKeyName(3, "O3.png")
        Me.ImageListO.Images.SetKeyName(4, "O4.png")
        Me.ImageListO.Images.SetKeyName(5, "O5.png")
        Me.ImageListO.Images.SetKeyName(6, "O6.png")
        Me.ImageListO.Images.SetKeyName(7, "O7.png")
        Me.ImageListO.Images.SetKeyName(8, "O8.png")
        Me.ImageListO.Images.SetKeyName(9, "O9.png")
        Me.ImageListO.Images.SetKeyName(10, "O10.png")
        Me.ImageListO.Images.SetKeyName(11, "OB0C.png")
        Me.ImageListO.Images.SetKeyName(12, "O1C.png")
        Me.ImageListO.Images.SetKeyName(13, "O2C.png")
        Me.ImageListO.Images.SetKeyName(14, "O3C.png")
        Me.ImageListO.Images.SetKeyName(15, "O4C.png")
        Me.ImageListO.Images.SetKeyName(16, "O5C.png")
        Me.ImageListO.Images.SetKeyName(17, "O6C.png")
        Me.ImageListO.Images.SetKeyName(18, "O7C.png")
        Me.ImageListO.Images.SetKeyName(19, "O8C.png")
        Me.ImageListO.Images.SetKeyName(20, "O9C.png")
        Me.ImageListO.Images.SetKeyName(21, "O10C.png")
        Me.ImageListO.Images.SetKeyName(22, "OB0.png")
        Me.ImageListO.Images.SetKeyName(23, "O1_y.png")
        Me.ImageListO.Images.SetKeyName(24, "O2_y.png")
        Me.ImageListO.Images.SetKeyName(25, "O3_y.png")
        Me.ImageListO.Images.SetKeyName(26, "O4_y.png")
        Me.ImageListO.Images.SetKeyName(27, "O5_y.png")
        Me.ImageListO.Images.SetKeyName(28, "O6_y.png")
        Me.ImageListO.Images.SetKeyName(29, "O7_y.png")
        Me.ImageListO.Images.SetKeyName(30, "O8_y.png")
        Me.ImageListO.Images.SetKeyName(31, "O9_y.png")
        Me.ImageListO.Images.SetKeyName(32, "O10_y.png")
        Me.ImageListO.Images.SetKeyName(33, "OB0C.png")
        Me.ImageListO.Images.SetKeyName(34, "O1C.png")
        Me.ImageListO.Images.SetKeyName(35, "O2C.png")
        Me.ImageListO.Images.SetKeyName(36, "O3C.png")
        Me.ImageListO.Images.SetKeyName(37, "O4C.png")
        Me.ImageListO.Images.SetKeyName(38, "O5C.png")
        Me.ImageListO.Images.SetKeyName(39, "O6C.png")
        Me.ImageListO.Images.SetKeyName(40, "O7C.png")
        Me.ImageListO.Images.SetKeyName(41, "O8C.png")
        Me.ImageListO.Images.SetKeyName(42, "O9C.png")
        Me.ImageListO.Images.SetKeyName(43, "O10C.png")
        Me.ImageListO.Images.SetKeyName(44, "OB0C.png")
        Me.ImageListO.Images.SetKeyName(45, "O1_c.png")
        Me.ImageListO.Images.SetKeyName(46, "O2_c.png")
        Me.ImageListO.Images.SetKeyName(47, "O3_c.png")
        Me.ImageListO.Images.SetKeyName(48, "O4_c.png")
        Me.ImageListO.Images.SetKeyName(49, "O5_c.png")
        Me.ImageListO.Images.SetKeyName(50, "O6_c.png")
        Me.ImageListO.Images.SetKeyName(51, "O7_c.png")
        Me.ImageListO.Images.SetKeyName(52, "O8_c.png")
        Me.ImageListO.Images.SetKeyName(53, "O9_c.png")
        Me.ImageListO.Images.SetKeyName(54, "O10_c.png")
        Me.ImageListO.Images.SetKeyName(55, "OB0C.png")
        Me.ImageListO.Images.SetKeyName(56, "O1C_C.png")
        Me.ImageListO.Images.SetKeyName(57, "O2C_C.png")
        Me.ImageListO.Images.SetKeyName(58, "O3C_C.png")
        Me.ImageListO.Images.SetKeyName(59, "O4C_C.png")
        Me.ImageListO.Images.SetKeyName(60, "O5C_C.png")
        Me.ImageListO.Images.SetKeyName(61, "O6C_C.png")
        Me.ImageListO.Images.SetKeyName(62, "O7C_C.png")
        Me.ImageListO.Images.SetKeyName(63, "O8C_C.png")
        Me.ImageListO.Images.SetKeyName(64, "O9C_C.png")
        Me.ImageListO.Images.SetKeyName(65, "O10C_C.png")
        '
        'ImageListB
        '
        Me.ImageListB.ImageStream = CType(resources.GetObject("ImageListB.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListB.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListB.Images.SetKeyName(0, "OB0.png")
        Me.ImageListB.Images.SetKeyName(1, "B1.png")
        Me.ImageListB.Images.SetKeyName(2, "B2.png")
        Me.ImageListB.Images.SetKeyName(3, "B3.png")
        Me.ImageListB.Images.SetKeyName(4, "B4.png")
        Me.ImageListB.Images.SetKeyName(5, "B5.png")
        Me.ImageListB.Images.SetKeyName(6, "B6.png")
        Me.ImageListB.Images.SetKeyName(7, "B7.png")
        Me.ImageListB.Images.SetKeyName(8, "B8.png")
        Me.ImageListB.Images.SetKeyName(9, "B9.png")
        Me.ImageListB.Images.SetKeyName(10, "B10.png")
        Me.ImageListB.Images.SetKeyName(11, "B11.png")
        Me.ImageListB.Images.SetKeyName(12, "B12.png")
        Me.ImageListB.Images.SetKeyName(13, "OB0C.png")
        Me.ImageListB.Images.SetKeyName(14, "B1C.png")
        Me.ImageListB.Images.SetKeyName(15, "B2C.png")
        Me.ImageListB.Images.SetKeyName(16, "B3C.png")
        Me.ImageListB.Images.SetKeyName(17, "B4C.png")
        Me.ImageListB.Images.SetKeyName(18, "B5C.png")
        Me.ImageListB.Images.SetKeyName(19, "B6C.png")
        Me.ImageListB.Images.SetKeyName(20, "B7C.png")
        Me.ImageListB.Images.SetKeyName(21, "B8C.png")
        Me.ImageListB.Images.SetKeyName(22, "B9C.png")
        Me.ImageListB.Images.SetKeyName(23, "B10C.png")
        Me.ImageListB.Images.SetKeyName(24, "B11C.png")
        Me.ImageListB.Images.SetKeyName(25, "B12C.png")
        Me.ImageListB.Images.SetKeyName(26, "OB0.png")
        Me.ImageListB.Images.SetKeyName(27, "B1_y.png")
        Me.ImageListB.Images.SetKeyName(28, "B2_y.png")
        Me.ImageListB.Images.SetKeyName(29, "B3_y.png")
        Me.ImageListB.Images.SetKeyName(30, "B4_y.png")
        Me.ImageListB.Images.SetKeyName(31, "B5_y.png")
        Me.ImageListB.Images.SetKeyName(32, "B6_y.png")
        Me.ImageListB.Images.SetKeyName(33, "B7_y.png")
        Me.ImageListB.Images.SetKeyName(34, "B8_y.png")
        Me.ImageListB.Images.SetKeyName(35, "B9_y.png")
        Me.ImageListB.Images.SetKeyName(36, "B10_y.png")
        Me.ImageListB.Images.SetKeyName(37, "B11_y.png")
        Me.ImageListB.Images.SetKeyName(38, "B12_y.png")
        Me.ImageListB.Images.SetKeyName(39, "OB0C.png")
        Me.ImageListB.Images.SetKeyName(40, "B1C.png")
        Me.ImageListB.Images.SetKeyName(41, "B2C.png")
        Me.ImageListB.Images.SetKeyName(42, "B3C.png")
        Me.ImageListB.Images.SetKeyName(43, "B4C.png")
        Me.ImageListB.Images.SetKeyName(44, "B5C.png")
        Me.ImageListB.Images.SetKeyName(45, "B6C.png")
        Me.ImageListB.Images.SetKeyName(46, "B7C.png")
        Me.ImageListB.Images.SetKeyName(47, "B8C.png")
        Me.ImageListB.Images.SetKeyName(48, "B9C.png")
        Me.ImageListB.Images.SetKeyName(49, "B10C.png")
        Me.ImageListB.Images.SetKeyName(50, "B11C.png")
        Me.ImageListB.Images.SetKeyName(51, "B12C.png")
        Me.ImageListB.Images.SetKeyName(52, "OB0C.png")
        Me.ImageListB.Images.SetKeyName(53, "B1_c.png")
        Me.ImageListB.Images.SetKeyName(54, "B2_c.png")
        Me.ImageListB.Images.SetKeyName(55, "B3_c.png")
        Me.ImageListB.Images.SetKeyName(56, "B4_c.png")
        Me.ImageListB.Images.SetKeyName(57, "B5_c.png")
        Me.ImageListB.Images.SetKeyName(58, "B6_c.png")
        Me.ImageListB.Images.SetKeyName(59, "B7_c.png")
        Me.ImageListB.Images.SetKeyName(60, "B8_c.png")
        Me.ImageListB.Images.SetKeyName(61, "B9_c.png")
        Me.ImageListB.Images.SetKeyName(62, "B10_c.png")
        Me.ImageListB.Images.SetKeyName(63, "B11_c.png")
        Me.ImageListB.Images.SetKeyName(64, "B12_c.png")
        Me.ImageListB.Images.SetKeyName(65, "OB0C.png")
        Me.ImageListB.Images.SetKeyName(66, "B1C_C.png")
        Me.ImageListB.Images.SetKeyName(67, "B2C_C.png")
        Me.ImageListB.Images.SetKeyName(68, "B3C_C.png")
        Me.ImageListB.Images.SetKeyName(69, "B4C_C.png")
        Me.ImageListB.Images.SetKeyName(70, "B5C_C.png")
        Me.ImageListB.Images.SetKeyName(71, "B6C_C.png")
        Me.ImageListB.Images.SetKeyName(72, "B7C_C.png")
        Me.ImageListB.Images.SetKeyName(73, "B8C_C.png")
        Me.ImageListB.Images.SetKeyName(74, "B9C_C.png")
        Me.ImageListB.Images.SetKeyName(75, "B10C_C.png")
        Me.ImageListB.Images.SetKeyName(76, "B11C_C.png")
        Me.ImageListB.Images.SetKeyName(77, "B12C_C.png")
        '
        'ImageListGender
        '
        Me.ImageListGender.ImageStream = CType(resources.GetObject("ImageListGender.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListGender.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListGender.Images.SetKeyName(0, "MALE.png")
        Me.ImageListGender.Images.SetKeyName(1, "FEMALE.png")
        Me.ImageListGender.Images.SetKeyName(2, "MALEC.png")
        Me.ImageListGender.Images.SetKeyName(3, "FEMALEC.png")
        '
        'ImageListPhph
        '
        Me.ImageListPhph.ImageStream = CType(resources.GetObject("ImageListPhph.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPhph.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPhph.Images.SetKeyName(0, "phph0.png")
        Me.ImageListPhph.Images.SetKeyName(1, "phph1.png")
        Me.ImageListPhph.Images.SetKeyName(2, "phph2.png")
        Me.ImageListPhph.Images.SetKeyName(3, "phph3.png")
        Me.ImageListPhph.Images.SetKeyName(4, "phph4.png")
        Me.ImageListPhph.Images.SetKeyName(5, "phph5.png")
        Me.ImageListPhph.Images.SetKeyName(6, "phph6.png")
        Me.ImageListPhph.Images.SetKeyName(7, "phph7.png")
        Me.ImageListPhph.Images.SetKeyName(8, "phph8.png")
        Me.ImageListPhph.Images.SetKeyName(9, "phph9.png")
        Me.ImageListPhph.Images.SetKeyName(10, "phph10.png")
        Me.ImageListPhph.Images.SetKeyName(11, "phph11.png")
        Me.ImageListPhph.Images.SetKeyName(12, "phph12.png")
        '
        'ImageListElement
        '
        Me.ImageListElement.ImageStream = CType(resources.GetObject("ImageListElement.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListElement.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListElement.Images.SetKeyName(0, "E0.png")
        Me.ImageListElement.Images.SetKeyName(1, "E1.png")
        Me.ImageListElement.Images.SetKeyName(2, "E2.png")
        Me.ImageListElement.Images.SetKeyName(3, "E3.png")
        Me.ImageListElement.Images.SetKeyName(4, "E4.png")
        '
        'ImageListHO
        '
        Me.ImageListHO.ImageStream = CType(resources.GetObject("ImageListHO.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListHO.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListHO.Images.SetKeyName(0, "OB0.png")
        Me.ImageListHO.Images.SetKeyName(1, "HO1.png")
        Me.ImageListHO.Images.SetKeyName(2, "HO2.png")
        Me.ImageListHO.Images.SetKeyName(3, "HO3.png")
        Me.ImageListHO.Images.SetKeyName(4, "HO4.png")
        Me.ImageListHO.Images.SetKeyName(5, "HO5.png")
        Me.ImageListHO.Images.SetKeyName(6, "HO6.png")
        Me.ImageListHO.Images.SetKeyName(7, "HO7.png")
        Me.ImageListHO.Images.SetKeyName(8, "HO8.png")
        Me.ImageListHO.Images.SetKeyName(9, "HO9.png")
        Me.ImageListHO.Images.SetKeyName(10, "HO10.png")
        Me.ImageListHO.Images.SetKeyName(11, "OB0C.png")
        Me.ImageListHO.Images.SetKeyName(12, "HO1C.png")
        Me.ImageListHO.Images.SetKeyName(13, "HO2C.png")
        Me.ImageListHO.Images.SetKeyName(14, "HO3C.png")
        Me.ImageListHO.Images.SetKeyName(15, "HO4C.png")
        Me.ImageListHO.Images.SetKeyName(16, "HO5C.png")
        Me.ImageListHO.Images.SetKeyName(17, "HO6C.png")
        Me.ImageListHO.Images.SetKeyName(18, "HO7C.png")
        Me.ImageListHO.Images.SetKeyName(19, "HO8C.png")
        Me.ImageListHO.Images.SetKeyName(20, "HO9C.png")
        Me.ImageListHO.Images.SetKeyName(21, "HO10C.png")
        '
        'ImageListHB
        '
        Me.ImageListHB.ImageStream = CType(resources.GetObject("ImageListHB.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListHB.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListHB.Images.SetKeyName(0, "OB0.png")
        Me.ImageListHB.Images.SetKeyName(1, "HB1.png")
        Me.ImageListHB.Images.SetKeyName(2, "HB2.png")
        Me.ImageListHB.Images.SetKeyName(3, "HB3.png")
        Me.ImageListHB.Images.SetKeyName(4, "HB4.png")
        Me.ImageListHB.Images.SetKeyName(5, "HB5.png")
        Me.ImageListHB.Images.SetKeyName(6, "HB6.png")
        Me.ImageListHB.Images.SetKeyName(7, "HB7.png")
        Me.ImageListHB.Images.SetKeyName(8, "HB8.png")
        Me.ImageListHB.Images.SetKeyName(9, "HB9.png")
        Me.ImageListHB.Images.SetKeyName(10, "HB10.png")
        Me.ImageListHB.Images.SetKeyName(11, "HB11.png")
        Me.ImageListHB.Images.SetKeyName(12, "HB12.png")
        Me.ImageListHB.Images.SetKeyName(13, "OB0C.png")
        Me.ImageListHB.Images.SetKeyName(14, "HB1C.png")
        Me.ImageListHB.Images.SetKeyName(15, "HB2C.png")
        Me.ImageListHB.Images.SetKeyName(16, "HB3C.png")
        Me.ImageListHB.Images.SetKeyName(17, "HB4C.png")
        Me.ImageListHB.Images.SetKeyName(18, "HB5C.png")
        Me.ImageListHB.Images.SetKeyName(19, "HB6C.png")
        Me.ImageListHB.Images.SetKeyName(20, "HB7C.png")
        Me.ImageListHB.Images.SetKeyName(21, "HB8C.png")
        Me.ImageListHB.Images.SetKeyName(22, "HB9C.png")
        Me.ImageListHB.Images.SetKeyName(23, "HB10C.png")
        Me.ImageListHB.Images.SetKeyName(24, "HB11C.png")
        Me.ImageListHB.Images.SetKeyName(25, "HB12C.png")
        '
        'TimerHideDestinyDisplayClose
        '
        Me.TimerHideDestinyDisplayClose.Interval = 5000
        '
        'PictureBoxListViewNameView
        '
        Me.PictureBoxListViewNameView.Location = New System.Drawing.Point(36, 14)
        Me.PictureBoxListViewNameView.Name = "PictureBoxListViewNameView"
        Me.PictureBoxListViewNameView.Size = New System.Drawing.Size(51, 51)
        Me.PictureBoxListViewNameView.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxListViewNameView.TabIndex = 9
        Me.PictureBoxListViewNameView.TabStop = False
        Me.ToolTipDestiny.SetToolTip(Me.PictureBoxListViewNameView, "View")
        '
        'ImageListBalance
        '
        Me.ImageListBalance.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.ImageListBalance.ImageSize = New System.Drawing.Size(230, 172)

    End Sub

End Class
