Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        Me.PictureBoxRaSriWaiJornLang4.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang4.TabIndex = 264
        Me.PictureBoxRaSriWaiJornLang4.TabStop = False
        Me.PictureBoxRaSriWaiJornBon6.Location = New System.Drawing.Point(204, 43)
        Me.PictureBoxRaSriWaiJornBon6.Name = "PictureBoxRaSriWaiJornBon6"
        Me.PictureBoxRaSriWaiJornBon6.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon6.TabIndex = 269
        Me.PictureBoxRaSriWaiJornBon6.TabStop = False
        Me.PictureBoxPhphRaSriWaiJornLang4.Location = New System.Drawing.Point(291, 106)
        Me.PictureBoxPhphRaSriWaiJornLang4.Name = "PictureBoxPhphRaSriWaiJornLang4"
        Me.PictureBoxPhphRaSriWaiJornLang4.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang4.TabIndex = 265
        Me.PictureBoxPhphRaSriWaiJornLang4.TabStop = False
        Me.PictureBoxPhphRaSriWaiJornLang5.Location = New System.Drawing.Point(246, 106)
        Me.PictureBoxPhphRaSriWaiJornLang5.Name = "PictureBoxPhphRaSriWaiJornLang5"
        Me.PictureBoxPhphRaSriWaiJornLang5.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphRaSriWaiJornLang5.TabIndex = 268
        Me.PictureBoxPhphRaSriWaiJornLang5.TabStop = False
        Me.PictureBoxRaSriWaiJornBon5.Location = New System.Drawing.Point(249, 43)
        Me.PictureBoxRaSriWaiJornBon5.Name = "PictureBoxRaSriWaiJornBon5"
        Me.PictureBoxRaSriWaiJornBon5.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornBon5.TabIndex = 266
        Me.PictureBoxRaSriWaiJornBon5.TabStop = False
        Me.PictureBoxRaSriWaiJornLang5.Location = New System.Drawing.Point(249, 75)
        Me.PictureBoxRaSriWaiJornLang5.Name = "PictureBoxRaSriWaiJornLang5"
        Me.PictureBoxRaSriWaiJornLang5.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRaSriWaiJornLang5.TabIndex = 267
        Me.PictureBoxRaSriWaiJornLang5.TabStop = False
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShapeKhumKhlang, Me.RectangleShapeShowRasriLuk, Me.RectangleShapeRaSriWaiJornBon10, Me.RectangleShapeRaSriWaiJornLang10, Me.RectangleShapeRaSriWaiJornLang1, Me.RectangleShapeRaSriWaiJornLang2, Me.RectangleShapeRaSriWaiJornLang3, Me.RectangleShapeRaSriWaiJornLang4, Me.RectangleShapeRaSriWaiJornLang5, Me.RectangleShapeRaSriWaiJornLang6, Me.RectangleShapeRaSriWaiJornLang7, Me.RectangleShapeRaSriWaiJornLang8, Me.RectangleShapeRaSriWaiJornLang9, Me.RectangleShapeRaSriWaiJornBon9, Me.RectangleShapeRaSriWaiJornBon8, Me.RectangleShapeRaSriWaiJornBon7, Me.RectangleShapeRaSriWaiJornBon6, Me.RectangleShapeRaSriWaiJornBon5, Me.RectangleShapeRaSriWaiJornBon4, Me.RectangleShapeRaSriWaiJornBon3, Me.RectangleShapeRaSriWaiJornBon2, Me.RectangleShapeRaSriWaiJornBon1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(40, 40)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        Me.RectangleShapeKhumKhlang.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeKhumKhlang.Location = New System.Drawing.Point(545, 40)
        Me.RectangleShapeKhumKhlang.Name = "RectangleShapeKhumKhlang"
        Me.RectangleShapeKhumKhlang.Size = New System.Drawing.Size(43, 112)
        Me.RectangleShapeShowRasriLuk.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeShowRasriLuk.Location = New System.Drawing.Point(619, 1)
        Me.RectangleShapeShowRasriLuk.Name = "RectangleShapeShowRasriLuk"
        Me.RectangleShapeShowRasriLuk.Size = New System.Drawing.Size(43, 151)
        Me.RectangleShapeRaSriWaiJornBon10.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon10.Location = New System.Drawing.Point(16, 1)
        Me.RectangleShapeRaSriWaiJornBon10.Name = "RectangleShapeRaSriWaiJornBon10"
        Me.RectangleShapeRaSriWaiJornBon10.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon10.Visible = False
        Me.RectangleShapeRaSriWaiJornLang10.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang10.Location = New System.Drawing.Point(16, 72)
        Me.RectangleShapeRaSriWaiJornLang10.Name = "RectangleShapeRaSriWaiJornLang10"
        Me.RectangleShapeRaSriWaiJornLang10.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang10.Visible = False
        Me.RectangleShapeRaSriWaiJornLang1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang1.Location = New System.Drawing.Point(421, 72)
        Me.RectangleShapeRaSriWaiJornLang1.Name = "RectangleShapeRaSriWaiJornLang1"
        Me.RectangleShapeRaSriWaiJornLang1.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang1.Visible = False
        Me.RectangleShapeRaSriWaiJornLang2.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang2.Location = New System.Drawing.Point(376, 72)
        Me.RectangleShapeRaSriWaiJornLang2.Name = "RectangleShapeRaSriWaiJornLang2"
        Me.RectangleShapeRaSriWaiJornLang2.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang2.Visible = False
        Me.RectangleShapeRaSriWaiJornLang3.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang3.Location = New System.Drawing.Point(331, 72)
        Me.RectangleShapeRaSriWaiJornLang3.Name = "RectangleShapeRaSriWaiJornLang3"
        Me.RectangleShapeRaSriWaiJornLang3.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang3.Visible = False
        Me.RectangleShapeRaSriWaiJornLang4.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang4.Location = New System.Drawing.Point(286, 72)
        Me.RectangleShapeRaSriWaiJornLang4.Name = "RectangleShapeRaSriWaiJornLang4"
        Me.RectangleShapeRaSriWaiJornLang4.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang4.Visible = False
        Me.RectangleShapeRaSriWaiJornLang5.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang5.Location = New System.Drawing.Point(241, 72)
        Me.RectangleShapeRaSriWaiJornLang5.Name = "RectangleShapeRaSriWaiJornLang5"
        Me.RectangleShapeRaSriWaiJornLang5.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang5.Visible = False
        Me.RectangleShapeRaSriWaiJornLang6.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang6.Location = New System.Drawing.Point(196, 72)
        Me.RectangleShapeRaSriWaiJornLang6.Name = "RectangleShapeRaSriWaiJornLang6"
        Me.RectangleShapeRaSriWaiJornLang6.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang6.Visible = False
        Me.RectangleShapeRaSriWaiJornLang7.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang7.Location = New System.Drawing.Point(151, 72)
        Me.RectangleShapeRaSriWaiJornLang7.Name = "RectangleShapeRaSriWaiJornLang7"
        Me.RectangleShapeRaSriWaiJornLang7.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang7.Visible = False
        Me.RectangleShapeRaSriWaiJornLang8.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang8.Location = New System.Drawing.Point(106, 72)
        Me.RectangleShapeRaSriWaiJornLang8.Name = "RectangleShapeRaSriWaiJornLang8"
        Me.RectangleShapeRaSriWaiJornLang8.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang8.Visible = False
        Me.RectangleShapeRaSriWaiJornLang9.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornLang9.Location = New System.Drawing.Point(61, 72)
        Me.RectangleShapeRaSriWaiJornLang9.Name = "RectangleShapeRaSriWaiJornLang9"
        Me.RectangleShapeRaSriWaiJornLang9.Size = New System.Drawing.Size(41, 90)
        Me.RectangleShapeRaSriWaiJornLang9.Visible = False
        Me.RectangleShapeRaSriWaiJornBon9.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon9.Location = New System.Drawing.Point(61, 1)
        Me.RectangleShapeRaSriWaiJornBon9.Name = "RectangleShapeRaSriWaiJornBon9"
        Me.RectangleShapeRaSriWaiJornBon9.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon9.Visible = False
        Me.RectangleShapeRaSriWaiJornBon8.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon8.Location = New System.Drawing.Point(106, 1)
        Me.RectangleShapeRaSriWaiJornBon8.Name = "RectangleShapeRaSriWaiJornBon8"
        Me.RectangleShapeRaSriWaiJornBon8.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon8.Visible = False
        Me.RectangleShapeRaSriWaiJornBon7.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon7.Location = New System.Drawing.Point(151, 1)
        Me.RectangleShapeRaSriWaiJornBon7.Name = "RectangleShapeRaSriWaiJornBon7"
        Me.RectangleShapeRaSriWaiJornBon7.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon7.Visible = False
        Me.RectangleShapeRaSriWaiJornBon6.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon6.Location = New System.Drawing.Point(196, 1)
        Me.RectangleShapeRaSriWaiJornBon6.Name = "RectangleShapeRaSriWaiJornBon6"
        Me.RectangleShapeRaSriWaiJornBon6.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon6.Visible = False
        Me.RectangleShapeRaSriWaiJornBon5.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon5.Location = New System.Drawing.Point(241, 1)
        Me.RectangleShapeRaSriWaiJornBon5.Name = "RectangleShapeRaSriWaiJornBon5"
        Me.RectangleShapeRaSriWaiJornBon5.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon5.Visible = False
        Me.RectangleShapeRaSriWaiJornBon4.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon4.Location = New System.Drawing.Point(286, 1)
        Me.RectangleShapeRaSriWaiJornBon4.Name = "RectangleShapeRaSriWaiJornBon4"
        Me.RectangleShapeRaSriWaiJornBon4.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon4.Visible = False
        Me.RectangleShapeRaSriWaiJornBon3.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon3.Location = New System.Drawing.Point(331, 1)
        Me.RectangleShapeRaSriWaiJornBon3.Name = "RectangleShapeRaSriWaiJornBon3"
        Me.RectangleShapeRaSriWaiJornBon3.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon3.Visible = False
        Me.RectangleShapeRaSriWaiJornBon2.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon2.Location = New System.Drawing.Point(376, 1)
        Me.RectangleShapeRaSriWaiJornBon2.Name = "RectangleShapeRaSriWaiJornBon2"
        Me.RectangleShapeRaSriWaiJornBon2.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon2.Visible = False
        Me.RectangleShapeRaSriWaiJornBon1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShapeRaSriWaiJornBon1.Location = New System.Drawing.Point(421, 1)
        Me.RectangleShapeRaSriWaiJornBon1.Name = "RectangleShapeRaSriWaiJornBon1"
        Me.RectangleShapeRaSriWaiJornBon1.Size = New System.Drawing.Size(41, 70)
        Me.RectangleShapeRaSriWaiJornBon1.Visible = False
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxNearRaSriPTLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxNearRaSriPTBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxChngYYMM)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxDestinyDisplay2Close)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxChngDDTT)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelDiffFastival)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxChngMMDD)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelErrorToBeBorn)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelFarFastival)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriLSBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxMaleFemale)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriLNBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang43)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriLNLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang42)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriPTBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang41)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriPTLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang33)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriLSLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang32)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriLSBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang31)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriDDBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang23)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriDDLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang22)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriTTLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang21)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriTTBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang13)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriMMBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang12)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriMMLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasibnfaengnirasrilang11)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriYYBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxPhphYY)
        Me.PanelDestinyDisplay2.Controls.Add(Me.LabelRaSriYYLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxPhphMM)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriLSBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxPhphDD)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriPTBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxPhphTT)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriLNBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriYYLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriTTBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriYYBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriDDBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriMMLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriMMBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriMMBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriYYBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriDDLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriLSLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriDDBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriPTLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriTTLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriLNLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriTTBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriTTLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriLNLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriDDLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriLNBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriMMLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriPTLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxElementRasriYYLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriPTBon)
        Me.PanelDestinyDisplay2.Controls.Add(Me.PictureBoxRasriLSLang)
        Me.PanelDestinyDisplay2.Controls.Add(Me.ShapeContainer7)
        Me.PanelDestinyDisplay2.Location = New System.Drawing.Point(258, 43)
        Me.PanelDestinyDisplay2.Name = "PanelDestinyDisplay2"
        Me.PanelDestinyDisplay2.Size = New System.Drawing.Size(40, 40)
        Me.PanelDestinyDisplay2.TabIndex = 1
        Me.ToolTipDestiny.SetToolTip(Me.PanelDestinyDisplay2, "คลิกที่นี่! เพื่อแสดงปุ่มปิดพื้นดวง")
        Me.PictureBoxNearRaSriPTLang.Location = New System.Drawing.Point(80, 249)
        Me.PictureBoxNearRaSriPTLang.Name = "PictureBoxNearRaSriPTLang"
        Me.PictureBoxNearRaSriPTLang.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxNearRaSriPTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNearRaSriPTLang.TabIndex = 505
        Me.PictureBoxNearRaSriPTLang.TabStop = False
        Me.PictureBoxNearRaSriPTBon.Location = New System.Drawing.Point(62, 249)
        Me.PictureBoxNearRaSriPTBon.Name = "PictureBoxNearRaSriPTBon"
        Me.PictureBoxNearRaSriPTBon.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxNearRaSriPTBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNearRaSriPTBon.TabIndex = 504
        Me.PictureBoxNearRaSriPTBon.TabStop = False
        Me.PictureBoxChngYYMM.Location = New System.Drawing.Point(273, 231)
        Me.PictureBoxChngYYMM.Name = "PictureBoxChngYYMM"
        Me.PictureBoxChngYYMM.Size = New System.Drawing.Size(42, 18)
        Me.PictureBoxChngYYMM.TabIndex = 503
        Me.PictureBoxChngYYMM.TabStop = False
        Me.PictureBoxChngYYMM.Visible = False
        Me.PictureBoxDestinyDisplay2Close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDestinyDisplay2Close.Image = CType(resources.GetObject("PictureBoxDestinyDisplay2Close.Image"), System.Drawing.Image)
        Me.PictureBoxDestinyDisplay2Close.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxDestinyDisplay2Close.Name = "PictureBoxDestinyDisplay2Close"
        Me.PictureBoxDestinyDisplay2Close.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxDestinyDisplay2Close.TabIndex = 500
        Me.PictureBoxDestinyDisplay2Close.TabStop = False
        Me.ToolTipDestiny.SetToolTip(Me.PictureBoxDestinyDisplay2Close, "Close")
        Me.PictureBoxDestinyDisplay2Close.Visible = False
        Me.PictureBoxChngDDTT.Location = New System.Drawing.Point(183, 231)
        Me.PictureBoxChngDDTT.Name = "PictureBoxChngDDTT"
        Me.PictureBoxChngDDTT.Size = New System.Drawing.Size(42, 18)
        Me.PictureBoxChngDDTT.TabIndex = 502
        Me.PictureBoxChngDDTT.TabStop = False
        Me.PictureBoxChngDDTT.Visible = False
        Me.PictureBoxChngMMDD.Location = New System.Drawing.Point(228, 231)
        Me.PictureBoxChngMMDD.Name = "PictureBoxChngMMDD"
        Me.PictureBoxChngMMDD.Size = New System.Drawing.Size(42, 18)
        Me.PictureBoxChngMMDD.TabIndex = 501
        Me.PictureBoxChngMMDD.TabStop = False
        Me.PictureBoxChngMMDD.Visible = False
        Me.PictureBoxRasriLSBon.Location = New System.Drawing.Point(21, 87)
        Me.PictureBoxRasriLSBon.Name = "PictureBoxRasriLSBon"
        Me.PictureBoxRasriLSBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriLSBon.TabIndex = 107
        Me.PictureBoxRasriLSBon.TabStop = False
        Me.PictureBoxMaleFemale.Location = New System.Drawing.Point(215, 1)
        Me.PictureBoxMaleFemale.Name = "PictureBoxMaleFemale"
        Me.PictureBoxMaleFemale.Size = New System.Drawing.Size(22, 22)
        Me.PictureBoxMaleFemale.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMaleFemale.TabIndex = 135
        Me.PictureBoxMaleFemale.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang43.Location = New System.Drawing.Point(322, 170)
        Me.PictureBoxRasibnfaengnirasrilang43.Name = "PictureBoxRasibnfaengnirasrilang43"
        Me.PictureBoxRasibnfaengnirasrilang43.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang43.TabIndex = 133
        Me.PictureBoxRasibnfaengnirasrilang43.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang42.Location = New System.Drawing.Point(311, 170)
        Me.PictureBoxRasibnfaengnirasrilang42.Name = "PictureBoxRasibnfaengnirasrilang42"
        Me.PictureBoxRasibnfaengnirasrilang42.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang42.TabIndex = 132
        Me.PictureBoxRasibnfaengnirasrilang42.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang41.Location = New System.Drawing.Point(300, 170)
        Me.PictureBoxRasibnfaengnirasrilang41.Name = "PictureBoxRasibnfaengnirasrilang41"
        Me.PictureBoxRasibnfaengnirasrilang41.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang41.TabIndex = 131
        Me.PictureBoxRasibnfaengnirasrilang41.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang33.Location = New System.Drawing.Point(277, 170)
        Me.PictureBoxRasibnfaengnirasrilang33.Name = "PictureBoxRasibnfaengnirasrilang33"
        Me.PictureBoxRasibnfaengnirasrilang33.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang33.TabIndex = 130
        Me.PictureBoxRasibnfaengnirasrilang33.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang32.Location = New System.Drawing.Point(266, 170)
        Me.PictureBoxRasibnfaengnirasrilang32.Name = "PictureBoxRasibnfaengnirasrilang32"
        Me.PictureBoxRasibnfaengnirasrilang32.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang32.TabIndex = 129
        Me.PictureBoxRasibnfaengnirasrilang32.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang31.Location = New System.Drawing.Point(255, 170)
        Me.PictureBoxRasibnfaengnirasrilang31.Name = "PictureBoxRasibnfaengnirasrilang31"
        Me.PictureBoxRasibnfaengnirasrilang31.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang31.TabIndex = 128
        Me.PictureBoxRasibnfaengnirasrilang31.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang23.Location = New System.Drawing.Point(232, 170)
        Me.PictureBoxRasibnfaengnirasrilang23.Name = "PictureBoxRasibnfaengnirasrilang23"
        Me.PictureBoxRasibnfaengnirasrilang23.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang23.TabIndex = 127
        Me.PictureBoxRasibnfaengnirasrilang23.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang22.Location = New System.Drawing.Point(221, 170)
        Me.PictureBoxRasibnfaengnirasrilang22.Name = "PictureBoxRasibnfaengnirasrilang22"
        Me.PictureBoxRasibnfaengnirasrilang22.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang22.TabIndex = 126
        Me.PictureBoxRasibnfaengnirasrilang22.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang21.Location = New System.Drawing.Point(210, 170)
        Me.PictureBoxRasibnfaengnirasrilang21.Name = "PictureBoxRasibnfaengnirasrilang21"
        Me.PictureBoxRasibnfaengnirasrilang21.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang21.TabIndex = 125
        Me.PictureBoxRasibnfaengnirasrilang21.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang13.Location = New System.Drawing.Point(187, 170)
        Me.PictureBoxRasibnfaengnirasrilang13.Name = "PictureBoxRasibnfaengnirasrilang13"
        Me.PictureBoxRasibnfaengnirasrilang13.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang13.TabIndex = 116
        Me.PictureBoxRasibnfaengnirasrilang13.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang12.Location = New System.Drawing.Point(176, 170)
        Me.PictureBoxRasibnfaengnirasrilang12.Name = "PictureBoxRasibnfaengnirasrilang12"
        Me.PictureBoxRasibnfaengnirasrilang12.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang12.TabIndex = 115
        Me.PictureBoxRasibnfaengnirasrilang12.TabStop = False
        Me.PictureBoxRasibnfaengnirasrilang11.Location = New System.Drawing.Point(165, 170)
        Me.PictureBoxRasibnfaengnirasrilang11.Name = "PictureBoxRasibnfaengnirasrilang11"
        Me.PictureBoxRasibnfaengnirasrilang11.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxRasibnfaengnirasrilang11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRasibnfaengnirasrilang11.TabIndex = 114
        Me.PictureBoxRasibnfaengnirasrilang11.TabStop = False
        Me.PictureBoxPhphYY.Location = New System.Drawing.Point(300, 150)
        Me.PictureBoxPhphYY.Name = "PictureBoxPhphYY"
        Me.PictureBoxPhphYY.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphYY.TabIndex = 124
        Me.PictureBoxPhphYY.TabStop = False
        Me.PictureBoxPhphMM.Location = New System.Drawing.Point(255, 150)
        Me.PictureBoxPhphMM.Name = "PictureBoxPhphMM"
        Me.PictureBoxPhphMM.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphMM.TabIndex = 123
        Me.PictureBoxPhphMM.TabStop = False
        Me.PictureBoxElementRasriLSBon.Location = New System.Drawing.Point(27, 38)
        Me.PictureBoxElementRasriLSBon.Name = "PictureBoxElementRasriLSBon"
        Me.PictureBoxElementRasriLSBon.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriLSBon.TabIndex = 93
        Me.PictureBoxElementRasriLSBon.TabStop = False
        Me.PictureBoxPhphDD.Location = New System.Drawing.Point(210, 150)
        Me.PictureBoxPhphDD.Name = "PictureBoxPhphDD"
        Me.PictureBoxPhphDD.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphDD.TabIndex = 122
        Me.PictureBoxPhphDD.TabStop = False
        Me.PictureBoxElementRasriPTBon.Location = New System.Drawing.Point(72, 38)
        Me.PictureBoxElementRasriPTBon.Name = "PictureBoxElementRasriPTBon"
        Me.PictureBoxElementRasriPTBon.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriPTBon.TabIndex = 94
        Me.PictureBoxElementRasriPTBon.TabStop = False
        Me.ToolTipDestiny.SetToolTip(Me.PictureBoxElementRasriPTBon, "ถ่อง้วน")
        Me.PictureBoxPhphTT.Location = New System.Drawing.Point(165, 150)
        Me.PictureBoxPhphTT.Name = "PictureBoxPhphTT"
        Me.PictureBoxPhphTT.Size = New System.Drawing.Size(33, 13)
        Me.PictureBoxPhphTT.TabIndex = 121
        Me.PictureBoxPhphTT.TabStop = False
        Me.PictureBoxElementRasriLNBon.Location = New System.Drawing.Point(117, 38)
        Me.PictureBoxElementRasriLNBon.Name = "PictureBoxElementRasriLNBon"
        Me.PictureBoxElementRasriLNBon.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriLNBon.TabIndex = 95
        Me.PictureBoxElementRasriLNBon.TabStop = False
        Me.PictureBoxRasriYYLang.Location = New System.Drawing.Point(303, 119)
        Me.PictureBoxRasriYYLang.Name = "PictureBoxRasriYYLang"
        Me.PictureBoxRasriYYLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriYYLang.TabIndex = 120
        Me.PictureBoxRasriYYLang.TabStop = False
        Me.PictureBoxElementRasriTTBon.Location = New System.Drawing.Point(174, 38)
        Me.PictureBoxElementRasriTTBon.Name = "PictureBoxElementRasriTTBon"
        Me.PictureBoxElementRasriTTBon.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriTTBon.TabIndex = 96
        Me.PictureBoxElementRasriTTBon.TabStop = False
        Me.PictureBoxRasriYYBon.Location = New System.Drawing.Point(303, 87)
        Me.PictureBoxRasriYYBon.Name = "PictureBoxRasriYYBon"
        Me.PictureBoxRasriYYBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriYYBon.TabIndex = 119
        Me.PictureBoxRasriYYBon.TabStop = False
        Me.PictureBoxElementRasriDDBon.Location = New System.Drawing.Point(219, 38)
        Me.PictureBoxElementRasriDDBon.Name = "PictureBoxElementRasriDDBon"
        Me.PictureBoxElementRasriDDBon.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriDDBon.TabIndex = 97
        Me.PictureBoxElementRasriDDBon.TabStop = False
        Me.PictureBoxRasriMMLang.Location = New System.Drawing.Point(258, 119)
        Me.PictureBoxRasriMMLang.Name = "PictureBoxRasriMMLang"
        Me.PictureBoxRasriMMLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriMMLang.TabIndex = 118
        Me.PictureBoxRasriMMLang.TabStop = False
        Me.PictureBoxElementRasriMMBon.Location = New System.Drawing.Point(264, 38)
        Me.PictureBoxElementRasriMMBon.Name = "PictureBoxElementRasriMMBon"
        Me.PictureBoxElementRasriMMBon.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriMMBon.TabIndex = 98
        Me.PictureBoxElementRasriMMBon.TabStop = False
        Me.PictureBoxRasriMMBon.Location = New System.Drawing.Point(258, 87)
        Me.PictureBoxRasriMMBon.Name = "PictureBoxRasriMMBon"
        Me.PictureBoxRasriMMBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriMMBon.TabIndex = 117
        Me.PictureBoxRasriMMBon.TabStop = False
        Me.PictureBoxElementRasriYYBon.Location = New System.Drawing.Point(309, 38)
        Me.PictureBoxElementRasriYYBon.Name = "PictureBoxElementRasriYYBon"
        Me.PictureBoxElementRasriYYBon.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriYYBon.TabIndex = 99
        Me.PictureBoxElementRasriYYBon.TabStop = False
        Me.PictureBoxRasriDDLang.Location = New System.Drawing.Point(213, 119)
        Me.PictureBoxRasriDDLang.Name = "PictureBoxRasriDDLang"
        Me.PictureBoxRasriDDLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriDDLang.TabIndex = 116
        Me.PictureBoxRasriDDLang.TabStop = False
        Me.PictureBoxElementRasriLSLang.Location = New System.Drawing.Point(27, 207)
        Me.PictureBoxElementRasriLSLang.Name = "PictureBoxElementRasriLSLang"
        Me.PictureBoxElementRasriLSLang.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriLSLang.TabIndex = 100
        Me.PictureBoxElementRasriLSLang.TabStop = False
        Me.PictureBoxRasriDDBon.Location = New System.Drawing.Point(213, 87)
        Me.PictureBoxRasriDDBon.Name = "PictureBoxRasriDDBon"
        Me.PictureBoxRasriDDBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriDDBon.TabIndex = 115
        Me.PictureBoxRasriDDBon.TabStop = False
        Me.PictureBoxElementRasriPTLang.Location = New System.Drawing.Point(72, 207)
        Me.PictureBoxElementRasriPTLang.Name = "PictureBoxElementRasriPTLang"
        Me.PictureBoxElementRasriPTLang.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriPTLang.TabIndex = 101
        Me.PictureBoxElementRasriPTLang.TabStop = False
        Me.PictureBoxRasriTTLang.Location = New System.Drawing.Point(168, 119)
        Me.PictureBoxRasriTTLang.Name = "PictureBoxRasriTTLang"
        Me.PictureBoxRasriTTLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriTTLang.TabIndex = 114
        Me.PictureBoxRasriTTLang.TabStop = False
        Me.PictureBoxElementRasriLNLang.Location = New System.Drawing.Point(117, 207)
        Me.PictureBoxElementRasriLNLang.Name = "PictureBoxElementRasriLNLang"
        Me.PictureBoxElementRasriLNLang.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriLNLang.TabIndex = 102
        Me.PictureBoxElementRasriLNLang.TabStop = False
        Me.PictureBoxRasriTTBon.Location = New System.Drawing.Point(168, 87)
        Me.PictureBoxRasriTTBon.Name = "PictureBoxRasriTTBon"
        Me.PictureBoxRasriTTBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriTTBon.TabIndex = 113
        Me.PictureBoxRasriTTBon.TabStop = False
        Me.PictureBoxElementRasriTTLang.Location = New System.Drawing.Point(174, 207)
        Me.PictureBoxElementRasriTTLang.Name = "PictureBoxElementRasriTTLang"
        Me.PictureBoxElementRasriTTLang.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriTTLang.TabIndex = 103
        Me.PictureBoxElementRasriTTLang.TabStop = False
        Me.PictureBoxRasriLNLang.Location = New System.Drawing.Point(111, 119)
        Me.PictureBoxRasriLNLang.Name = "PictureBoxRasriLNLang"
        Me.PictureBoxRasriLNLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriLNLang.TabIndex = 112
        Me.PictureBoxRasriLNLang.TabStop = False
        Me.PictureBoxElementRasriDDLang.Location = New System.Drawing.Point(219, 207)
        Me.PictureBoxElementRasriDDLang.Name = "PictureBoxElementRasriDDLang"
        Me.PictureBoxElementRasriDDLang.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriDDLang.TabIndex = 104
        Me.PictureBoxElementRasriDDLang.TabStop = False
        Me.PictureBoxRasriLNBon.Location = New System.Drawing.Point(111, 87)
        Me.PictureBoxRasriLNBon.Name = "PictureBoxRasriLNBon"
        Me.PictureBoxRasriLNBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriLNBon.TabIndex = 111
        Me.PictureBoxRasriLNBon.TabStop = False
        Me.PictureBoxElementRasriMMLang.Location = New System.Drawing.Point(264, 207)
        Me.PictureBoxElementRasriMMLang.Name = "PictureBoxElementRasriMMLang"
        Me.PictureBoxElementRasriMMLang.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriMMLang.TabIndex = 105
        Me.PictureBoxElementRasriMMLang.TabStop = False
        Me.PictureBoxRasriPTLang.Location = New System.Drawing.Point(66, 119)
        Me.PictureBoxRasriPTLang.Name = "PictureBoxRasriPTLang"
        Me.PictureBoxRasriPTLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriPTLang.TabIndex = 110
        Me.PictureBoxRasriPTLang.TabStop = False
        Me.PictureBoxElementRasriYYLang.Location = New System.Drawing.Point(309, 207)
        Me.PictureBoxElementRasriYYLang.Name = "PictureBoxElementRasriYYLang"
        Me.PictureBoxElementRasriYYLang.Size = New System.Drawing.Size(15, 22)
        Me.PictureBoxElementRasriYYLang.TabIndex = 106
        Me.PictureBoxElementRasriYYLang.TabStop = False
        Me.PictureBoxRasriPTBon.Location = New System.Drawing.Point(66, 87)
        Me.PictureBoxRasriPTBon.Name = "PictureBoxRasriPTBon"
        Me.PictureBoxRasriPTBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriPTBon.TabIndex = 109
        Me.PictureBoxRasriPTBon.TabStop = False
        Me.PictureBoxRasriLSLang.Location = New System.Drawing.Point(21, 119)
        Me.PictureBoxRasriLSLang.Name = "PictureBoxRasriLSLang"
        Me.PictureBoxRasriLSLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxRasriLSLang.TabIndex = 108
        Me.PictureBoxRasriLSLang.TabStop = False
        Me.ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapeDestinyTTLang, Me.LineShapeDestinyTTBon, Me.LineShapeDestinyDDTTBon, Me.LineShapeDestinyDDTTLang, Me.LineShapeDestinyDDBon, Me.LineShapeDestinyDDLang, Me.LineShapeDestinyMMDDBon, Me.LineShapeDestinyMMDDLang, Me.LineShapeDestinyYYBon, Me.LineShapeDestinyMMBon, Me.LineShapeDestinyMMLang, Me.LineShapeDestinyYYLang, Me.LineShapeDestinyYYMMBon, Me.LineShapeDestinyYYMMLang, Me.LineShape3, Me.LineShape2, Me.OvalShapeFarFastival, Me.LineShape1})
        Me.ShapeContainer7.Size = New System.Drawing.Size(40, 40)
        Me.ShapeContainer7.TabIndex = 0
        Me.ShapeContainer7.TabStop = False
        Me.LineShapeDestinyTTLang.Name = "LineShapeDestinyTTLang"
        Me.LineShapeDestinyTTLang.Visible = False
        Me.LineShapeDestinyTTLang.X1 = 181
        Me.LineShapeDestinyTTLang.X2 = 181
        Me.LineShapeDestinyTTLang.Y1 = 242
        Me.LineShapeDestinyTTLang.Y2 = 233
        Me.LineShapeDestinyTTBon.Name = "LineShapeDestinyTTBon"
        Me.LineShapeDestinyTTBon.Visible = False
        Me.LineShapeDestinyTTBon.X1 = 181
        Me.LineShapeDestinyTTBon.X2 = 181
        Me.LineShapeDestinyTTBon.Y1 = 37
        Me.LineShapeDestinyTTBon.Y2 = 28
        Me.LineShapeDestinyDDTTBon.Name = "LineShapeDestinyDDTTBon"
        Me.LineShapeDestinyDDTTBon.Visible = False
        Me.LineShapeDestinyDDTTBon.X1 = 181
        Me.LineShapeDestinyDDTTBon.X2 = 226
        Me.LineShapeDestinyDDTTBon.Y1 = 28
        Me.LineShapeDestinyDDTTBon.Y2 = 28
        Me.LineShapeDestinyDDTTLang.BorderColor = System.Drawing.Color.OliveDrab
        Me.LineShapeDestinyDDTTLang.Name = "LineShapeDestinyDDTTLang"
        Me.LineShapeDestinyDDTTLang.Visible = False
        Me.LineShapeDestinyDDTTLang.X1 = 181
        Me.LineShapeDestinyDDTTLang.X2 = 226
        Me.LineShapeDestinyDDTTLang.Y1 = 242
        Me.LineShapeDestinyDDTTLang.Y2 = 242
        Me.LineShapeDestinyDDBon.Name = "LineShapeDestinyDDBon"
        Me.LineShapeDestinyDDBon.Visible = False
        Me.LineShapeDestinyDDBon.X1 = 226
        Me.LineShapeDestinyDDBon.X2 = 226
        Me.LineShapeDestinyDDBon.Y1 = 37
        Me.LineShapeDestinyDDBon.Y2 = 28
        Me.LineShapeDestinyDDLang.Name = "LineShapeDestinyDDLang"
        Me.LineShapeDestinyDDLang.Visible = False
        Me.LineShapeDestinyDDLang.X1 = 226
        Me.LineShapeDestinyDDLang.X2 = 226
        Me.LineShapeDestinyDDLang.Y1 = 242
        Me.LineShapeDestinyDDLang.Y2 = 233
        Me.LineShapeDestinyMMDDBon.Name = "LineShapeDestinyMMDDBon"
        Me.LineShapeDestinyMMDDBon.Visible = False
        Me.LineShapeDestinyMMDDBon.X1 = 226
        Me.LineShapeDestinyMMDDBon.X2 = 271
        Me.LineShapeDestinyMMDDBon.Y1 = 28
        Me.LineShapeDestinyMMDDBon.Y2 = 28
        Me.LineShapeDestinyMMDDLang.BorderColor = System.Drawing.Color.OliveDrab
        Me.LineShapeDestinyMMDDLang.Name = "LineShapeDestinyMMDDLang"
        Me.LineShapeDestinyMMDDLang.Visible = False
        Me.LineShapeDestinyMMDDLang.X1 = 226
        Me.LineShapeDestinyMMDDLang.X2 = 271
        Me.LineShapeDestinyMMDDLang.Y1 = 242
        Me.LineShapeDestinyMMDDLang.Y2 = 242
        Me.LineShapeDestinyYYBon.Name = "LineShapeDestinyYYBon"
        Me.LineShapeDestinyYYBon.Visible = False
        Me.LineShapeDestinyYYBon.X1 = 316
        Me.LineShapeDestinyYYBon.X2 = 316
        Me.LineShapeDestinyYYBon.Y1 = 37
        Me.LineShapeDestinyYYBon.Y2 = 28
        Me.LineShapeDestinyMMBon.Name = "LineShapeDestinyMMBon"
        Me.LineShapeDestinyMMBon.Visible = False
        Me.LineShapeDestinyMMBon.X1 = 271
        Me.LineShapeDestinyMMBon.X2 = 271
        Me.LineShapeDestinyMMBon.Y1 = 37
        Me.LineShapeDestinyMMBon.Y2 = 28
        Me.LineShapeDestinyMMLang.Name = "LineShapeDestinyMMLang"
        Me.LineShapeDestinyMMLang.Visible = False
        Me.LineShapeDestinyMMLang.X1 = 271
        Me.LineShapeDestinyMMLang.X2 = 271
        Me.LineShapeDestinyMMLang.Y1 = 242
        Me.LineShapeDestinyMMLang.Y2 = 233
        Me.LineShapeDestinyYYLang.Name = "LineShapeDestinyYYLang"
        Me.LineShapeDestinyYYLang.Visible = False
        Me.LineShapeDestinyYYLang.X1 = 316
        Me.LineShapeDestinyYYLang.X2 = 316
        Me.LineShapeDestinyYYLang.Y1 = 242
        Me.LineShapeDestinyYYLang.Y2 = 233
        Me.LineShapeDestinyYYMMBon.Name = "LineShapeDestinyYYMMBon"
        Me.LineShapeDestinyYYMMBon.Visible = False
        Me.LineShapeDestinyYYMMBon.X1 = 271
        Me.LineShapeDestinyYYMMBon.X2 = 316
        Me.LineShapeDestinyYYMMBon.Y1 = 28
        Me.LineShapeDestinyYYMMBon.Y2 = 28
        Me.LineShapeDestinyYYMMLang.BorderColor = System.Drawing.Color.OliveDrab
        Me.LineShapeDestinyYYMMLang.Name = "LineShapeDestinyYYMMLang"
        Me.LineShapeDestinyYYMMLang.Visible = False
        Me.LineShapeDestinyYYMMLang.X1 = 271
        Me.LineShapeDestinyYYMMLang.X2 = 316
        Me.LineShapeDestinyYYMMLang.Y1 = 242
        Me.LineShapeDestinyYYMMLang.Y2 = 242
        Me.LineShape3.BorderColor = System.Drawing.Color.LightGray
        Me.LineShape3.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 56
        Me.LineShape3.X2 = 56
        Me.LineShape3.Y1 = 34
        Me.LineShape3.Y2 = 232
        Me.LineShape2.BorderColor = System.Drawing.Color.LightGray
        Me.LineShape2.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 101
        Me.LineShape2.X2 = 101
        Me.LineShape2.Y1 = 34
        Me.LineShape2.Y2 = 232
        Me.OvalShapeFarFastival.FillColor = System.Drawing.Color.DimGray
        Me.OvalShapeFarFastival.Location = New System.Drawing.Point(131, 232)
        Me.OvalShapeFarFastival.Name = "OvalShapeFarFastival"
        Me.OvalShapeFarFastival.Size = New System.Drawing.Size(43, 43)
        Me.LineShape1.BorderColor = System.Drawing.Color.DimGray
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 152
        Me.LineShape1.X2 = 152
        Me.LineShape1.Y1 = 34
        Me.LineShape1.Y2 = 232
        Me.PanelDestinyDisplay1.Controls.Add(Me.PictureBoxSavePrintImage)
        Me.PanelDestinyDisplay1.Controls.Add(Me.ButtonPrintImageDestiny)
        Me.PanelDestinyDisplay1.Controls.Add(Me.PictureBoxDestinyDisplay1Close)
        Me.PanelDestinyDisplay1.Controls.Add(Me.LabelToHoroscopeName)
        Me.PanelDestinyDisplay1.Controls.Add(Me.LabelToHoroscope1)
        Me.PanelDestinyDisplay1.Controls.Add(Me.LabelToHoroscope2)
        Me.PanelDestinyDisplay1.Location = New System.Drawing.Point(297, 2)
        Me.PanelDestinyDisplay1.Name = "PanelDestinyDisplay1"
        Me.PanelDestinyDisplay1.Size = New System.Drawing.Size(40, 40)
        Me.PanelDestinyDisplay1.TabIndex = 0
        Me.ToolTipDestiny.SetToolTip(Me.PanelDestinyDisplay1, "คลิกที่นี่! เพื่อแสดงปุ่มปิดการแสดงผล")
        Me.PictureBoxSavePrintImage.Location = New System.Drawing.Point(39, 0)
        Me.PictureBoxSavePrintImage.Name = "PictureBoxSavePrintImage"
        Me.PictureBoxSavePrintImage.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxSavePrintImage.TabIndex = 503
        Me.PictureBoxSavePrintImage.TabStop = False
        Me.PictureBoxSavePrintImage.Visible = False
        Me.ButtonPrintImageDestiny.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageDestiny.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageDestiny.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageDestiny.Location = New System.Drawing.Point(660, 0)
        Me.ButtonPrintImageDestiny.Name = "ButtonPrintImageDestiny"
        Me.ButtonPrintImageDestiny.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageDestiny.TabIndex = 502
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageDestiny, "บันทึกรูปภาพ")
        Me.ButtonPrintImageDestiny.UseVisualStyleBackColor = True
        Me.ButtonPrintImageDestiny.Visible = False
        Me.PictureBoxDestinyDisplay1Close.BackColor = System.Drawing.Color.White
        Me.PictureBoxDestinyDisplay1Close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDestinyDisplay1Close.Image = CType(resources.GetObject("PictureBoxDestinyDisplay1Close.Image"), System.Drawing.Image)
        Me.PictureBoxDestinyDisplay1Close.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxDestinyDisplay1Close.Name = "PictureBoxDestinyDisplay1Close"
        Me.PictureBoxDestinyDisplay1Close.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxDestinyDisplay1Close.TabIndex = 500
        Me.PictureBoxDestinyDisplay1Close.TabStop = False
        Me.ToolTipDestiny.SetToolTip(Me.PictureBoxDestinyDisplay1Close, "Close")
        Me.PictureBoxDestinyDisplay1Close.Visible = False
        Me.LabelToHoroscopeName.AutoSize = True
        Me.LabelToHoroscopeName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelToHoroscopeName.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelToHoroscopeName.Location = New System.Drawing.Point(3, 10)
        Me.LabelToHoroscopeName.Name = "LabelToHoroscopeName"
        Me.LabelToHoroscopeName.Size = New System.Drawing.Size(29, 19)
        Me.LabelToHoroscopeName.TabIndex = 501
        Me.LabelToHoroscopeName.Text = "ชื่อ"
        Me.LabelToHoroscope1.AutoSize = True
        Me.LabelToHoroscope1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelToHoroscope1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelToHoroscope1.Location = New System.Drawing.Point(3, 32)
        Me.LabelToHoroscope1.Name = "LabelToHoroscope1"
    End Sub

End Class
