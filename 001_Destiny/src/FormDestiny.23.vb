Imports System.Management

Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

#Region "Initial Form"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        Me.LabelRasiKabRangKayPTBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayPTBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayPTBon2.Location = New System.Drawing.Point(134, 118)
        Me.LabelRasiKabRangKayPTBon2.Name = "LabelRasiKabRangKayPTBon2"
        Me.LabelRasiKabRangKayPTBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayPTBon2.TabIndex = 154
        Me.LabelRasiKabRangKayPTBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayPTBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelRasiKabRangKayDDLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayDDLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayDDLang1.Location = New System.Drawing.Point(433, 214)
        Me.LabelRasiKabRangKayDDLang1.Name = "LabelRasiKabRangKayDDLang1"
        Me.LabelRasiKabRangKayDDLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayDDLang1.TabIndex = 158
        Me.LabelRasiKabRangKayDDLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayDDLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelRasiKabRangKayLSBon2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayLSBon2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayLSBon2.Location = New System.Drawing.Point(39, 118)
        Me.LabelRasiKabRangKayLSBon2.Name = "LabelRasiKabRangKayLSBon2"
        Me.LabelRasiKabRangKayLSBon2.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayLSBon2.TabIndex = 155
        Me.LabelRasiKabRangKayLSBon2.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayLSBon2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelRasiKabRangKayMMLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayMMLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayMMLang1.Location = New System.Drawing.Point(528, 214)
        Me.LabelRasiKabRangKayMMLang1.Name = "LabelRasiKabRangKayMMLang1"
        Me.LabelRasiKabRangKayMMLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayMMLang1.TabIndex = 157
        Me.LabelRasiKabRangKayMMLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayMMLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelRasiKabRangKayYYLang1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRasiKabRangKayYYLang1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRasiKabRangKayYYLang1.Location = New System.Drawing.Point(623, 214)
        Me.LabelRasiKabRangKayYYLang1.Name = "LabelRasiKabRangKayYYLang1"
        Me.LabelRasiKabRangKayYYLang1.Size = New System.Drawing.Size(84, 18)
        Me.LabelRasiKabRangKayYYLang1.TabIndex = 156
        Me.LabelRasiKabRangKayYYLang1.Text = "อวัยวะ"
        Me.LabelRasiKabRangKayYYLang1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ShapeContainer11.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer11.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer11.Name = "ShapeContainer11"
        Me.ShapeContainer11.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapeRasiKabRangKay19, Me.LineShapeRasiKabRangKay18, Me.LineShapeRasiKabRangKay17, Me.LineShapeRasiKabRangKay16, Me.LineShapeRasiKabRangKay15, Me.LineShapeRasiKabRangKay11, Me.LineShapeRasiKabRangKay12, Me.LineShapeRasiKabRangKay13, Me.LineShapeRasiKabRangKay14, Me.LineShapeRasiKabRangKay10, Me.LineShapeRasiKabRangKay9, Me.LineShapeRasiKabRangKay4, Me.LineShapeRasiKabRangKay5, Me.LineShapeRasiKabRangKay6, Me.LineShapeRasiKabRangKay7, Me.LineShapeRasiKabRangKay3, Me.LineShapeRasiKabRangKay2, Me.LineShapeRasiKabRangKay1, Me.LineShapeRasiKabRangKay8})
        Me.ShapeContainer11.Size = New System.Drawing.Size(726, 789)
        Me.ShapeContainer11.TabIndex = 0
        Me.ShapeContainer11.TabStop = False
        Me.LineShapeRasiKabRangKay19.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeRasiKabRangKay19.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeRasiKabRangKay19.Name = "LineShapeRasiKabRangKay19"
        Me.LineShapeRasiKabRangKay19.X1 = 128
        Me.LineShapeRasiKabRangKay19.X2 = 128
        Me.LineShapeRasiKabRangKay19.Y1 = 313
        Me.LineShapeRasiKabRangKay19.Y2 = 482
        Me.LineShapeRasiKabRangKay18.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeRasiKabRangKay18.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeRasiKabRangKay18.Name = "LineShapeRasiKabRangKay18"
        Me.LineShapeRasiKabRangKay18.X1 = 223
        Me.LineShapeRasiKabRangKay18.X2 = 223
        Me.LineShapeRasiKabRangKay18.Y1 = 313
        Me.LineShapeRasiKabRangKay18.Y2 = 482
        Me.LineShapeRasiKabRangKay17.BorderColor = System.Drawing.Color.MediumBlue
        Me.LineShapeRasiKabRangKay17.Location = New System.Drawing.Point(587, 348)
        Me.LineShapeRasiKabRangKay17.Name = "LineShapeRasiKabRangKay17"
        Me.LineShapeRasiKabRangKay17.Size = New System.Drawing.Size(104, 127)
        Me.LineShapeRasiKabRangKay16.BorderColor = System.Drawing.Color.MediumBlue
        Me.LineShapeRasiKabRangKay16.Location = New System.Drawing.Point(445, 348)
        Me.LineShapeRasiKabRangKay16.Name = "LineShapeRasiKabRangKay16"
        Me.LineShapeRasiKabRangKay16.Size = New System.Drawing.Size(104, 127)
        Me.LineShapeRasiKabRangKay15.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeRasiKabRangKay15.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeRasiKabRangKay15.Name = "LineShapeRasiKabRangKay15"
        Me.LineShapeRasiKabRangKay15.X1 = 326
        Me.LineShapeRasiKabRangKay15.X2 = 326
        Me.LineShapeRasiKabRangKay15.Y1 = 313
        Me.LineShapeRasiKabRangKay15.Y2 = 482
        Me.LineShapeRasiKabRangKay11.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay11.Name = "LineShapeRasiKabRangKay11"
        Me.LineShapeRasiKabRangKay11.X1 = 363
        Me.LineShapeRasiKabRangKay11.X2 = 396
        Me.LineShapeRasiKabRangKay11.Y1 = 396
        Me.LineShapeRasiKabRangKay11.Y2 = 396
        Me.LineShapeRasiKabRangKay12.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay12.Name = "LineShapeRasiKabRangKay12"
        Me.LineShapeRasiKabRangKay12.X1 = 254
        Me.LineShapeRasiKabRangKay12.X2 = 287
        Me.LineShapeRasiKabRangKay12.Y1 = 396
        Me.LineShapeRasiKabRangKay12.Y2 = 396
        Me.LineShapeRasiKabRangKay13.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay13.Name = "LineShapeRasiKabRangKay13"
        Me.LineShapeRasiKabRangKay13.X1 = 159
        Me.LineShapeRasiKabRangKay13.X2 = 192
        Me.LineShapeRasiKabRangKay13.Y1 = 396
        Me.LineShapeRasiKabRangKay13.Y2 = 396
        Me.LineShapeRasiKabRangKay14.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay14.Name = "LineShapeRasiKabRangKay14"
        Me.LineShapeRasiKabRangKay14.X1 = 64
        Me.LineShapeRasiKabRangKay14.X2 = 97
        Me.LineShapeRasiKabRangKay14.Y1 = 396
        Me.LineShapeRasiKabRangKay14.Y2 = 396
        Me.LineShapeRasiKabRangKay10.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeRasiKabRangKay10.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeRasiKabRangKay10.Name = "LineShapeRasiKabRangKay10"
        Me.LineShapeRasiKabRangKay10.X1 = 128
        Me.LineShapeRasiKabRangKay10.X2 = 128
        Me.LineShapeRasiKabRangKay10.Y1 = 92
        Me.LineShapeRasiKabRangKay10.Y2 = 261
        Me.LineShapeRasiKabRangKay9.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeRasiKabRangKay9.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeRasiKabRangKay9.Name = "LineShapeRasiKabRangKay9"
        Me.LineShapeRasiKabRangKay9.X1 = 223
        Me.LineShapeRasiKabRangKay9.X2 = 223
        Me.LineShapeRasiKabRangKay9.Y1 = 92
        Me.LineShapeRasiKabRangKay9.Y2 = 261
        Me.LineShapeRasiKabRangKay4.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay4.Name = "LineShapeRasiKabRangKay4"
        Me.LineShapeRasiKabRangKay4.X1 = 363
        Me.LineShapeRasiKabRangKay4.X2 = 396
        Me.LineShapeRasiKabRangKay4.Y1 = 175
        Me.LineShapeRasiKabRangKay4.Y2 = 175
        Me.LineShapeRasiKabRangKay5.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay5.Name = "LineShapeRasiKabRangKay5"
        Me.LineShapeRasiKabRangKay5.X1 = 254
        Me.LineShapeRasiKabRangKay5.X2 = 287
        Me.LineShapeRasiKabRangKay5.Y1 = 175
        Me.LineShapeRasiKabRangKay5.Y2 = 175
        Me.LineShapeRasiKabRangKay6.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay6.Name = "LineShapeRasiKabRangKay6"
        Me.LineShapeRasiKabRangKay6.X1 = 159
        Me.LineShapeRasiKabRangKay6.X2 = 192
        Me.LineShapeRasiKabRangKay6.Y1 = 175
        Me.LineShapeRasiKabRangKay6.Y2 = 175
        Me.LineShapeRasiKabRangKay7.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay7.Name = "LineShapeRasiKabRangKay7"
        Me.LineShapeRasiKabRangKay7.X1 = 64
        Me.LineShapeRasiKabRangKay7.X2 = 97
        Me.LineShapeRasiKabRangKay7.Y1 = 175
        Me.LineShapeRasiKabRangKay7.Y2 = 175
        Me.LineShapeRasiKabRangKay3.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay3.Name = "LineShapeRasiKabRangKay3"
        Me.LineShapeRasiKabRangKay3.X1 = 458
        Me.LineShapeRasiKabRangKay3.X2 = 491
        Me.LineShapeRasiKabRangKay3.Y1 = 175
        Me.LineShapeRasiKabRangKay3.Y2 = 175
        Me.LineShapeRasiKabRangKay2.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay2.Name = "LineShapeRasiKabRangKay2"
        Me.LineShapeRasiKabRangKay2.X1 = 553
        Me.LineShapeRasiKabRangKay2.X2 = 586
        Me.LineShapeRasiKabRangKay2.Y1 = 175
        Me.LineShapeRasiKabRangKay2.Y2 = 175
        Me.LineShapeRasiKabRangKay1.BorderColor = System.Drawing.Color.DimGray
        Me.LineShapeRasiKabRangKay1.Name = "LineShapeRasiKabRangKay1"
        Me.LineShapeRasiKabRangKay1.X1 = 648
        Me.LineShapeRasiKabRangKay1.X2 = 681
        Me.LineShapeRasiKabRangKay1.Y1 = 175
        Me.LineShapeRasiKabRangKay1.Y2 = 175
        Me.LineShapeRasiKabRangKay8.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeRasiKabRangKay8.Name = "LineShapeRasiKabRangKay8"
        Me.LineShapeRasiKabRangKay8.X1 = 326
        Me.LineShapeRasiKabRangKay8.X2 = 326
        Me.LineShapeRasiKabRangKay8.Y1 = 66
        Me.LineShapeRasiKabRangKay8.Y2 = 258
        Me.LabelProgrammer4.AutoSize = True
        Me.LabelProgrammer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer4.Location = New System.Drawing.Point(3, 892)
        Me.LabelProgrammer4.Name = "LabelProgrammer4"
        Me.LabelProgrammer4.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer4.TabIndex = 472
        Me.LabelProgrammer4.Text = "โปรแกรมโดย นายสมชาย ตัวอย่าง ศิษย์รุ่นที่ 27"
        Me.TabPageRlakKenthPheimTeim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageRlakKenthPheimTeim.Controls.Add(Me.PanelNabXim_Khwy)
        Me.TabPageRlakKenthPheimTeim.Location = New System.Drawing.Point(4, 33)
        Me.TabPageRlakKenthPheimTeim.Name = "TabPageRlakKenthPheimTeim"
        Me.TabPageRlakKenthPheimTeim.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRlakKenthPheimTeim.Size = New System.Drawing.Size(92, 63)
        Me.TabPageRlakKenthPheimTeim.TabIndex = 5
        Me.TabPageRlakKenthPheimTeim.Text = "หลักเกณฑ์เพิ่มเติม"
        Me.TabPageRlakKenthPheimTeim.UseVisualStyleBackColor = True
        Me.PanelNabXim_Khwy.AutoScroll = True
        Me.PanelNabXim_Khwy.BackColor = System.Drawing.Color.White
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelCabYiThiSwy1)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelCabYiThiSwy2)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PanelLine2)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PanelLineKhwy)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxCabChing)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelConstellation)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelConstellationMonthJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelConstellationYearJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelConstellationWaiJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelConstellationYY)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelConstellationMM)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelConstellationDD)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelConstellationTT)
        Me.PanelNabXim_Khwy.Controls.Add(Me.ButtonPrintImageNabXim_Khwy)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyTTLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyTTBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyDDLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyDDBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyMMLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyMMBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyYYLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyYYBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyWaiJornLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyWaiJornBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyYearJornLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyYearJornBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyMonthJornLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwyMonthJornBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChing5e)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChing6)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChing5)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChing4)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChing3)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChing2)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChing1)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelShowDiThi)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChingTT)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChingMM)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChingYY)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelWngsYati)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelWngsYatiDD)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelWngsYatiTT)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChingYearJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChingWaiJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelWngsYatiMM)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChing)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelLakChingMonthJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelWngsYatiYY)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelProgrammer12)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriYearJornBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXim)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyMonthJornBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelNabXimRasriTT)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyTTBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimElementYY)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriMonthJornBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelNabXim)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriWaiJornBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelNabXimRasriWaiJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyYearJornBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriYYBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyDDBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimElementMM)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelKhwy)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyWaiJornLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriMonthJornLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelNabXimRasriYearJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyWaiJornBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriMMBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyMMBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimElementDD)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriTTLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyYearJornLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriYearJornLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelNabXimRasriMonthJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyYYLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriDDBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyYYBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimElementTT)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriDDLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyMonthJornLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriWaiJornLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelNabXimRasriDD)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyMMLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriTTBon)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimElementWaiJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimElementMonthJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriMMLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyTTLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelNabXimRasriYY)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelNabXimRasriMM)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxKhwyDDLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimRasriYYLang)
        Me.PanelNabXim_Khwy.Controls.Add(Me.PictureBoxNabXimElementYearJorn)
        Me.PanelNabXim_Khwy.Controls.Add(Me.ShapeContainer5)
        Me.PanelNabXim_Khwy.Controls.Add(Me.LabelCabChing)
        Me.PanelNabXim_Khwy.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelNabXim_Khwy.Location = New System.Drawing.Point(3, 3)
        Me.PanelNabXim_Khwy.Name = "PanelNabXim_Khwy"
        Me.PanelNabXim_Khwy.Size = New System.Drawing.Size(729, 53)
        Me.PanelNabXim_Khwy.TabIndex = 578
        Me.LabelCabYiThiSwy1.AutoSize = True
        Me.LabelCabYiThiSwy1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCabYiThiSwy1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelCabYiThiSwy1.Location = New System.Drawing.Point(29, 662)
        Me.LabelCabYiThiSwy1.Name = "LabelCabYiThiSwy1"
        Me.LabelCabYiThiSwy1.Size = New System.Drawing.Size(107, 23)
        Me.LabelCabYiThiSwy1.TabIndex = 715
        Me.LabelCabYiThiSwy1.Text = "จับยี่ไท้ส่วย"
        Me.LabelCabYiThiSwy2.AutoSize = True
        Me.LabelCabYiThiSwy2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCabYiThiSwy2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelCabYiThiSwy2.Location = New System.Drawing.Point(45, 694)
        Me.LabelCabYiThiSwy2.Name = "LabelCabYiThiSwy2"
        Me.LabelCabYiThiSwy2.Size = New System.Drawing.Size(83, 19)
        Me.LabelCabYiThiSwy2.TabIndex = 714
        Me.LabelCabYiThiSwy2.Text = "จับยี่ไท้ส่วย"
        Me.PanelLine2.BackColor = System.Drawing.Color.DimGray
        Me.PanelLine2.Location = New System.Drawing.Point(42, 646)
        Me.PanelLine2.Name = "PanelLine2"
        Me.PanelLine2.Size = New System.Drawing.Size(411, 1)
        Me.PanelLine2.TabIndex = 711
        Me.PanelLineKhwy.BackColor = System.Drawing.Color.DimGray
        Me.PanelLineKhwy.Location = New System.Drawing.Point(41, 265)
        Me.PanelLineKhwy.Name = "PanelLineKhwy"
        Me.PanelLineKhwy.Size = New System.Drawing.Size(411, 1)
        Me.PanelLineKhwy.TabIndex = 710
        Me.PictureBoxCabChing.Image = CType(resources.GetObject("PictureBoxCabChing.Image"), System.Drawing.Image)
        Me.PictureBoxCabChing.Location = New System.Drawing.Point(514, 59)
        Me.PictureBoxCabChing.Name = "PictureBoxCabChing"
        Me.PictureBoxCabChing.Size = New System.Drawing.Size(28, 14)
        Me.PictureBoxCabChing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxCabChing.TabIndex = 709
        Me.PictureBoxCabChing.TabStop = False
        Me.LabelConstellation.AutoSize = True
        Me.LabelConstellation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConstellation.Location = New System.Drawing.Point(473, 147)
        Me.LabelConstellation.Name = "LabelConstellation"
        Me.LabelConstellation.Size = New System.Drawing.Size(43, 13)
        Me.LabelConstellation.TabIndex = 708
        Me.LabelConstellation.Text = "นักษัตร"
        Me.LabelConstellationMonthJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConstellationMonthJorn.ForeColor = System.Drawing.Color.Gray
        Me.LabelConstellationMonthJorn.Location = New System.Drawing.Point(411, 147)
        Me.LabelConstellationMonthJorn.Name = "LabelConstellationMonthJorn"
        Me.LabelConstellationMonthJorn.Size = New System.Drawing.Size(55, 13)
        Me.LabelConstellationMonthJorn.TabIndex = 707
        Me.LabelConstellationMonthJorn.Text = "นักษัตร"
        Me.LabelConstellationMonthJorn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelConstellationYearJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConstellationYearJorn.ForeColor = System.Drawing.Color.Gray
        Me.LabelConstellationYearJorn.Location = New System.Drawing.Point(345, 147)
        Me.LabelConstellationYearJorn.Name = "LabelConstellationYearJorn"
        Me.LabelConstellationYearJorn.Size = New System.Drawing.Size(55, 13)
        Me.LabelConstellationYearJorn.TabIndex = 706
        Me.LabelConstellationYearJorn.Text = "นักษัตร"
        Me.LabelConstellationYearJorn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelConstellationWaiJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConstellationWaiJorn.ForeColor = System.Drawing.Color.Gray
        Me.LabelConstellationWaiJorn.Location = New System.Drawing.Point(279, 147)
        Me.LabelConstellationWaiJorn.Name = "LabelConstellationWaiJorn"
        Me.LabelConstellationWaiJorn.Size = New System.Drawing.Size(55, 13)
        Me.LabelConstellationWaiJorn.TabIndex = 705
        Me.LabelConstellationWaiJorn.Text = "นักษัตร"
        Me.LabelConstellationWaiJorn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelConstellationYY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConstellationYY.ForeColor = System.Drawing.Color.Gray
        Me.LabelConstellationYY.Location = New System.Drawing.Point(213, 147)
        Me.LabelConstellationYY.Name = "LabelConstellationYY"
        Me.LabelConstellationYY.Size = New System.Drawing.Size(55, 13)
        Me.LabelConstellationYY.TabIndex = 704
        Me.LabelConstellationYY.Text = "นักษัตร"
        Me.LabelConstellationYY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelConstellationMM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConstellationMM.ForeColor = System.Drawing.Color.Gray
        Me.LabelConstellationMM.Location = New System.Drawing.Point(152, 147)
        Me.LabelConstellationMM.Name = "LabelConstellationMM"
        Me.LabelConstellationMM.Size = New System.Drawing.Size(55, 13)
        Me.LabelConstellationMM.TabIndex = 703
        Me.LabelConstellationMM.Text = "นักษัตร"
        Me.LabelConstellationMM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelConstellationDD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConstellationDD.ForeColor = System.Drawing.Color.Gray
        Me.LabelConstellationDD.Location = New System.Drawing.Point(91, 147)
        Me.LabelConstellationDD.Name = "LabelConstellationDD"
        Me.LabelConstellationDD.Size = New System.Drawing.Size(55, 13)
        Me.LabelConstellationDD.TabIndex = 702
        Me.LabelConstellationDD.Text = "นักษัตร"
        Me.LabelConstellationDD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelConstellationTT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelConstellationTT.ForeColor = System.Drawing.Color.Gray
        Me.LabelConstellationTT.Location = New System.Drawing.Point(30, 147)
        Me.LabelConstellationTT.Name = "LabelConstellationTT"
        Me.LabelConstellationTT.Size = New System.Drawing.Size(55, 13)
        Me.LabelConstellationTT.TabIndex = 701
        Me.LabelConstellationTT.Text = "นักษัตร"
        Me.LabelConstellationTT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonPrintImageNabXim_Khwy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageNabXim_Khwy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageNabXim_Khwy.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageNabXim_Khwy.Location = New System.Drawing.Point(690, 0)
        Me.ButtonPrintImageNabXim_Khwy.Name = "ButtonPrintImageNabXim_Khwy"
        Me.ButtonPrintImageNabXim_Khwy.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageNabXim_Khwy.TabIndex = 691
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageNabXim_Khwy, "บันทึกรูปภาพ")
        Me.ButtonPrintImageNabXim_Khwy.UseVisualStyleBackColor = True
        Me.ButtonPrintImageNabXim_Khwy.Visible = False
        Me.LabelKhwyTTLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyTTLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyTTLang.Location = New System.Drawing.Point(38, 350)
        Me.LabelKhwyTTLang.Name = "LabelKhwyTTLang"
        Me.LabelKhwyTTLang.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyTTLang.TabIndex = 643
        Me.LabelKhwyTTLang.Text = "0"
        Me.LabelKhwyTTLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyTTBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyTTBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyTTBon.Location = New System.Drawing.Point(38, 273)
        Me.LabelKhwyTTBon.Name = "LabelKhwyTTBon"
        Me.LabelKhwyTTBon.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyTTBon.TabIndex = 642
        Me.LabelKhwyTTBon.Text = "0"
        Me.LabelKhwyTTBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyDDLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyDDLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyDDLang.Location = New System.Drawing.Point(99, 350)
        Me.LabelKhwyDDLang.Name = "LabelKhwyDDLang"
        Me.LabelKhwyDDLang.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyDDLang.TabIndex = 641
        Me.LabelKhwyDDLang.Text = "0"
        Me.LabelKhwyDDLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyDDBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyDDBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyDDBon.Location = New System.Drawing.Point(99, 273)
        Me.LabelKhwyDDBon.Name = "LabelKhwyDDBon"
        Me.LabelKhwyDDBon.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyDDBon.TabIndex = 640
        Me.LabelKhwyDDBon.Text = "0"
        Me.LabelKhwyDDBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyMMLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyMMLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyMMLang.Location = New System.Drawing.Point(160, 350)
        Me.LabelKhwyMMLang.Name = "LabelKhwyMMLang"
        Me.LabelKhwyMMLang.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyMMLang.TabIndex = 639
        Me.LabelKhwyMMLang.Text = "0"
        Me.LabelKhwyMMLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyMMBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyMMBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyMMBon.Location = New System.Drawing.Point(160, 273)
        Me.LabelKhwyMMBon.Name = "LabelKhwyMMBon"
        Me.LabelKhwyMMBon.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyMMBon.TabIndex = 638
        Me.LabelKhwyMMBon.Text = "0"
        Me.LabelKhwyMMBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyYYLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyYYLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyYYLang.Location = New System.Drawing.Point(221, 350)
        Me.LabelKhwyYYLang.Name = "LabelKhwyYYLang"
        Me.LabelKhwyYYLang.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyYYLang.TabIndex = 637
        Me.LabelKhwyYYLang.Text = "0"
        Me.LabelKhwyYYLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyYYBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyYYBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyYYBon.Location = New System.Drawing.Point(221, 273)
        Me.LabelKhwyYYBon.Name = "LabelKhwyYYBon"
        Me.LabelKhwyYYBon.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyYYBon.TabIndex = 636
        Me.LabelKhwyYYBon.Text = "0"
        Me.LabelKhwyYYBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyWaiJornLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyWaiJornLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyWaiJornLang.Location = New System.Drawing.Point(287, 350)
        Me.LabelKhwyWaiJornLang.Name = "LabelKhwyWaiJornLang"
        Me.LabelKhwyWaiJornLang.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyWaiJornLang.TabIndex = 635
        Me.LabelKhwyWaiJornLang.Text = "0"
        Me.LabelKhwyWaiJornLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyWaiJornBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyWaiJornBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyWaiJornBon.Location = New System.Drawing.Point(287, 273)
        Me.LabelKhwyWaiJornBon.Name = "LabelKhwyWaiJornBon"
        Me.LabelKhwyWaiJornBon.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyWaiJornBon.TabIndex = 634
        Me.LabelKhwyWaiJornBon.Text = "0"
        Me.LabelKhwyWaiJornBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyYearJornLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyYearJornLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyYearJornLang.Location = New System.Drawing.Point(353, 350)
        Me.LabelKhwyYearJornLang.Name = "LabelKhwyYearJornLang"
        Me.LabelKhwyYearJornLang.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyYearJornLang.TabIndex = 633
        Me.LabelKhwyYearJornLang.Text = "0"
        Me.LabelKhwyYearJornLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyYearJornBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyYearJornBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyYearJornBon.Location = New System.Drawing.Point(353, 273)
        Me.LabelKhwyYearJornBon.Name = "LabelKhwyYearJornBon"
        Me.LabelKhwyYearJornBon.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyYearJornBon.TabIndex = 632
        Me.LabelKhwyYearJornBon.Text = "0"
        Me.LabelKhwyYearJornBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyMonthJornLang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyMonthJornLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyMonthJornLang.Location = New System.Drawing.Point(419, 350)
        Me.LabelKhwyMonthJornLang.Name = "LabelKhwyMonthJornLang"
        Me.LabelKhwyMonthJornLang.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyMonthJornLang.TabIndex = 631
        Me.LabelKhwyMonthJornLang.Text = "0"
        Me.LabelKhwyMonthJornLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelKhwyMonthJornBon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelKhwyMonthJornBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelKhwyMonthJornBon.Location = New System.Drawing.Point(419, 273)
        Me.LabelKhwyMonthJornBon.Name = "LabelKhwyMonthJornBon"
        Me.LabelKhwyMonthJornBon.Size = New System.Drawing.Size(39, 13)
        Me.LabelKhwyMonthJornBon.TabIndex = 630
        Me.LabelKhwyMonthJornBon.Text = "0"
        Me.LabelKhwyMonthJornBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLakChing5e.AutoSize = True
        Me.LabelLakChing5e.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChing5e.ForeColor = System.Drawing.Color.Blue
        Me.LabelLakChing5e.Location = New System.Drawing.Point(29, 382)
        Me.LabelLakChing5e.Name = "LabelLakChing5e"
        Me.LabelLakChing5e.Size = New System.Drawing.Size(248, 23)
        Me.LabelLakChing5e.TabIndex = 629
        Me.LabelLakChing5e.Text = "ปฏิกิริยาของ 5 ธาตุ (ลักชิง)"
        Me.LabelLakChing6.AutoSize = True
        Me.LabelLakChing6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChing6.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelLakChing6.Location = New System.Drawing.Point(45, 612)
        Me.LabelLakChing6.Name = "LabelLakChing6"
        Me.LabelLakChing6.Size = New System.Drawing.Size(42, 19)
        Me.LabelLakChing6.TabIndex = 626
        Me.LabelLakChing6.Text = "ปีเกย"
        Me.LabelLakChing5.AutoSize = True
        Me.LabelLakChing5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChing5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelLakChing5.Location = New System.Drawing.Point(45, 576)
        Me.LabelLakChing5.Name = "LabelLakChing5"
        Me.LabelLakChing5.Size = New System.Drawing.Size(42, 19)
        Me.LabelLakChing5.TabIndex = 625
        Me.LabelLakChing5.Text = "ปีเกย"
        Me.LabelLakChing4.AutoSize = True
        Me.LabelLakChing4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChing4.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelLakChing4.Location = New System.Drawing.Point(45, 540)
        Me.LabelLakChing4.Name = "LabelLakChing4"
        Me.LabelLakChing4.Size = New System.Drawing.Size(42, 19)
        Me.LabelLakChing4.TabIndex = 624
        Me.LabelLakChing4.Text = "ปีเกย"
        Me.LabelLakChing3.AutoSize = True
        Me.LabelLakChing3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChing3.Location = New System.Drawing.Point(45, 494)
        Me.LabelLakChing3.Name = "LabelLakChing3"
        Me.LabelLakChing3.Size = New System.Drawing.Size(42, 19)
        Me.LabelLakChing3.TabIndex = 623
        Me.LabelLakChing3.Text = "ปีเกย"
        Me.LabelLakChing2.AutoSize = True
        Me.LabelLakChing2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChing2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelLakChing2.Location = New System.Drawing.Point(45, 458)
        Me.LabelLakChing2.Name = "LabelLakChing2"
        Me.LabelLakChing2.Size = New System.Drawing.Size(42, 19)
        Me.LabelLakChing2.TabIndex = 622
        Me.LabelLakChing2.Text = "ปีเกย"
        Me.LabelLakChing1.AutoSize = True
        Me.LabelLakChing1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChing1.Location = New System.Drawing.Point(45, 422)
        Me.LabelLakChing1.Name = "LabelLakChing1"
        Me.LabelLakChing1.Size = New System.Drawing.Size(42, 19)
        Me.LabelLakChing1.TabIndex = 621
        Me.LabelLakChing1.Text = "ปีเกย"
        Me.LabelShowDiThi.BackColor = System.Drawing.Color.Transparent
        Me.LabelShowDiThi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelShowDiThi.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelShowDiThi.Location = New System.Drawing.Point(90, 57)
        Me.LabelShowDiThi.Name = "LabelShowDiThi"
        Me.LabelShowDiThi.Size = New System.Drawing.Size(56, 18)
        Me.LabelShowDiThi.TabIndex = 620
        Me.LabelShowDiThi.Text = "ตนเอง"
        Me.LabelShowDiThi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLakChingTT.BackColor = System.Drawing.Color.Transparent
        Me.LabelLakChingTT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChingTT.ForeColor = System.Drawing.Color.Orchid
        Me.LabelLakChingTT.Location = New System.Drawing.Point(29, 57)
        Me.LabelLakChingTT.Name = "LabelLakChingTT"
        Me.LabelLakChingTT.Size = New System.Drawing.Size(56, 18)
        Me.LabelLakChingTT.TabIndex = 619
        Me.LabelLakChingTT.Text = "ลักชิง"
        Me.LabelLakChingTT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLakChingMM.BackColor = System.Drawing.Color.Transparent
        Me.LabelLakChingMM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChingMM.ForeColor = System.Drawing.Color.Orchid
        Me.LabelLakChingMM.Location = New System.Drawing.Point(151, 57)
        Me.LabelLakChingMM.Name = "LabelLakChingMM"
        Me.LabelLakChingMM.Size = New System.Drawing.Size(56, 18)
        Me.LabelLakChingMM.TabIndex = 618
        Me.LabelLakChingMM.Text = "ลักชิง"
        Me.LabelLakChingMM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLakChingYY.BackColor = System.Drawing.Color.Transparent
        Me.LabelLakChingYY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChingYY.ForeColor = System.Drawing.Color.Orchid
        Me.LabelLakChingYY.Location = New System.Drawing.Point(212, 57)
        Me.LabelLakChingYY.Name = "LabelLakChingYY"
        Me.LabelLakChingYY.Size = New System.Drawing.Size(56, 18)
        Me.LabelLakChingYY.TabIndex = 617
        Me.LabelLakChingYY.Text = "ลักชิง"
        Me.LabelLakChingYY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelWngsYati.AutoSize = True
        Me.LabelWngsYati.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWngsYati.Location = New System.Drawing.Point(473, 176)
        Me.LabelWngsYati.Name = "LabelWngsYati"
        Me.LabelWngsYati.Size = New System.Drawing.Size(52, 13)
        Me.LabelWngsYati.TabIndex = 616
        Me.LabelWngsYati.Text = "วงศ์ญาติ"
        Me.LabelWngsYatiDD.BackColor = System.Drawing.Color.Transparent
        Me.LabelWngsYatiDD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWngsYatiDD.ForeColor = System.Drawing.Color.Black
        Me.LabelWngsYatiDD.Location = New System.Drawing.Point(77, 173)
        Me.LabelWngsYatiDD.Name = "LabelWngsYatiDD"
        Me.LabelWngsYatiDD.Size = New System.Drawing.Size(82, 44)
        Me.LabelWngsYatiDD.TabIndex = 615
        Me.LabelWngsYatiDD.Text = "คู่ครอง" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "บ้านเรือน"
        Me.LabelWngsYatiDD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelWngsYatiTT.BackColor = System.Drawing.Color.Transparent
        Me.LabelWngsYatiTT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWngsYatiTT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelWngsYatiTT.Location = New System.Drawing.Point(29, 173)
        Me.LabelWngsYatiTT.Name = "LabelWngsYatiTT"
        Me.LabelWngsYatiTT.Size = New System.Drawing.Size(56, 44)
        Me.LabelWngsYatiTT.TabIndex = 614
        Me.LabelWngsYatiTT.Text = "ลูกหลาน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "บริวาร" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ยวดยาน"
        Me.LabelWngsYatiTT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelLakChingYearJorn.BackColor = System.Drawing.Color.Transparent
        Me.LabelLakChingYearJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChingYearJorn.ForeColor = System.Drawing.Color.Orchid
        Me.LabelLakChingYearJorn.Location = New System.Drawing.Point(344, 57)
        Me.LabelLakChingYearJorn.Name = "LabelLakChingYearJorn"
        Me.LabelLakChingYearJorn.Size = New System.Drawing.Size(56, 18)
        Me.LabelLakChingYearJorn.TabIndex = 613
        Me.LabelLakChingYearJorn.Text = "ลักชิง"
        Me.LabelLakChingYearJorn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLakChingWaiJorn.BackColor = System.Drawing.Color.Transparent
        Me.LabelLakChingWaiJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChingWaiJorn.ForeColor = System.Drawing.Color.Orchid
        Me.LabelLakChingWaiJorn.Location = New System.Drawing.Point(278, 57)
        Me.LabelLakChingWaiJorn.Name = "LabelLakChingWaiJorn"
        Me.LabelLakChingWaiJorn.Size = New System.Drawing.Size(56, 18)
        Me.LabelLakChingWaiJorn.TabIndex = 612
        Me.LabelLakChingWaiJorn.Text = "ลักชิง "
        Me.LabelLakChingWaiJorn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelWngsYatiMM.BackColor = System.Drawing.Color.Transparent
        Me.LabelWngsYatiMM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWngsYatiMM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelWngsYatiMM.Location = New System.Drawing.Point(151, 173)
        Me.LabelWngsYatiMM.Name = "LabelWngsYatiMM"
        Me.LabelWngsYatiMM.Size = New System.Drawing.Size(56, 44)
        Me.LabelWngsYatiMM.TabIndex = 611
        Me.LabelWngsYatiMM.Text = "พ่อ แม่" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "พี่น้อง อาชีพ"
        Me.LabelWngsYatiMM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelLakChing.AutoSize = True
        Me.LabelLakChing.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChing.Location = New System.Drawing.Point(473, 80)
        Me.LabelLakChing.Name = "LabelLakChing"
        Me.LabelLakChing.Size = New System.Drawing.Size(141, 13)
        Me.LabelLakChing.TabIndex = 610
        Me.LabelLakChing.Text = "ลักชิง (10 ปฏิกิริยา 5 ธาตุ)"
        Me.LabelLakChingMonthJorn.BackColor = System.Drawing.Color.Transparent
        Me.LabelLakChingMonthJorn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLakChingMonthJorn.ForeColor = System.Drawing.Color.Orchid
        Me.LabelLakChingMonthJorn.Location = New System.Drawing.Point(409, 57)
        Me.LabelLakChingMonthJorn.Name = "LabelLakChingMonthJorn"
        Me.LabelLakChingMonthJorn.Size = New System.Drawing.Size(56, 18)
        Me.LabelLakChingMonthJorn.TabIndex = 609
        Me.LabelLakChingMonthJorn.Text = "ลักชิง"
        Me.LabelLakChingMonthJorn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelWngsYatiYY.BackColor = System.Drawing.Color.Transparent
        Me.LabelWngsYatiYY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelWngsYatiYY.ForeColor = System.Drawing.Color.Black
        Me.LabelWngsYatiYY.Location = New System.Drawing.Point(209, 173)
        Me.LabelWngsYatiYY.Name = "LabelWngsYatiYY"
        Me.LabelWngsYatiYY.Size = New System.Drawing.Size(62, 44)
        Me.LabelWngsYatiYY.TabIndex = 608
        Me.LabelWngsYatiYY.Text = "ปู่ย่าตายาย" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "บรรพบุรุษ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ต่างแดน"
        Me.LabelWngsYatiYY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelProgrammer12.AutoSize = True
        Me.LabelProgrammer12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer12.Location = New System.Drawing.Point(0, 0)
        Me.LabelProgrammer12.Name = "LabelProgrammer12"
        Me.LabelProgrammer12.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer12.TabIndex = 577
        Me.LabelProgrammer12.Text = "โปรแกรมโดย นายสมชาย ตัวอย่าง ศิษย์รุ่นที่ 27"
        Me.PictureBoxNabXimRasriYearJornBon.Location = New System.Drawing.Point(359, 80)
        Me.PictureBoxNabXimRasriYearJornBon.Name = "PictureBoxNabXimRasriYearJornBon"
        Me.PictureBoxNabXimRasriYearJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxNabXimRasriYearJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimRasriYearJornBon.TabIndex = 494
        Me.PictureBoxNabXimRasriYearJornBon.TabStop = False
        Me.PictureBoxNabXim.Image = CType(resources.GetObject("PictureBoxNabXim.Image"), System.Drawing.Image)
        Me.PictureBoxNabXim.Location = New System.Drawing.Point(530, 235)
        Me.PictureBoxNabXim.Name = "PictureBoxNabXim"
        Me.PictureBoxNabXim.Size = New System.Drawing.Size(42, 21)
        Me.PictureBoxNabXim.TabIndex = 492
        Me.PictureBoxNabXim.TabStop = False
        Me.PictureBoxKhwyMonthJornBon.Location = New System.Drawing.Point(426, 289)
        Me.PictureBoxKhwyMonthJornBon.Name = "PictureBoxKhwyMonthJornBon"
        Me.PictureBoxKhwyMonthJornBon.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyMonthJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyMonthJornBon.TabIndex = 517
        Me.PictureBoxKhwyMonthJornBon.TabStop = False
        Me.LabelNabXimRasriTT.AutoSize = True
        Me.LabelNabXimRasriTT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelNabXimRasriTT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelNabXimRasriTT.Location = New System.Drawing.Point(29, 34)
        Me.LabelNabXimRasriTT.Name = "LabelNabXimRasriTT"
        Me.LabelNabXimRasriTT.Size = New System.Drawing.Size(56, 18)
        Me.LabelNabXimRasriTT.TabIndex = 502
        Me.LabelNabXimRasriTT.Text = "ยามเกิด"
        Me.PictureBoxKhwyTTBon.Location = New System.Drawing.Point(45, 289)
        Me.PictureBoxKhwyTTBon.Name = "PictureBoxKhwyTTBon"
        Me.PictureBoxKhwyTTBon.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhwyTTBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxKhwyTTBon.TabIndex = 516
        Me.PictureBoxKhwyTTBon.TabStop = False
        Me.PictureBoxNabXimElementYY.Location = New System.Drawing.Point(228, 233)
        Me.PictureBoxNabXimElementYY.Name = "PictureBoxNabXimElementYY"
        Me.PictureBoxNabXimElementYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNabXimElementYY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxNabXimElementYY.TabIndex = 506
        Me.PictureBoxNabXimElementYY.TabStop = False
        Me.PictureBoxNabXimRasriMonthJornBon.Location = New System.Drawing.Point(425, 80)
    End Sub

#End Region

End Class
