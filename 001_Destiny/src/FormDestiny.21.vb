Option Explicit On
Option Strict On
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Management
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FormDestiny

    '========== Designer Code Start =========

    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Me.LabelRaSriYYBon.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriYYBon.Location = New System.Drawing.Point(301, 63)
        Me.LabelRaSriYYBon.Name = "LabelRaSriYYBon"
        Me.LabelRaSriYYBon.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriYYBon.TabIndex = 64
        Me.LabelRaSriYYBon.Text = "0"
        Me.LabelRaSriYYBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriLSBon
        '
        Me.LabelRaSriLSBon.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriLSBon.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriLSBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRaSriLSBon.Location = New System.Drawing.Point(19, 63)
        Me.LabelRaSriLSBon.Name = "LabelRaSriLSBon"
        Me.LabelRaSriLSBon.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriLSBon.TabIndex = 76
        Me.LabelRaSriLSBon.Text = "0"
        Me.LabelRaSriLSBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriYYLang
        '
        Me.LabelRaSriYYLang.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriYYLang.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriYYLang.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriYYLang.Location = New System.Drawing.Point(301, 185)
        Me.LabelRaSriYYLang.Name = "LabelRaSriYYLang"
        Me.LabelRaSriYYLang.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriYYLang.TabIndex = 65
        Me.LabelRaSriYYLang.Text = "0"
        Me.LabelRaSriYYLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriPTLang
        '
        Me.LabelRaSriPTLang.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriPTLang.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriPTLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRaSriPTLang.Location = New System.Drawing.Point(64, 185)
        Me.LabelRaSriPTLang.Name = "LabelRaSriPTLang"
        Me.LabelRaSriPTLang.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriPTLang.TabIndex = 75
        Me.LabelRaSriPTLang.Text = "0"
        Me.LabelRaSriPTLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriMMBon
        '
        Me.LabelRaSriMMBon.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriMMBon.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriMMBon.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriMMBon.Location = New System.Drawing.Point(256, 63)
        Me.LabelRaSriMMBon.Name = "LabelRaSriMMBon"
        Me.LabelRaSriMMBon.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriMMBon.TabIndex = 66
        Me.LabelRaSriMMBon.Text = "0"
        Me.LabelRaSriMMBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriPTBon
        '
        Me.LabelRaSriPTBon.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriPTBon.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriPTBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRaSriPTBon.Location = New System.Drawing.Point(64, 63)
        Me.LabelRaSriPTBon.Name = "LabelRaSriPTBon"
        Me.LabelRaSriPTBon.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriPTBon.TabIndex = 74
        Me.LabelRaSriPTBon.Text = "0"
        Me.LabelRaSriPTBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriMMLang
        '
        Me.LabelRaSriMMLang.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriMMLang.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriMMLang.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriMMLang.Location = New System.Drawing.Point(256, 185)
        Me.LabelRaSriMMLang.Name = "LabelRaSriMMLang"
        Me.LabelRaSriMMLang.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriMMLang.TabIndex = 67
        Me.LabelRaSriMMLang.Text = "0"
        Me.LabelRaSriMMLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriLNLang
        '
        Me.LabelRaSriLNLang.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriLNLang.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriLNLang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRaSriLNLang.Location = New System.Drawing.Point(109, 185)
        Me.LabelRaSriLNLang.Name = "LabelRaSriLNLang"
        Me.LabelRaSriLNLang.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriLNLang.TabIndex = 73
        Me.LabelRaSriLNLang.Text = "0"
        Me.LabelRaSriLNLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriDDBon
        '
        Me.LabelRaSriDDBon.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriDDBon.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriDDBon.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriDDBon.Location = New System.Drawing.Point(211, 63)
        Me.LabelRaSriDDBon.Name = "LabelRaSriDDBon"
        Me.LabelRaSriDDBon.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriDDBon.TabIndex = 68
        Me.LabelRaSriDDBon.Text = "0"
        Me.LabelRaSriDDBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriLNBon
        '
        Me.LabelRaSriLNBon.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriLNBon.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriLNBon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRaSriLNBon.Location = New System.Drawing.Point(109, 63)
        Me.LabelRaSriLNBon.Name = "LabelRaSriLNBon"
        Me.LabelRaSriLNBon.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriLNBon.TabIndex = 72
        Me.LabelRaSriLNBon.Text = "0"
        Me.LabelRaSriLNBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriDDLang
        '
        Me.LabelRaSriDDLang.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriDDLang.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriDDLang.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriDDLang.Location = New System.Drawing.Point(211, 185)
        Me.LabelRaSriDDLang.Name = "LabelRaSriDDLang"
        Me.LabelRaSriDDLang.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriDDLang.TabIndex = 69
        Me.LabelRaSriDDLang.Text = "0"
        Me.LabelRaSriDDLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriTTLang
        '
        Me.LabelRaSriTTLang.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriTTLang.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriTTLang.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriTTLang.Location = New System.Drawing.Point(166, 185)
        Me.LabelRaSriTTLang.Name = "LabelRaSriTTLang"
        Me.LabelRaSriTTLang.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriTTLang.TabIndex = 71
        Me.LabelRaSriTTLang.Text = "0"
        Me.LabelRaSriTTLang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRaSriTTBon
        '
        Me.LabelRaSriTTBon.BackColor = System.Drawing.Color.Transparent
        Me.LabelRaSriTTBon.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRaSriTTBon.ForeColor = System.Drawing.Color.Navy
        Me.LabelRaSriTTBon.Location = New System.Drawing.Point(166, 63)
        Me.LabelRaSriTTBon.Name = "LabelRaSriTTBon"
        Me.LabelRaSriTTBon.Size = New System.Drawing.Size(32, 19)
        Me.LabelRaSriTTBon.TabIndex = 70
        Me.LabelRaSriTTBon.Text = "0"
        Me.LabelRaSriTTBon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelDestinyDisplay
        '
        Me.PanelDestinyDisplay.Controls.Add(Me.TabControlDisplayDestiny)
        Me.PanelDestinyDisplay.Location = New System.Drawing.Point(0, 942)
        Me.PanelDestinyDisplay.Name = "PanelDestinyDisplay"
        Me.PanelDestinyDisplay.Size = New System.Drawing.Size(100, 100)
        Me.PanelDestinyDisplay.TabIndex = 4
        Me.PanelDestinyDisplay.Visible = False
        '
        'TabControlDisplayDestiny
        '
        Me.TabControlDisplayDestiny.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControlDisplayDestiny.Controls.Add(Me.TabPageToInputHoroscope)
        Me.TabControlDisplayDestiny.Controls.Add(Me.TabPageDestiny)
        Me.TabControlDisplayDestiny.Controls.Add(Me.TabPagePrint)
        Me.TabControlDisplayDestiny.Controls.Add(Me.TabPageOptions)
        Me.TabControlDisplayDestiny.Controls.Add(Me.TabPageClose)
        Me.TabControlDisplayDestiny.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlDisplayDestiny.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabControlDisplayDestiny.ImageList = Me.ImageListTabControl
        Me.TabControlDisplayDestiny.Location = New System.Drawing.Point(0, 0)
        Me.TabControlDisplayDestiny.Name = "TabControlDisplayDestiny"
        Me.TabControlDisplayDestiny.SelectedIndex = 0
        Me.TabControlDisplayDestiny.Size = New System.Drawing.Size(100, 100)
        Me.TabControlDisplayDestiny.TabIndex = 0
        '
        'TabPageToInputHoroscope
        '
        Me.TabPageToInputHoroscope.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageToInputHoroscope.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabPageToInputHoroscope.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPageToInputHoroscope.ImageIndex = 4
        Me.TabPageToInputHoroscope.Location = New System.Drawing.Point(4, 45)
        Me.TabPageToInputHoroscope.Name = "TabPageToInputHoroscope"
        Me.TabPageToInputHoroscope.Size = New System.Drawing.Size(92, 51)
        Me.TabPageToInputHoroscope.TabIndex = 4
        Me.TabPageToInputHoroscope.Text = "เริ่มใหม่"
        Me.ToolTipDestiny.SetToolTip(Me.TabPageToInputHoroscope, "Input")
        Me.TabPageToInputHoroscope.ToolTipText = "Input"
        '
        'TabPageDestiny
        '
        Me.TabPageDestiny.AutoScroll = True
        Me.TabPageDestiny.BackColor = System.Drawing.Color.White
        Me.TabPageDestiny.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageDestiny.Controls.Add(Me.TabControlMainDestinyDisplay)
        Me.TabPageDestiny.Controls.Add(Me.PanelMainDestinyDisplay)
        Me.TabPageDestiny.Controls.Add(Me.LabelProgrammer1)
        Me.TabPageDestiny.ImageIndex = 0
        Me.TabPageDestiny.Location = New System.Drawing.Point(4, 45)
        Me.TabPageDestiny.Name = "TabPageDestiny"
        Me.TabPageDestiny.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDestiny.Size = New System.Drawing.Size(992, 951)
        Me.TabPageDestiny.TabIndex = 0
        Me.TabPageDestiny.Text = "ดวงจีน"
        Me.ToolTipDestiny.SetToolTip(Me.TabPageDestiny, "Destiny")
        Me.TabPageDestiny.ToolTipText = "โป๊ยหยี่ สี่เถียว"
        '
        'TabControlMainDestinyDisplay
        '
        Me.TabControlMainDestinyDisplay.Controls.Add(Me.TabPageKalang5Thatu)
        Me.TabControlMainDestinyDisplay.Controls.Add(Me.TabPageQimenDunjia)
        Me.TabControlMainDestinyDisplay.Controls.Add(Me.TabPageWikheraahDwngBeuxngtn)
        Me.TabControlMainDestinyDisplay.Controls.Add(Me.TabPageKenthHoraSastr)
        Me.TabControlMainDestinyDisplay.Controls.Add(Me.TabPageCheiyngSae)
        Me.TabControlMainDestinyDisplay.Controls.Add(Me.TabPageKhwamHmayKhxngThatu)
        Me.TabControlMainDestinyDisplay.Controls.Add(Me.TabPageRlakKenthPheimTeim)
        Me.TabControlMainDestinyDisplay.Controls.Add(Me.TabPageMemo)
        Me.TabControlMainDestinyDisplay.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabControlMainDestinyDisplay.Location = New System.Drawing.Point(10, 104)
        Me.TabControlMainDestinyDisplay.Name = "TabControlMainDestinyDisplay"
        Me.TabControlMainDestinyDisplay.SelectedIndex = 0
        Me.TabControlMainDestinyDisplay.Size = New System.Drawing.Size(100, 100)
        Me.TabControlMainDestinyDisplay.TabIndex = 511
        '
        'TabPageKalang5Thatu
        '
        Me.TabPageKalang5Thatu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageKalang5Thatu.Controls.Add(Me.PanelKalang5Thatu)
        Me.TabPageKalang5Thatu.Location = New System.Drawing.Point(4, 33)
        Me.TabPageKalang5Thatu.Name = "TabPageKalang5Thatu"
        Me.TabPageKalang5Thatu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageKalang5Thatu.Size = New System.Drawing.Size(92, 63)
        Me.TabPageKalang5Thatu.TabIndex = 0
        Me.TabPageKalang5Thatu.Text = "วิเคราะห์ดวง"
        Me.TabPageKalang5Thatu.UseVisualStyleBackColor = True
        '
        'PanelKalang5Thatu
        '
        Me.PanelKalang5Thatu.AutoScroll = True
        Me.PanelKalang5Thatu.BackColor = System.Drawing.Color.White
        Me.PanelKalang5Thatu.Controls.Add(Me.ButtonPrintImageKalang5Thatu)
        Me.PanelKalang5Thatu.Controls.Add(Me.PanelValueAdj)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriBonYearJorn)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelKalang5ThatuRasriTT)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriBonMonthJorn)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriBonWaiJorn)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelKalang5ThatuRasriWaiJorn)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriBonYY)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriLangMonthJorn)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelKalang5ThatuRasriYearJorn)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriBonMM)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriLangTT)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriLangYearJorn)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelKalang5ThatuRasriMonthJorn)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriBonDD)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriLangDD)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriLangWaiJorn)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelKalang5ThatuRasriDD)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriBonTT)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriLangMM)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelKalang5ThatuRasriYY)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelKalang5ThatuRasriMM)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxKalang5ThatuRasriLangYY)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxAnalyzeDestinyIdea)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelProgrammer7)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelBriWar3)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBox5e)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelDiThi3)
        Me.PanelKalang5Thatu.Controls.Add(Me.Label5e2)
        Me.PanelKalang5Thatu.Controls.Add(Me.Label5e3)
        Me.PanelKalang5Thatu.Controls.Add(Me.Label5e4)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelBriWar2)
        Me.PanelKalang5Thatu.Controls.Add(Me.Label5e5)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelDiThi2)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelBriWar1)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelDiThi1)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxElementMeaning5)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxBalance)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxElementMeaning4)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelAnalyzeDestiny)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxElementMeaning3)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelMessageDestiny)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxElementMeaning2)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelKaLangBriWar)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxElementMeaning1)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelKaLangDiThi)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelElementMeaning)
        Me.PanelKalang5Thatu.Controls.Add(Me.Label5e1)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelElement3)
        Me.PanelKalang5Thatu.Controls.Add(Me.PictureBoxThermometer)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelElement4)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelThermometer)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelElement2)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelThermometerTotal)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelElement5)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelProgrammer2)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelElement1)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelThermometerPercent1)
        Me.PanelKalang5Thatu.Controls.Add(Me.Label5e)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelThermometerPercent2)
        Me.PanelKalang5Thatu.Controls.Add(Me.LabelBalance)
        Me.PanelKalang5Thatu.Controls.Add(Me.ShapeContainer10)
        Me.PanelKalang5Thatu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelKalang5Thatu.Location = New System.Drawing.Point(3, 3)
        Me.PanelKalang5Thatu.Name = "PanelKalang5Thatu"
        Me.PanelKalang5Thatu.Size = New System.Drawing.Size(82, 53)
        Me.PanelKalang5Thatu.TabIndex = 585
        '
        'ButtonPrintImageKalang5Thatu
        '
        Me.ButtonPrintImageKalang5Thatu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageKalang5Thatu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageKalang5Thatu.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageKalang5Thatu.Location = New System.Drawing.Point(690, 0)
        Me.ButtonPrintImageKalang5Thatu.Name = "ButtonPrintImageKalang5Thatu"
        Me.ButtonPrintImageKalang5Thatu.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageKalang5Thatu.TabIndex = 685
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageKalang5Thatu, "บันทึกรูปภาพ")
        Me.ButtonPrintImageKalang5Thatu.UseVisualStyleBackColor = True
        Me.ButtonPrintImageKalang5Thatu.Visible = False
        '
        'PanelValueAdj
        '
        Me.PanelValueAdj.AutoScroll = True
        Me.PanelValueAdj.Controls.Add(Me.LabelAdjustTirThis2)
        Me.PanelValueAdj.Controls.Add(Me.LabelAdjustTirThis1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustTirThisWood)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustTirThisFire)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustTirThisWater)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustTirThisGold)
        Me.PanelValueAdj.Controls.Add(Me.LabelAdjustTirphakhi2)
        Me.PanelValueAdj.Controls.Add(Me.LabelAdjustTirphakhi1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustTirphakhiWood)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustTirphakhiFire)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustTirphakhiWater)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustTirphakhiGold)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddGoldRemark2)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddGoldRemark1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddGold2)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddGold1)
        Me.PanelValueAdj.Controls.Add(Me.LabelMAXPowerElementAddColdWaterWater)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxMAXPowerElementAddColdWaterWater)
        Me.PanelValueAdj.Controls.Add(Me.LabelMAXPowerElementAddWarmFireFire)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxMAXPowerElementAddWarmFireFire)
        Me.PanelValueAdj.Controls.Add(Me.LabelMAXPowerElementAddWarmWoodFire)
        Me.PanelValueAdj.Controls.Add(Me.LabelMAXPowerElementAddColdGoldWater)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxMAXPowerElementAddWarmWoodFire)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxMAXPowerElementAddColdGoldWater)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddWarm4)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddWarmRemark3)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm14)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm13)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddCold3)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddWarm3)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddColdRemark2)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddWarmRemark2)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold11)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold12)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm12)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm11)
        Me.PanelValueAdj.Controls.Add(Me.LabelSumPowerElementAddWarm)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm9)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm10)
        Me.PanelValueAdj.Controls.Add(Me.LabelSumPowerElementAddCold)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold10)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold9)
        Me.PanelValueAdj.Controls.Add(Me.LabelShowAdjCold2)
        Me.PanelValueAdj.Controls.Add(Me.LabelShowAdjColdWarm2)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddCold2)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddWarm2)
        Me.PanelValueAdj.Controls.Add(Me.LabelValueTotal)
        Me.PanelValueAdj.Controls.Add(Me.LabelShowValueWarmCold)
        Me.PanelValueAdj.Controls.Add(Me.LabelAdjustColdRemark)
        Me.PanelValueAdj.Controls.Add(Me.LabelAdjustWarmRemark)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddColdRemark1)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddWarmRemark1)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddCold1)
        Me.PanelValueAdj.Controls.Add(Me.LabelPowerElementAddWarm1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold5)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold6)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold7)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold8)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold2)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold3)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddCold4)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm5)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm6)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm7)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm8)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm3)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm4)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxPowerElementAddWarm2)
        Me.PanelValueAdj.Controls.Add(Me.LabelThermometerDetail6)
        Me.PanelValueAdj.Controls.Add(Me.LabelThermometerDetail5)
        Me.PanelValueAdj.Controls.Add(Me.LabelThermometerDetail4)
        Me.PanelValueAdj.Controls.Add(Me.LabelThermometerDetail3)
        Me.PanelValueAdj.Controls.Add(Me.LabelThermometerDetail1)
        Me.PanelValueAdj.Controls.Add(Me.LabelShowAdj)
        Me.PanelValueAdj.Controls.Add(Me.LabelThermometerDetail2)
        Me.PanelValueAdj.Controls.Add(Me.LabelShowAdjColdWarm1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm12)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold12)
        Me.PanelValueAdj.Controls.Add(Me.LabelShowAdjCold1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm5)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm6)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm7)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm8)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm9)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm10)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm11)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold5)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold6)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold7)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold8)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold9)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold10)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold11)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm3)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm4)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxValueWarm1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold2)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxValueWarm2)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxValueWarm3)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustWarm2)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxValueCold1)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold3)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxValueCold2)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxAdjustCold4)
        Me.PanelValueAdj.Controls.Add(Me.TextBoxValueCold3)
        Me.PanelValueAdj.Location = New System.Drawing.Point(3, 804)
        Me.PanelValueAdj.Name = "PanelValueAdj"
        Me.PanelValueAdj.Size = New System.Drawing.Size(1115, 620)
        Me.PanelValueAdj.TabIndex = 684
        Me.PanelValueAdj.Visible = False
        '
        'LabelAdjustTirThis2
        '
        Me.LabelAdjustTirThis2.AutoSize = True
        Me.LabelAdjustTirThis2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAdjustTirThis2.Location = New System.Drawing.Point(833, 495)
        Me.LabelAdjustTirThis2.Name = "LabelAdjustTirThis2"
        Me.LabelAdjustTirThis2.Size = New System.Drawing.Size(243, 13)
        Me.LabelAdjustTirThis2.TabIndex = 756
        Me.LabelAdjustTirThis2.Text = "ทอง                  น้ำ                    ไม้                    ไฟ"
        '
        'LabelAdjustTirThis1
        '
        Me.LabelAdjustTirThis1.AutoSize = True
        Me.LabelAdjustTirThis1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAdjustTirThis1.Location = New System.Drawing.Point(826, 452)
        Me.LabelAdjustTirThis1.Name = "LabelAdjustTirThis1"
        Me.LabelAdjustTirThis1.Size = New System.Drawing.Size(79, 13)
        Me.LabelAdjustTirThis1.TabIndex = 755
        Me.LabelAdjustTirThis1.Text = "ปรับค่าไตรทิศ"
        '
        'TextBoxAdjustTirThisWood
        '
        Me.TextBoxAdjustTirThisWood.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBoxAdjustTirThisWood.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustTirThisWood.ForeColor = System.Drawing.Color.White
        Me.TextBoxAdjustTirThisWood.Location = New System.Drawing.Point(972, 469)
        Me.TextBoxAdjustTirThisWood.Name = "TextBoxAdjustTirThisWood"
        Me.TextBoxAdjustTirThisWood.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustTirThisWood.TabIndex = 754
        Me.TextBoxAdjustTirThisWood.Text = "1.03"
        '
        'TextBoxAdjustTirThisFire
        '
        Me.TextBoxAdjustTirThisFire.BackColor = System.Drawing.Color.Red
        Me.TextBoxAdjustTirThisFire.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustTirThisFire.ForeColor = System.Drawing.Color.White
        Me.TextBoxAdjustTirThisFire.Location = New System.Drawing.Point(1045, 469)
        Me.TextBoxAdjustTirThisFire.Name = "TextBoxAdjustTirThisFire"
        Me.TextBoxAdjustTirThisFire.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustTirThisFire.TabIndex = 753
        Me.TextBoxAdjustTirThisFire.Text = "1.1"
        '
        'TextBoxAdjustTirThisWater
        '
        Me.TextBoxAdjustTirThisWater.BackColor = System.Drawing.Color.Blue
        Me.TextBoxAdjustTirThisWater.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustTirThisWater.ForeColor = System.Drawing.Color.White
        Me.TextBoxAdjustTirThisWater.Location = New System.Drawing.Point(899, 469)
        Me.TextBoxAdjustTirThisWater.Name = "TextBoxAdjustTirThisWater"
        Me.TextBoxAdjustTirThisWater.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustTirThisWater.TabIndex = 752
        Me.TextBoxAdjustTirThisWater.Text = "1.1"
        '
        'TextBoxAdjustTirThisGold
        '
        Me.TextBoxAdjustTirThisGold.BackColor = System.Drawing.Color.Olive
        Me.TextBoxAdjustTirThisGold.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustTirThisGold.ForeColor = System.Drawing.Color.White
        Me.TextBoxAdjustTirThisGold.Location = New System.Drawing.Point(826, 469)
        Me.TextBoxAdjustTirThisGold.Name = "TextBoxAdjustTirThisGold"
        Me.TextBoxAdjustTirThisGold.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustTirThisGold.TabIndex = 751
        Me.TextBoxAdjustTirThisGold.Text = "1.03"
        '
        'LabelAdjustTirphakhi2
        '
        Me.LabelAdjustTirphakhi2.AutoSize = True
        Me.LabelAdjustTirphakhi2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAdjustTirphakhi2.Location = New System.Drawing.Point(533, 495)
        Me.LabelAdjustTirphakhi2.Name = "LabelAdjustTirphakhi2"
        Me.LabelAdjustTirphakhi2.Size = New System.Drawing.Size(243, 13)
        Me.LabelAdjustTirphakhi2.TabIndex = 750
        Me.LabelAdjustTirphakhi2.Text = "ทอง                  น้ำ                    ไม้                    ไฟ"
        '
        'LabelAdjustTirphakhi1
        '
        Me.LabelAdjustTirphakhi1.AutoSize = True
        Me.LabelAdjustTirphakhi1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelAdjustTirphakhi1.Location = New System.Drawing.Point(526, 452)
        Me.LabelAdjustTirphakhi1.Name = "LabelAdjustTirphakhi1"
        Me.LabelAdjustTirphakhi1.Size = New System.Drawing.Size(85, 13)
        Me.LabelAdjustTirphakhi1.TabIndex = 749
        Me.LabelAdjustTirphakhi1.Text = "ปรับค่าไตรภาคี"
        '
        'TextBoxAdjustTirphakhiWood
        '
        Me.TextBoxAdjustTirphakhiWood.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBoxAdjustTirphakhiWood.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustTirphakhiWood.ForeColor = System.Drawing.Color.White
        Me.TextBoxAdjustTirphakhiWood.Location = New System.Drawing.Point(672, 469)
        Me.TextBoxAdjustTirphakhiWood.Name = "TextBoxAdjustTirphakhiWood"
        Me.TextBoxAdjustTirphakhiWood.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustTirphakhiWood.TabIndex = 748
        Me.TextBoxAdjustTirphakhiWood.Text = "1.05"
        '
        'TextBoxAdjustTirphakhiFire
        '
        Me.TextBoxAdjustTirphakhiFire.BackColor = System.Drawing.Color.Red
        Me.TextBoxAdjustTirphakhiFire.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustTirphakhiFire.ForeColor = System.Drawing.Color.White
        Me.TextBoxAdjustTirphakhiFire.Location = New System.Drawing.Point(745, 469)
        Me.TextBoxAdjustTirphakhiFire.Name = "TextBoxAdjustTirphakhiFire"
        Me.TextBoxAdjustTirphakhiFire.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustTirphakhiFire.TabIndex = 747
        Me.TextBoxAdjustTirphakhiFire.Text = "1.2"
        '
        'TextBoxAdjustTirphakhiWater
        '
        Me.TextBoxAdjustTirphakhiWater.BackColor = System.Drawing.Color.Blue
        Me.TextBoxAdjustTirphakhiWater.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustTirphakhiWater.ForeColor = System.Drawing.Color.White
        Me.TextBoxAdjustTirphakhiWater.Location = New System.Drawing.Point(599, 469)
        Me.TextBoxAdjustTirphakhiWater.Name = "TextBoxAdjustTirphakhiWater"
        Me.TextBoxAdjustTirphakhiWater.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustTirphakhiWater.TabIndex = 746
        Me.TextBoxAdjustTirphakhiWater.Text = "1.2"
        '
        'TextBoxAdjustTirphakhiGold
        '
        Me.TextBoxAdjustTirphakhiGold.BackColor = System.Drawing.Color.Olive
        Me.TextBoxAdjustTirphakhiGold.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxAdjustTirphakhiGold.ForeColor = System.Drawing.Color.White
        Me.TextBoxAdjustTirphakhiGold.Location = New System.Drawing.Point(526, 469)
        Me.TextBoxAdjustTirphakhiGold.Name = "TextBoxAdjustTirphakhiGold"
        Me.TextBoxAdjustTirphakhiGold.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxAdjustTirphakhiGold.TabIndex = 745
        Me.TextBoxAdjustTirphakhiGold.Text = "1.05"
        '
        'LabelPowerElementAddGoldRemark2
        '
        Me.LabelPowerElementAddGoldRemark2.AutoSize = True
        Me.LabelPowerElementAddGoldRemark2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddGoldRemark2.ForeColor = System.Drawing.Color.Olive
        Me.LabelPowerElementAddGoldRemark2.Location = New System.Drawing.Point(611, 526)
        Me.LabelPowerElementAddGoldRemark2.Name = "LabelPowerElementAddGoldRemark2"
        Me.LabelPowerElementAddGoldRemark2.Size = New System.Drawing.Size(20, 39)
        Me.LabelPowerElementAddGoldRemark2.TabIndex = 744
        Me.LabelPowerElementAddGoldRemark2.Text = "5/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6/"
        Me.LabelPowerElementAddGoldRemark2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPowerElementAddGoldRemark1
        '
        Me.LabelPowerElementAddGoldRemark1.AutoSize = True
        Me.LabelPowerElementAddGoldRemark1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddGoldRemark1.ForeColor = System.Drawing.Color.Olive
        Me.LabelPowerElementAddGoldRemark1.Location = New System.Drawing.Point(444, 526)
        Me.LabelPowerElementAddGoldRemark1.Name = "LabelPowerElementAddGoldRemark1"
        Me.LabelPowerElementAddGoldRemark1.Size = New System.Drawing.Size(118, 39)
        Me.LabelPowerElementAddGoldRemark1.TabIndex = 742
        Me.LabelPowerElementAddGoldRemark1.Text = "ถ้าอยู่ในฤดู /9, /10, /11 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "จะเอาราศีมาคูณแต้ม" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ปรับค่าทุกครั้ง)"
        Me.LabelPowerElementAddGoldRemark1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTipDestiny.SetToolTip(Me.LabelPowerElementAddGoldRemark1, "ตาราง 5 หลักการ คือ ธาตุดินราศีบน จะปรับอุณหภูมิร้อน-เย็น ตามฤดู")
        '
        'TextBoxPowerElementAddGold2
        '
        Me.TextBoxPowerElementAddGold2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxPowerElementAddGold2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddGold2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddGold2.Location = New System.Drawing.Point(565, 547)
        Me.TextBoxPowerElementAddGold2.Name = "TextBoxPowerElementAddGold2"
        Me.TextBoxPowerElementAddGold2.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddGold2.TabIndex = 739
        Me.TextBoxPowerElementAddGold2.Text = "1.65"
        '
        'TextBoxPowerElementAddGold1
        '
        Me.TextBoxPowerElementAddGold1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxPowerElementAddGold1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddGold1.Location = New System.Drawing.Point(565, 521)
        Me.TextBoxPowerElementAddGold1.Name = "TextBoxPowerElementAddGold1"
        Me.TextBoxPowerElementAddGold1.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddGold1.TabIndex = 738
        Me.TextBoxPowerElementAddGold1.Text = "1.45"
        '
        'LabelMAXPowerElementAddColdWaterWater
        '
        Me.LabelMAXPowerElementAddColdWaterWater.AutoSize = True
        Me.LabelMAXPowerElementAddColdWaterWater.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelMAXPowerElementAddColdWaterWater.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMAXPowerElementAddColdWaterWater.ForeColor = System.Drawing.Color.Blue
        Me.LabelMAXPowerElementAddColdWaterWater.Location = New System.Drawing.Point(259, 472)
        Me.LabelMAXPowerElementAddColdWaterWater.Name = "LabelMAXPowerElementAddColdWaterWater"
        Me.LabelMAXPowerElementAddColdWaterWater.Size = New System.Drawing.Size(49, 26)
        Me.LabelMAXPowerElementAddColdWaterWater.TabIndex = 737
        Me.LabelMAXPowerElementAddColdWaterWater.Text = "ค่า MAX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(น้ำ+)"
        Me.ToolTipDestiny.SetToolTip(Me.LabelMAXPowerElementAddColdWaterWater, "หากผลรวมเกินค่า MAX จะใช้ค่า MAX มาคูณ ")
        '
        'TextBoxMAXPowerElementAddColdWaterWater
        '
        Me.TextBoxMAXPowerElementAddColdWaterWater.BackColor = System.Drawing.Color.RoyalBlue
        Me.TextBoxMAXPowerElementAddColdWaterWater.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxMAXPowerElementAddColdWaterWater.ForeColor = System.Drawing.Color.White
        Me.TextBoxMAXPowerElementAddColdWaterWater.Location = New System.Drawing.Point(262, 447)
        Me.TextBoxMAXPowerElementAddColdWaterWater.Name = "TextBoxMAXPowerElementAddColdWaterWater"
        Me.TextBoxMAXPowerElementAddColdWaterWater.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxMAXPowerElementAddColdWaterWater.TabIndex = 736
        Me.TextBoxMAXPowerElementAddColdWaterWater.Text = "1.13"
        '
        'LabelMAXPowerElementAddWarmFireFire
        '
        Me.LabelMAXPowerElementAddWarmFireFire.AutoSize = True
        Me.LabelMAXPowerElementAddWarmFireFire.BackColor = System.Drawing.Color.MistyRose
        Me.LabelMAXPowerElementAddWarmFireFire.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMAXPowerElementAddWarmFireFire.ForeColor = System.Drawing.Color.Red
        Me.LabelMAXPowerElementAddWarmFireFire.Location = New System.Drawing.Point(4, 472)
        Me.LabelMAXPowerElementAddWarmFireFire.Name = "LabelMAXPowerElementAddWarmFireFire"
        Me.LabelMAXPowerElementAddWarmFireFire.Size = New System.Drawing.Size(49, 26)
        Me.LabelMAXPowerElementAddWarmFireFire.TabIndex = 735
        Me.LabelMAXPowerElementAddWarmFireFire.Text = "ค่า MAX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ไฟ+)"
        Me.ToolTipDestiny.SetToolTip(Me.LabelMAXPowerElementAddWarmFireFire, "หากผลรวมเกินค่า MAX จะใช้ค่า MAX มาคูณ")
        '
        'TextBoxMAXPowerElementAddWarmFireFire
        '
        Me.TextBoxMAXPowerElementAddWarmFireFire.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxMAXPowerElementAddWarmFireFire.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxMAXPowerElementAddWarmFireFire.ForeColor = System.Drawing.Color.White
        Me.TextBoxMAXPowerElementAddWarmFireFire.Location = New System.Drawing.Point(7, 447)
        Me.TextBoxMAXPowerElementAddWarmFireFire.Name = "TextBoxMAXPowerElementAddWarmFireFire"
        Me.TextBoxMAXPowerElementAddWarmFireFire.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxMAXPowerElementAddWarmFireFire.TabIndex = 734
        Me.TextBoxMAXPowerElementAddWarmFireFire.Text = "1.13"
        Me.ToolTipDestiny.SetToolTip(Me.TextBoxMAXPowerElementAddWarmFireFire, "ค่าสูงสุดไฟและไฟ")
        '
        'LabelMAXPowerElementAddWarmWoodFire
        '
        Me.LabelMAXPowerElementAddWarmWoodFire.AutoSize = True
        Me.LabelMAXPowerElementAddWarmWoodFire.BackColor = System.Drawing.Color.MistyRose
        Me.LabelMAXPowerElementAddWarmWoodFire.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMAXPowerElementAddWarmWoodFire.ForeColor = System.Drawing.Color.Red
        Me.LabelMAXPowerElementAddWarmWoodFire.Location = New System.Drawing.Point(59, 472)
        Me.LabelMAXPowerElementAddWarmWoodFire.Name = "LabelMAXPowerElementAddWarmWoodFire"
        Me.LabelMAXPowerElementAddWarmWoodFire.Size = New System.Drawing.Size(51, 26)
        Me.LabelMAXPowerElementAddWarmWoodFire.TabIndex = 733
        Me.LabelMAXPowerElementAddWarmWoodFire.Text = "ค่า MAX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ไม้, ไฟ)"
        Me.ToolTipDestiny.SetToolTip(Me.LabelMAXPowerElementAddWarmWoodFire, "หากผลรวมเกินค่า MAX จะใช้ค่า MAX มาคูณ")
        '
        'LabelMAXPowerElementAddColdGoldWater
        '
        Me.LabelMAXPowerElementAddColdGoldWater.AutoSize = True
        Me.LabelMAXPowerElementAddColdGoldWater.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelMAXPowerElementAddColdGoldWater.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelMAXPowerElementAddColdGoldWater.ForeColor = System.Drawing.Color.Blue
        Me.LabelMAXPowerElementAddColdGoldWater.Location = New System.Drawing.Point(314, 472)
        Me.LabelMAXPowerElementAddColdGoldWater.Name = "LabelMAXPowerElementAddColdGoldWater"
        Me.LabelMAXPowerElementAddColdGoldWater.Size = New System.Drawing.Size(57, 26)
        Me.LabelMAXPowerElementAddColdGoldWater.TabIndex = 732
        Me.LabelMAXPowerElementAddColdGoldWater.Text = "ค่า MAX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ทอง, น้ำ)"
        Me.ToolTipDestiny.SetToolTip(Me.LabelMAXPowerElementAddColdGoldWater, "หากผลรวมเกินค่า MAX จะใช้ค่า MAX มาคูณ ")
        '
        'TextBoxMAXPowerElementAddWarmWoodFire
        '
        Me.TextBoxMAXPowerElementAddWarmWoodFire.BackColor = System.Drawing.Color.Red
        Me.TextBoxMAXPowerElementAddWarmWoodFire.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxMAXPowerElementAddWarmWoodFire.ForeColor = System.Drawing.Color.White
        Me.TextBoxMAXPowerElementAddWarmWoodFire.Location = New System.Drawing.Point(62, 447)
        Me.TextBoxMAXPowerElementAddWarmWoodFire.Name = "TextBoxMAXPowerElementAddWarmWoodFire"
        Me.TextBoxMAXPowerElementAddWarmWoodFire.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxMAXPowerElementAddWarmWoodFire.TabIndex = 731
        Me.TextBoxMAXPowerElementAddWarmWoodFire.Text = "1.25"
        Me.ToolTipDestiny.SetToolTip(Me.TextBoxMAXPowerElementAddWarmWoodFire, "ค่าสูงสุดไม้และไฟ")
        '
        'TextBoxMAXPowerElementAddColdGoldWater
        '
        Me.TextBoxMAXPowerElementAddColdGoldWater.BackColor = System.Drawing.Color.Blue
        Me.TextBoxMAXPowerElementAddColdGoldWater.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxMAXPowerElementAddColdGoldWater.ForeColor = System.Drawing.Color.White
        Me.TextBoxMAXPowerElementAddColdGoldWater.Location = New System.Drawing.Point(317, 447)
        Me.TextBoxMAXPowerElementAddColdGoldWater.Name = "TextBoxMAXPowerElementAddColdGoldWater"
        Me.TextBoxMAXPowerElementAddColdGoldWater.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxMAXPowerElementAddColdGoldWater.TabIndex = 730
        Me.TextBoxMAXPowerElementAddColdGoldWater.Text = "1.25"
        '
        'LabelPowerElementAddWarm4
        '
        Me.LabelPowerElementAddWarm4.AutoSize = True
        Me.LabelPowerElementAddWarm4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddWarm4.ForeColor = System.Drawing.Color.Red
        Me.LabelPowerElementAddWarm4.Location = New System.Drawing.Point(716, 526)
        Me.LabelPowerElementAddWarm4.Name = "LabelPowerElementAddWarm4"
        Me.LabelPowerElementAddWarm4.Size = New System.Drawing.Size(20, 39)
        Me.LabelPowerElementAddWarm4.TabIndex = 729
        Me.LabelPowerElementAddWarm4.Text = "4/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/7"
        Me.LabelPowerElementAddWarm4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPowerElementAddWarmRemark3
        '
        Me.LabelPowerElementAddWarmRemark3.AutoSize = True
        Me.LabelPowerElementAddWarmRemark3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddWarmRemark3.ForeColor = System.Drawing.Color.Red
        Me.LabelPowerElementAddWarmRemark3.Location = New System.Drawing.Point(740, 526)
        Me.LabelPowerElementAddWarmRemark3.Name = "LabelPowerElementAddWarmRemark3"
        Me.LabelPowerElementAddWarmRemark3.Size = New System.Drawing.Size(91, 39)
        Me.LabelPowerElementAddWarmRemark3.TabIndex = 728
        Me.LabelPowerElementAddWarmRemark3.Text = "เงื่อนไขพิเศษ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ทองผ่าไม้ไฟลุก" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "จะเพิ่มกำลังธาตุไฟ"
        Me.ToolTipDestiny.SetToolTip(Me.LabelPowerElementAddWarmRemark3, "ตารางพิเศษ")
        '
        'TextBoxPowerElementAddWarm14
        '
        Me.TextBoxPowerElementAddWarm14.BackColor = System.Drawing.Color.LightCoral
        Me.TextBoxPowerElementAddWarm14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm14.Location = New System.Drawing.Point(670, 546)
        Me.TextBoxPowerElementAddWarm14.Name = "TextBoxPowerElementAddWarm14"
        Me.TextBoxPowerElementAddWarm14.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm14.TabIndex = 727
        Me.TextBoxPowerElementAddWarm14.Text = "1.25"
        '
        'TextBoxPowerElementAddWarm13
        '
        Me.TextBoxPowerElementAddWarm13.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxPowerElementAddWarm13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddWarm13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddWarm13.Location = New System.Drawing.Point(670, 521)
        Me.TextBoxPowerElementAddWarm13.Name = "TextBoxPowerElementAddWarm13"
        Me.TextBoxPowerElementAddWarm13.Size = New System.Drawing.Size(43, 23)
        Me.TextBoxPowerElementAddWarm13.TabIndex = 726
        Me.TextBoxPowerElementAddWarm13.Text = "1.25"
        '
        'LabelPowerElementAddCold3
        '
        Me.LabelPowerElementAddCold3.AutoSize = True
        Me.LabelPowerElementAddCold3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddCold3.ForeColor = System.Drawing.Color.Blue
        Me.LabelPowerElementAddCold3.Location = New System.Drawing.Point(239, 526)
        Me.LabelPowerElementAddCold3.Name = "LabelPowerElementAddCold3"
        Me.LabelPowerElementAddCold3.Size = New System.Drawing.Size(20, 39)
        Me.LabelPowerElementAddCold3.TabIndex = 725
        Me.LabelPowerElementAddCold3.Text = "5/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6/"
        '
        'LabelPowerElementAddWarm3
        '
        Me.LabelPowerElementAddWarm3.AutoSize = True
        Me.LabelPowerElementAddWarm3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddWarm3.ForeColor = System.Drawing.Color.Red
        Me.LabelPowerElementAddWarm3.Location = New System.Drawing.Point(158, 526)
        Me.LabelPowerElementAddWarm3.Name = "LabelPowerElementAddWarm3"
        Me.LabelPowerElementAddWarm3.Size = New System.Drawing.Size(20, 39)
        Me.LabelPowerElementAddWarm3.TabIndex = 724
        Me.LabelPowerElementAddWarm3.Text = "5/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6/"
        Me.LabelPowerElementAddWarm3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPowerElementAddColdRemark2
        '
        Me.LabelPowerElementAddColdRemark2.AutoSize = True
        Me.LabelPowerElementAddColdRemark2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddColdRemark2.ForeColor = System.Drawing.Color.Blue
        Me.LabelPowerElementAddColdRemark2.Location = New System.Drawing.Point(308, 526)
        Me.LabelPowerElementAddColdRemark2.Name = "LabelPowerElementAddColdRemark2"
        Me.LabelPowerElementAddColdRemark2.Size = New System.Drawing.Size(109, 39)
        Me.LabelPowerElementAddColdRemark2.TabIndex = 723
        Me.LabelPowerElementAddColdRemark2.Text = "ถ้าอยู่ในฤดู /12, /1, /2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "จะเอาราศีมาคูณแต้ม" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ปรับค่าทุกครั้ง)"
        Me.ToolTipDestiny.SetToolTip(Me.LabelPowerElementAddColdRemark2, "ตาราง 6 หลักการ คือ ธาตุดินราศีบน จะปรับอุณหภูมิร้อน-เย็น ตามฤดู")
        '
        'LabelPowerElementAddWarmRemark2
        '
        Me.LabelPowerElementAddWarmRemark2.AutoSize = True
        Me.LabelPowerElementAddWarmRemark2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelPowerElementAddWarmRemark2.ForeColor = System.Drawing.Color.Red
        Me.LabelPowerElementAddWarmRemark2.Location = New System.Drawing.Point(4, 526)
        Me.LabelPowerElementAddWarmRemark2.Name = "LabelPowerElementAddWarmRemark2"
        Me.LabelPowerElementAddWarmRemark2.Size = New System.Drawing.Size(106, 39)
        Me.LabelPowerElementAddWarmRemark2.TabIndex = 722
        Me.LabelPowerElementAddWarmRemark2.Text = "ถ้าอยู่ในฤดู /6, /7, /8 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "จะเอาราศีมาคูณแต้ม" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ปรับค่าทุกค" &
            "รั้ง)"
        Me.LabelPowerElementAddWarmRemark2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTipDestiny.SetToolTip(Me.LabelPowerElementAddWarmRemark2, "ตาราง 5 หลักการ คือ ธาตุดินราศีบน จะปรับอุณหภูมิร้อน-เย็น ตามฤดู")
        '
        'TextBoxPowerElementAddCold11
        '
        Me.TextBoxPowerElementAddCold11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxPowerElementAddCold11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxPowerElementAddCold11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPowerElementAddCold11.Location = New System.Drawing.Point(262, 521)
    End Sub

End Class
