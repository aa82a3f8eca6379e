Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        Me.ImageListBalance.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList5e
        '
        Me.ImageList5e.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.ImageList5e.ImageSize = New System.Drawing.Size(235, 227)
        Me.ImageList5e.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageListThermometer
        '
        Me.ImageListThermometer.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.ImageListThermometer.ImageSize = New System.Drawing.Size(90, 192)
        Me.ImageListThermometer.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageListElementC
        '
        Me.ImageListElementC.ImageStream = CType(resources.GetObject("ImageListElementC.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListElementC.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListElementC.Images.SetKeyName(0, "ground.png")
        Me.ImageListElementC.Images.SetKeyName(1, "gold.png")
        Me.ImageListElementC.Images.SetKeyName(2, "water.png")
        Me.ImageListElementC.Images.SetKeyName(3, "wood.png")
        Me.ImageListElementC.Images.SetKeyName(4, "fire.png")
        '
        'ImageListKhwy
        '
        Me.ImageListKhwy.ImageStream = CType(resources.GetObject("ImageListKhwy.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListKhwy.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListKhwy.Images.SetKeyName(0, "OB0.png")
        Me.ImageListKhwy.Images.SetKeyName(1, "khwy1.png")
        Me.ImageListKhwy.Images.SetKeyName(2, "khwy2.png")
        Me.ImageListKhwy.Images.SetKeyName(3, "khwy3.png")
        Me.ImageListKhwy.Images.SetKeyName(4, "khwy4.png")
        Me.ImageListKhwy.Images.SetKeyName(5, "OB0.png")
        Me.ImageListKhwy.Images.SetKeyName(6, "khwy6.png")
        Me.ImageListKhwy.Images.SetKeyName(7, "khwy7.png")
        Me.ImageListKhwy.Images.SetKeyName(8, "khwy8.png")
        Me.ImageListKhwy.Images.SetKeyName(9, "khwy9.png")
        '
        'ImageListCphph
        '
        Me.ImageListCphph.ImageStream = CType(resources.GetObject("ImageListCphph.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListCphph.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListCphph.Images.SetKeyName(0, "phph0.png")
        Me.ImageListCphph.Images.SetKeyName(1, "cphph1.png")
        Me.ImageListCphph.Images.SetKeyName(2, "cphph2.png")
        Me.ImageListCphph.Images.SetKeyName(3, "cphph3.png")
        Me.ImageListCphph.Images.SetKeyName(4, "cphph4.png")
        Me.ImageListCphph.Images.SetKeyName(5, "cphph5.png")
        Me.ImageListCphph.Images.SetKeyName(6, "cphph6.png")
        Me.ImageListCphph.Images.SetKeyName(7, "cphph7.png")
        Me.ImageListCphph.Images.SetKeyName(8, "cphph8.png")
        Me.ImageListCphph.Images.SetKeyName(9, "cphph9.png")
        Me.ImageListCphph.Images.SetKeyName(10, "cphph10.png")
        Me.ImageListCphph.Images.SetKeyName(11, "cphph11.png")
        Me.ImageListCphph.Images.SetKeyName(12, "cphph12.png")
        '
        'ImageListKenthHoraSastrRight
        '
        Me.ImageListKenthHoraSastrRight.ImageStream = CType(resources.GetObject("ImageListKenthHoraSastrRight.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListKenthHoraSastrRight.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListKenthHoraSastrRight.Images.SetKeyName(0, "OB0.png")
        Me.ImageListKenthHoraSastrRight.Images.SetKeyName(1, "Push-Pin-Right-Pink-icon.png")
        '
        'ImageListKenthHoraSastrSign
        '
        Me.ImageListKenthHoraSastrSign.ImageStream = CType(resources.GetObject("ImageListKenthHoraSastrSign.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListKenthHoraSastrSign.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListKenthHoraSastrSign.Images.SetKeyName(0, "OB0.png")
        Me.ImageListKenthHoraSastrSign.Images.SetKeyName(1, "up.png")
        Me.ImageListKenthHoraSastrSign.Images.SetKeyName(2, "down.png")
        Me.ImageListKenthHoraSastrSign.Images.SetKeyName(3, "exclamation.png")
        '
        'PanelName
        '
        Me.PanelName.Controls.Add(Me.ListViewName)
        Me.PanelName.Controls.Add(Me.PanelNameBottom)
        Me.PanelName.Controls.Add(Me.PanelNameTop)
        Me.PanelName.Location = New System.Drawing.Point(15, 2148)
        Me.PanelName.Name = "PanelName"
        Me.PanelName.Size = New System.Drawing.Size(1101, 600)
        Me.PanelName.TabIndex = 5
        Me.PanelName.Visible = False
        '
        'ListViewName
        '
        Me.ListViewName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewName.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListViewName.HideSelection = False
        Me.ListViewName.LargeImageList = Me.ImageListViewName
        Me.ListViewName.Location = New System.Drawing.Point(0, 75)
        Me.ListViewName.MultiSelect = False
        Me.ListViewName.Name = "ListViewName"
        Me.ListViewName.Size = New System.Drawing.Size(1101, 362)
        Me.ListViewName.SmallImageList = Me.ImageListViewNameSmall
        Me.ListViewName.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListViewName.TabIndex = 9
        Me.ListViewName.UseCompatibleStateImageBehavior = False
        Me.ListViewName.View = System.Windows.Forms.View.Tile
        '
        'ImageListViewName
        '
        Me.ImageListViewName.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.ImageListViewName.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImageListViewName.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageListViewNameSmall
        '
        Me.ImageListViewNameSmall.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.ImageListViewNameSmall.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageListViewNameSmall.TransparentColor = System.Drawing.Color.Transparent
        '
        'PanelNameBottom
        '
        Me.PanelNameBottom.BackColor = System.Drawing.Color.Transparent
        Me.PanelNameBottom.Controls.Add(Me.ButtonSelectName)
        Me.PanelNameBottom.Controls.Add(Me.ButtonCencelName)
        Me.PanelNameBottom.Controls.Add(Me.ButtonDeleteName)
        Me.PanelNameBottom.Controls.Add(Me.ButtonDeleteFileName)
        Me.PanelNameBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelNameBottom.Location = New System.Drawing.Point(0, 437)
        Me.PanelNameBottom.Name = "PanelNameBottom"
        Me.PanelNameBottom.Size = New System.Drawing.Size(1101, 163)
        Me.PanelNameBottom.TabIndex = 8
        '
        'ButtonSelectName
        '
        Me.ButtonSelectName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSelectName.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonSelectName.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonSelectName.Location = New System.Drawing.Point(36, 29)
        Me.ButtonSelectName.Name = "ButtonSelectName"
        Me.ButtonSelectName.Size = New System.Drawing.Size(155, 105)
        Me.ButtonSelectName.TabIndex = 1
        Me.ButtonSelectName.Text = "เลือกผูกดวง"
        Me.ButtonSelectName.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonSelectName.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonSelectName.UseVisualStyleBackColor = True
        '
        'ButtonCencelName
        '
        Me.ButtonCencelName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCencelName.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonCencelName.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonCencelName.Location = New System.Drawing.Point(525, 29)
        Me.ButtonCencelName.Name = "ButtonCencelName"
        Me.ButtonCencelName.Size = New System.Drawing.Size(155, 105)
        Me.ButtonCencelName.TabIndex = 2
        Me.ButtonCencelName.Text = "ยกเลิก"
        Me.ButtonCencelName.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonCencelName.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonCencelName.UseVisualStyleBackColor = True
        '
        'ButtonDeleteName
        '
        Me.ButtonDeleteName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteName.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonDeleteName.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonDeleteName.Location = New System.Drawing.Point(199, 29)
        Me.ButtonDeleteName.Name = "ButtonDeleteName"
        Me.ButtonDeleteName.Size = New System.Drawing.Size(155, 105)
        Me.ButtonDeleteName.TabIndex = 3
        Me.ButtonDeleteName.Text = "ลบข้อมูล"
        Me.ButtonDeleteName.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonDeleteName.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonDeleteName.UseVisualStyleBackColor = True
        '
        'ButtonDeleteFileName
        '
        Me.ButtonDeleteFileName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteFileName.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonDeleteFileName.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonDeleteFileName.Location = New System.Drawing.Point(362, 29)
        Me.ButtonDeleteFileName.Name = "ButtonDeleteFileName"
        Me.ButtonDeleteFileName.Size = New System.Drawing.Size(155, 105)
        Me.ButtonDeleteFileName.TabIndex = 4
        Me.ButtonDeleteFileName.Text = "ลบทั้งหมด"
        Me.ButtonDeleteFileName.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonDeleteFileName.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonDeleteFileName.UseVisualStyleBackColor = True
        '
        'PanelNameTop
        '
        Me.PanelNameTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelNameTop.Controls.Add(Me.PanelTextBoxSearchName)
        Me.PanelNameTop.Controls.Add(Me.PictureBoxListViewNameView)
        Me.PanelNameTop.Controls.Add(Me.ButtonSearchName)
        Me.PanelNameTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelNameTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelNameTop.Name = "PanelNameTop"
        Me.PanelNameTop.Size = New System.Drawing.Size(1101, 75)
        Me.PanelNameTop.TabIndex = 7
        '
        'PanelTextBoxSearchName
        '
        Me.PanelTextBoxSearchName.BackColor = System.Drawing.Color.White
        Me.PanelTextBoxSearchName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelTextBoxSearchName.Controls.Add(Me.TextBoxSearchName)
        Me.PanelTextBoxSearchName.Location = New System.Drawing.Point(98, 14)
        Me.PanelTextBoxSearchName.Name = "PanelTextBoxSearchName"
        Me.PanelTextBoxSearchName.Size = New System.Drawing.Size(285, 51)
        Me.PanelTextBoxSearchName.TabIndex = 11
        '
        'TextBoxSearchName
        '
        Me.TextBoxSearchName.BackColor = System.Drawing.Color.White
        Me.TextBoxSearchName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSearchName.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxSearchName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBoxSearchName.Location = New System.Drawing.Point(14, 7)
        Me.TextBoxSearchName.Name = "TextBoxSearchName"
        Me.TextBoxSearchName.Size = New System.Drawing.Size(253, 33)
        Me.TextBoxSearchName.TabIndex = 6
        '
        'ButtonSearchName
        '
        Me.ButtonSearchName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSearchName.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonSearchName.Location = New System.Drawing.Point(394, 11)
        Me.ButtonSearchName.Name = "ButtonSearchName"
        Me.ButtonSearchName.Size = New System.Drawing.Size(131, 56)
        Me.ButtonSearchName.TabIndex = 7
        Me.ButtonSearchName.Text = "ค้นหา"
        Me.ButtonSearchName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonSearchName.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonSearchName.UseVisualStyleBackColor = True
        '
        'TimerEnablePrint
        '
        Me.TimerEnablePrint.Interval = 8000
        '
        'TimerQuickPrint
        '
        Me.TimerQuickPrint.Interval = 8000
        '
        'TimerSaveMemo
        '
        Me.TimerSaveMemo.Interval = 1500
        '
        'TimerSavePrintImageDestiny
        '
        Me.TimerSavePrintImageDestiny.Interval = 1000
        '
        'ButtonQimenOnline
        '
        Me.ButtonQimenOnline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQimenOnline.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonQimenOnline.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonQimenOnline.Location = New System.Drawing.Point(690, 124)
        Me.ButtonQimenOnline.Name = "ButtonQimenOnline"
        Me.ButtonQimenOnline.Size = New System.Drawing.Size(36, 36)
        Me.ButtonQimenOnline.TabIndex = 696
        Me.ButtonQimenOnline.Text = "🌐"
        Me.ToolTipDestiny.SetToolTip(Me.ButtonQimenOnline, "Qimen Destiny Online")
        Me.ButtonQimenOnline.UseVisualStyleBackColor = True
        '
        'FormDestiny
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1218, 750)
        Me.Controls.Add(Me.PanelName)
        Me.Controls.Add(Me.PanelDestinyDisplay)
        Me.Controls.Add(Me.PanelVariables)
        Me.Controls.Add(Me.PanelInput)
        Me.Controls.Add(Me.PanelInputMode)
        Me.Controls.Add(Me.PanelLogo)
        Me.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormDestiny"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Destiny"
        Me.PanelLogo.ResumeLayout(False)
        Me.PanelLogo.PerformLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelInputMode.ResumeLayout(False)
        Me.PanelInputMode.PerformLayout()
        Me.PanelInput.ResumeLayout(False)
        Me.PanelControlInput.ResumeLayout(False)
        Me.PanelControlInput.PerformLayout()
        Me.PanelCountElements.ResumeLayout(False)
        Me.PanelCountElements.PerformLayout()
        CType(Me.PictureBoxLeaHeaPhak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCopyRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRichMode.ResumeLayout(False)
        Me.PanelRichMode.PerformLayout()
        CType(Me.PictureBoxConceptionTouchAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTimeTouchAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxYearTouchAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMonthTouchAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDayTouchAction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelClassicMode.ResumeLayout(False)
        Me.PanelClassicMode.PerformLayout()
        Me.PanelLeuxkPHHruxKH.ResumeLayout(False)
        Me.PanelLeuxkPHHruxKH.PerformLayout()
        Me.PanelVariables.ResumeLayout(False)
        Me.FlowLayoutPanelVariables.ResumeLayout(False)
        Me.FlowLayoutPanelVariables.PerformLayout()
        Me.PanelDestinyDisplay.ResumeLayout(False)
        Me.TabControlDisplayDestiny.ResumeLayout(False)
        Me.TabPageDestiny.ResumeLayout(False)
        Me.TabPageDestiny.PerformLayout()
        Me.TabControlMainDestinyDisplay.ResumeLayout(False)
        Me.TabPageKalang5Thatu.ResumeLayout(False)
        Me.PanelKalang5Thatu.ResumeLayout(False)
        Me.PanelKalang5Thatu.PerformLayout()
        Me.PanelValueAdj.ResumeLayout(False)
        Me.PanelValueAdj.PerformLayout()
        CType(Me.PictureBoxKalang5ThatuRasriBonYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriBonMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriBonWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriBonYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriLangMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriBonMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriLangTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriLangYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriBonDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriLangDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriLangWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriBonTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriLangMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKalang5ThatuRasriLangYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAnalyzeDestinyIdea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5e, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxElementMeaning5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxElementMeaning4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxElementMeaning3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxElementMeaning2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxElementMeaning1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxThermometer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageQimenDunjia.ResumeLayout(False)
        Me.PanelQimenDunJia.ResumeLayout(False)
        Me.PanelWebBrowserQimenDunjia.ResumeLayout(False)
        Me.TabPageWikheraahDwngBeuxngtn.ResumeLayout(False)
        Me.PanelWikheraahDwngBeuxngtn.ResumeLayout(False)
        Me.PanelWikheraahDwngBeuxngtn.PerformLayout()
        CType(Me.PictureBoxWikheraahDwngRasriBonYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriBonMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriBonWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriBonYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriLangMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriBonMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriLangTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriLangYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriBonDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriLangDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriLangWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriBonTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriLangMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWikheraahDwngRasriLangYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPredictedToHaveChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDithi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriLuk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageKenthHoraSastr.ResumeLayout(False)
        Me.PanelKenthHoraSastr.ResumeLayout(False)
        Me.TabControlKenthHoraSastr.ResumeLayout(False)
        Me.TabPageKenthHoraSastrTable.ResumeLayout(False)
        Me.PanelKenthHoraSastrTable.ResumeLayout(False)
        Me.PanelKenthHoraSastrTable.PerformLayout()
        Me.PanelKenthHoraSastrTable2.ResumeLayout(False)
        Me.PanelKenthHoraSastrTable2.PerformLayout()
        CType(Me.PictureBoxXangXeiymSawaMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXangXeiymSawaYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXangXeiymSawaWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXangXeiymSawaYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXangXeiymSawaMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXangXeiymSawaDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXangXeiymSawaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekTTSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekDDSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekMMSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekYYSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekWaiJornSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekYearJornSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekMonthJornSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHengRasriTTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSumKeyTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabXakTiPiTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSumKeyDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabXakTiPiDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSumKeyMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabXakTiPiMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSumKeyYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabXakTiPiYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSumKeyWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabXakTiPiWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSumKeyYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabXakTiPiYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSumKeyMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabXakTiPiMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabLengTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabLengDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabLengMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabLengYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHengRasriMonthJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabLengWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabLengYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhawRasriMonthJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCabLengMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyKangTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHiRasriMonthJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLakSiwTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHengRasriYearJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKimSingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhawRasriYearJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyKangDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHiRasriYearJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLakSiwDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHengRasriWaiJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKimSingDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhawRasriWaiJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyKangMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHiRasriWaiJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLakSiwMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHengRasriYYLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKimSingMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhawRasriYYLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyKangYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHiRasriYYLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLakSiwYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHengRasriMMLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKimSingYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhawRasriMMLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyKangWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHiRasriMMLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLakSiwWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHengRasriDDLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKimSingWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhawRasriDDLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyKangYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHiRasriDDLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLakSiwYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhawRasriTTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKimSingYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHiRasriTTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyKangMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhumKhlangMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLakSiwMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLkSingMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKimSingMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBungChangMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTengSiangTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhumKhlangYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxJingSingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLkSingYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTengSiangDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBungChangYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxJingSingDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhumKhlangWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTengSiangMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLkSingWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxJingSingMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBungChangWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTengSiangYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhumKhlangYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxJingSingYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLkSingYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTengSiangWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBungChangYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxJingSingWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhumKhlangMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTengSiangYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLkSingMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxJingSingYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBungChangMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTengSiangMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhumKhlangDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxJingSingMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLkSingDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBungChangDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhumKhlangTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLkSingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBungChangTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHakTingMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKawSawaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXeiYabeMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKowSingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHakTingYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhngBwngTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKawSawaDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXeiYabeYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKowSingDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHakTingWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhngBwngDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKawSawaMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXeiYabeWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKowSingMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHakTingYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhngBwngMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKawSawaYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXeiYabeYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKowSingYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHakTingMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhngBwngYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKawSawaWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXeiYabeMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKowSingWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHakTingDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhngBwngWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKawSawaYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXeiYabeDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKowSingYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHakTingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhngBwngYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKawSawaMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXeiYabeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKowSingMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCeiYngchaeMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhngBwngMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHawKiMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKudNungTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxThxHwyMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNgoyTekTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCeiYngchaeYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHawKiYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKudNungDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxThxHwyYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNgoyTekDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCeiYngchaeWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHawKiWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKudNungMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxThxHwyWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNgoyTekMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCeiYngchaeYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHawKiYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKudNungYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxThxHwyYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNgoyTekYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCeiYngchaeMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHawKiMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKudNungWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxThxHwyMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNgoyTekWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCeiYngchaeDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHawKiDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKudNungYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxThxHwyDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNgoyTekYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCeiYngchaeTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHawKiTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKudNungMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxThxHwyTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNgoyTekMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTianTekMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelKenthHoraSastrTable1.ResumeLayout(False)
        Me.PanelKenthHoraSastrTable1.PerformLayout()
        CType(Me.PictureBoxCriterionAstrologyRasriYYBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriMMBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriDDBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriTTBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriYYLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriMMLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriDDLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriWaiJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriTTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriYearJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriMonthJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriMonthJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriYearJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCriterionAstrologyRasriWaiJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageKenthHoraSastrList.ResumeLayout(False)
        Me.PanelKenthHoraSastrList.ResumeLayout(False)
        Me.PanelKenthHoraSastrList.PerformLayout()
        CType(Me.PictureBoxMark15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMark1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriKhumKhlang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriKawSawa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriXangXeiymSawa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriKowSing2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriTianTek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriThiseasiw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriXeiYabe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriPhawngwy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriKawSawa1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriHakTing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriKowSing1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriNgoyTek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriXeiYabe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriBungChang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriCeiYngchae1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriLkSing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriCeiYngchae2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriKhngBwng2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriKhngBwng1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriHawKi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriKudNung2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriKudNung1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriHawKi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriThxHwy2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRasriThxHwy1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageHoraSastrBookCalendar.ResumeLayout(False)
        Me.PanelBookCalendar.ResumeLayout(False)
        Me.PanelBookCalendar.PerformLayout()
        CType(Me.PictureBoxBookCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageCheiyngSae.ResumeLayout(False)
        Me.PanelCheiyngSae.ResumeLayout(False)
        Me.PanelCheiyngSae.PerformLayout()
        CType(Me.PictureBoxBthBathPhphYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriYYBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBthBathPhphMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriMMBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBthBathPhphDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriDDBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBthBathPhphTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCheiyngSaeThanWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCheiyngSaeThanYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriTTBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCheiyngSaeThanTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBthBathPhphMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCheiyngSaeThanDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCheiyngSaeThanMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriYYLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCheiyngSaeThanMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBthBathPhphYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCheiyngSaeThanYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriYearJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriMMLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriMonthJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBthBathPhphWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriWaiJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriWaiJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriMonthJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriDDLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriTTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPhphRasriYearJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageKhwamHmayKhxngThatu.ResumeLayout(False)
        Me.TabPageKhwamHmayKhxngThatu.PerformLayout()
        Me.PanelKhwamHmayKhxngThatu.ResumeLayout(False)
        Me.PanelKhwamHmayKhxngThatu.PerformLayout()
        CType(Me.PictureBoxTheiyngXuy3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHuman, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTheiyngXuy2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTheiyngXuy1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayYYBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayMMBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayDDBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayTTBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayPTBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayLNBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayLSBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayYYLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayMMLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayDDLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayTTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayLNLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayPTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayYearJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayLSLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayLNJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayWaiJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayMonthJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayWaiJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayYearJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayLNJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRaSiKabRangKayMonthJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRlakKenthPheimTeim.ResumeLayout(False)
        Me.PanelNabXim_Khwy.ResumeLayout(False)
        Me.PanelNabXim_Khwy.PerformLayout()
        CType(Me.PictureBoxCabChing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriYearJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyMonthJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyTTBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimElementYY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriMonthJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriWaiJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyYearJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriYYBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyDDBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimElementMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyWaiJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriMonthJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyWaiJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriMMBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyMMBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimElementDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriTTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyYearJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriYearJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyYYLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriDDBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyYYBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimElementTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriDDLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyMonthJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriWaiJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyMMLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriTTBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimElementWaiJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimElementMonthJorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriMMLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyTTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKhwyDDLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimRasriYYLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNabXimElementYearJorn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMemo.ResumeLayout(False)
        Me.TabPageMemo.PerformLayout()
        Me.PanelControlMemo2.ResumeLayout(False)
        Me.PanelControlMemo1.ResumeLayout(False)
        Me.PanelControlMemo1.PerformLayout()
        CType(Me.NumericUpDownMonthEvent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownYearEvent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoMonthJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoMonthJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoLNBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoLSLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoPTBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoPTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoLSBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoLNLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoYearJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoLNJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoWaiJornBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoYYBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoLNJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoMMBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoTTLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoYearJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoDDBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoDDLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoWaiJornLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoTTBon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoMMLang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMemoYYLang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMainDestinyDisplay.ResumeLayout(False)
        Me.PanelDestinyDisplay8.ResumeLayout(False)
        Me.PanelDestinyDisplay7.ResumeLayout(False)
        Me.PanelDestinyDisplay7.PerformLayout()
        CType(Me.PictureBoxDestinyDisplay7Close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAllRasriYearJornBon10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAllRasriYearJornLang51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAllRasriYearJornBon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAllRasriYearJornLang50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAllRasriYearJornLang1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAllRasriYearJornLang52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAllRasriYearJornBon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAllRasriYearJornLang40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAllRasriYearJornLang2, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
