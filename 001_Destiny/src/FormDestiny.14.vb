' Runs the main form's lifecycle and its touch-keypad input. Load reads the processor id and a
' volume serial to unlock extra controls, picks the data and settings file paths, applies the
' first eight lines of the settings file, fills the birth day, month, year, time and conception
' pickers, and seeds the touch fields with the current date and hour. FormClosing deletes two
' bitmap files under the run drive. Every digit button hands its digit to ProcessDestinytouch,
' while Del and Backspace edit the same touch fields. LabelTouchLine ("1" to "5") selects the
' active field, and each LabelColumn…Touch label is "0" while its field is empty.
Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

#Region " โปรแกรมเตรียมความพร้อม... รายการสำรองของระบบ "

    ''' <summary>
    ''' Each bitmap is checked before Delete, so closing without having produced one raises nothing.
    ''' The path is _RunAsDrive joined to the file name with plain concatenation and no separator
    ''' added.
    ''' </summary>
    Private Sub FormDestiny_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'ระบบ... ลบไฟล์ภาพ
        If System.IO.File.Exists(_RunAsDrive + "balance.bmp") = True Then
            System.IO.File.Delete(_RunAsDrive + "balance.bmp")
        End If
        If System.IO.File.Exists(_RunAsDrive + "thermometer.bmp") = True Then
            System.IO.File.Delete(_RunAsDrive + "thermometer.bmp")
        End If
    End Sub

#End Region

#Region " โปรแกรมเริ่มต้น... รายการรองรับหลัก "

    Private Sub FormDestiny_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Later branches test this title with InStr for "ADVANCE" and "BASIC", so editing the
        ' string changes which controls are unlocked or stripped below.
        Text = "RALSAVO Destiny PRO ADVANCE 1.30"
        'ระบบ... กำหนดไดรฟ์ หลัก
        Call RunAsDrive()
        'ระบบ... ตรวจสอบรุ่นโปรแกรม
        If InStr(Text, "ADVANCE") > 0 Then
            'ระบบ... ตรวจซีพียู
            Dim _VarCPUID As String = GetCPUID()
            ' Each case pairs one processor id with a fixed volume serial on one drive letter.
            ' Only when both match does it reveal the print-analysis option checkboxes, set
            ' _FormAJ and show the Form5 and Form7 buttons. A serial mismatch leaves the case
            ' through Exit Select with the defaults untouched, and an id matching no case unlocks
            ' nothing.
            Select Case _VarCPUID
                Case "178BFBFF00870F10" 'AJ - 2
                    Dim _VarKeyHard As String = GetVolumeSerialNumber("F")
                    If _VarKeyHard <> "AE05939B" Then
                        Exit Select
                    End If
                    CheckBoxOptionPrintAnalyze1.Visible = True
                    CheckBoxOptionPrintAnalyze2.Visible = True
                    _FormAJ = True
                    ButtonQuickPrintx2.Image = Image.FromFile("Destiny\tb2_32.dll")
                    ButtonQuickPrintx2.Text = "พิมพ์ด่วน"
                    ButtonQuickPrintx2.Visible = True
                    ButtonQuickPrintx2.Location = New Point(607, 5)
                    ButtonForm5.Visible = True
                    ButtonForm7.Visible = True
                Case "BFEBFBFF000706A1" 'AJ - 1
                    Dim _VarKeyHard As String = GetVolumeSerialNumber("C")
                    If _VarKeyHard <> "B4E4A1DE" Then
                        Exit Select
                    End If
                    CheckBoxOptionPrintAnalyze1.Visible = True
                    CheckBoxOptionPrintAnalyze2.Visible = True
                    _FormAJ = True
                    ButtonQuickPrintx2.Image = Image.FromFile("Destiny\tb2_32.dll")
                    ButtonQuickPrintx2.Text = "พิมพ์ด่วน"
                    ButtonQuickPrintx2.Visible = True
                    ButtonQuickPrintx2.Location = New Point(607, 5)
                    ButtonForm5.Visible = True
                    ButtonForm7.Visible = True
                Case "BFEBFBFF000506E3" 'AJ - 3
                    Dim _VarKeyHard As String = GetVolumeSerialNumber("C")
                    If _VarKeyHard <> "F0BE55B9" Then
                        Exit Select
                    End If
                    ' Unlike the other cases, this one does not set _FormAJ. It stops TimerClose,
                    ' shows PanelValueAdj and moves the top buttons to make room for the resized
                    ' display button.
                    TimerClose.Enabled = False
                    PanelValueAdj.Visible = True
                    ButtonDestinyDisplayAll.Text = "More..."
                    ButtonDestinyDisplayAll.Size = New System.Drawing.Size(170, 53)
                    ButtonToInputHoroscope.Location = New Point(180, 5)
                    ButtonNewProgramDestiny.Location = New Point(351, 5)
                    ButtonQuickPrintx2.Image = Image.FromFile("Destiny\tb2_32.dll")
                    ButtonQuickPrint.Text = "พิมพ์ x2"
                    ButtonQuickPrintx2.Visible = True
                    ButtonForm5.Visible = True
                    ButtonForm7.Visible = True
                Case "178BFBFF00300F10" 'AJ - 4 (AMD)
                    Dim _VarKeyHard As String = GetVolumeSerialNumber("E")
                    If _VarKeyHard <> "3E6675D2" Then
                        Exit Select
                    End If
                    CheckBoxOptionPrintAnalyze1.Visible = True
                    CheckBoxOptionPrintAnalyze2.Visible = True
                    _FormAJ = True
                    ButtonQuickPrintx2.Image = Image.FromFile("Destiny\tb2_32.dll")
                    ButtonQuickPrintx2.Text = "พิมพ์ด่วน"
                    ButtonQuickPrintx2.Visible = True
                    ' From this case on, the plain quick-print button is hidden as well, leaving
                    ' only the x2 button at the shared location.
                    ButtonQuickPrint.Visible = False
                    ButtonQuickPrintx2.Location = New Point(607, 5)
                    ButtonForm5.Visible = True
                    ButtonForm7.Visible = True
                Case "178BFBFF00100F62" 'AJ - 5 (AMD)
                    Dim _VarKeyHard As String = GetVolumeSerialNumber("C")
                    ' Two different serials are accepted for this processor id, and both run
                    ' identical bodies.
                    If _VarKeyHard = "4C15BD72" Then
                        CheckBoxOptionPrintAnalyze1.Visible = True
                        CheckBoxOptionPrintAnalyze2.Visible = True
                        _FormAJ = True
                        ButtonQuickPrintx2.Image = Image.FromFile("Destiny\tb2_32.dll")
                        ButtonQuickPrintx2.Text = "พิมพ์ด่วน"
                        ButtonQuickPrintx2.Visible = True
                        ButtonQuickPrint.Visible = False
                        ButtonQuickPrintx2.Location = New Point(607, 5)
                        ButtonForm5.Visible = True
                        ButtonForm7.Visible = True
                    ElseIf _VarKeyHard = "6C33509E" Then
                        CheckBoxOptionPrintAnalyze1.Visible = True
                        CheckBoxOptionPrintAnalyze2.Visible = True
                        _FormAJ = True
                        ButtonQuickPrintx2.Image = Image.FromFile("Destiny\tb2_32.dll")
                        ButtonQuickPrintx2.Text = "พิมพ์ด่วน"
                        ButtonQuickPrintx2.Visible = True
                        ButtonQuickPrint.Visible = False
                        ButtonQuickPrintx2.Location = New Point(607, 5)
                        ButtonForm5.Visible = True
                        ButtonForm7.Visible = True
                    End If
                ' This case sets _FormAJ and the quick-print button but leaves ButtonForm5 and
                ' ButtonForm7 hidden.
                Case "078BFBFF00100F63"
                    Dim _VarKeyHard As String = GetVolumeSerialNumber("D")
                    If _VarKeyHard = "9692FB95" Then
                        CheckBoxOptionPrintAnalyze1.Visible = True
                        CheckBoxOptionPrintAnalyze2.Visible = True
                        _FormAJ = True
                        ButtonQuickPrintx2.Image = Image.FromFile("Destiny\tb2_32.dll")
                        ButtonQuickPrintx2.Text = "พิมพ์ด่วน"
                        ButtonQuickPrintx2.Visible = True
                        ButtonQuickPrint.Visible = False
                        ButtonQuickPrintx2.Location = New Point(607, 5)
                    End If
            End Select
        Else
            ' The online button is hidden whenever the title lacks "ADVANCE".
            ButtonQimenOnline.Visible = False
        End If
        ' These lines run for every build and machine after the Select. The x2 button therefore
        ' always ends visible at (607, 5) with the text "พิมพ์ดวง", replacing the text any case
        ' set, and ButtonQuickPrint always ends hidden.
        ButtonQuickPrintx2.Image = Image.FromFile("Destiny\tb2_32.dll")
        ButtonQuickPrintx2.Text = "พิมพ์ดวง"
        ButtonQuickPrintx2.Visible = True
        ButtonQuickPrint.Visible = False
        ButtonQuickPrintx2.Location = New Point(607, 5)
        'ระบบ... ฐานข้อมูล
        'ระบบ... ตำแหน่งฐานข้อมูลหลัก
        If _RunOnRemoveable = True Then
            _DriveDATA = _RunAsDrive + "RALSAVOOffice\RALSAVODestiny.DAT"
            _DriveINI = _RunAsDrive + "RALSAVOOffice\RALSAVODestiny.INI"
        Else
            _DriveDATA = "RALSAVODestiny.DAT"
            _DriveINI = "RALSAVODestiny.INI"
        End If
        ComboBoxTabControlMainDestinyDisplayOpenTab.Text = "วิเคราะห์ดวง"
        If System.IO.File.Exists(_DriveINI) = True Then
            ' The settings file is opened read-only and lets other readers share it.
            Dim _FileStream As New System.IO.FileStream(_DriveINI, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
            Dim _StreamReader As New System.IO.StreamReader(_FileStream)
            ' The array holds nine lines (0 to 8). A longer file overruns the index, and the empty
            ' Catch swallows that, keeping the lines already read. Lines the file lacks stay
            ' Nothing, which equals none of the literals below, so each such setting takes its
            ' Else branch.
            Dim _INISetting(0 To 8) As String
            Dim _INIIndex As Integer = 0
            Try
                Do
                    _INISetting(_INIIndex) = _StreamReader.ReadLine
                    _INIIndex = _INIIndex + 1
                Loop Until _StreamReader.Peek() = -1
            Catch _err As Exception
            Finally
                _StreamReader.Close()
                _FileStream.Close()
            End Try
            If _INISetting(0) = "RichMode" Then
                RadioButtonSetRichMode.Checked = True
                Call OpenRichMode()
            Else
                RadioButtonSetClassicMode.Checked = True
            End If
            'ระบบ...หน้าจอแสดงดวง
            If _INISetting(1) = "Chinese" Then
                RadioButtonSetDisplay1.Checked = True
            Else
                RadioButtonSetDisplay2.Checked = True
            End If
            'ระบบ...การจัดเรียงตำแหน่งลายมือ
            If _INISetting(2) = "Horizontal" Then
                RadioButtonDisplay1.Checked = True
                RadioButtonSetLayout1.Checked = True
            Else
                RadioButtonDisplay2.Checked = True
                RadioButtonSetLayout2.Checked = True
            End If
            'หน้าจอพิมพ์ด่วน
            _QuickPrint = "Standard"
            If _INISetting(3) = "Form2" Then
                RadioButtonSetQuickPrint2.Checked = True
                _QuickPrint = _INISetting(3)
            Else
                RadioButtonSetQuickPrint1.Checked = True
            End If
            'ระบบ...หน้าจอเลือกตัวเลือก
            TabControlMainDestinyDisplay.SelectedIndex = 0
            Select Case _INISetting(4)
                Case "วิเคราะห์ดวง"
                    ComboBoxTabControlMainDestinyDisplayOpenTab.Text = "วิเคราะห์ดวง"
                    TabControlMainDestinyDisplay.SelectedIndex = 0
                Case "คี่มึ้งตุ้งกะ"
                    ComboBoxTabControlMainDestinyDisplayOpenTab.Text = "คี่มึ้งตุ้งกะ"
                    TabControlMainDestinyDisplay.SelectedIndex = 1
                Case "พยากรณ์ดวง"
                    ComboBoxTabControlMainDestinyDisplayOpenTab.Text = "พยากรณ์ดวง"
                    TabControlMainDestinyDisplay.SelectedIndex = 2
                Case "เกณฑ์โหราศาสตร์"
                    ComboBoxTabControlMainDestinyDisplayOpenTab.Text = "เกณฑ์โหราศาสตร์"
                    TabControlMainDestinyDisplay.SelectedIndex = 3
                Case "ทำนายเฉี่ยงแซ"
                    ComboBoxTabControlMainDestinyDisplayOpenTab.Text = "ทำนายเฉี่ยงแซ"
                    TabControlMainDestinyDisplay.SelectedIndex = 4
                Case "สุขภาพ"
                    ComboBoxTabControlMainDestinyDisplayOpenTab.Text = "สุขภาพ"
                    TabControlMainDestinyDisplay.SelectedIndex = 5
                Case "หลักเกณฑ์เพิ่มเติม"
                    ComboBoxTabControlMainDestinyDisplayOpenTab.Text = "หลักเกณฑ์เพิ่มเติม"
                    TabControlMainDestinyDisplay.SelectedIndex = 6
            End Select
            'ระบบ... เพิ่มคะแนน
            If _INISetting(5) = "Yes" Then
                CheckBoxPrintAnalyze1.Checked = True
                CheckBoxOptionPrintAnalyze1.Checked = True
            Else
                CheckBoxPrintAnalyze1.Checked = False
                CheckBoxOptionPrintAnalyze1.Checked = False
            End If
            'ระบบ... การแยกเพศอิทธิพล
            If _INISetting(6) = "Yes" Then
                CheckBoxPrintAnalyze2.Checked = True
                CheckBoxOptionPrintAnalyze2.Checked = True
            Else
                CheckBoxPrintAnalyze2.Checked = False
                CheckBoxOptionPrintAnalyze2.Checked = False
            End If
            'ระบบ... เพิ่มคะแนน
            If _INISetting(7) = "Yes" Then
                CheckBoxPrintAnalyze3.Checked = True
                CheckBoxOptionPrintAnalyze3.Checked = True
            Else
                CheckBoxPrintAnalyze3.Checked = False
                CheckBoxOptionPrintAnalyze3.Checked = False
            End If
        End If
        'ระบบ... ต้นฉบับผู้สร้าง
        LabelProgrammer1.ForeColor = Color.White
        LabelProgrammer2.ForeColor = Color.White
        LabelProgrammer3.ForeColor = Color.White
        LabelProgrammer4.ForeColor = Color.White
        LabelProgrammer5.ForeColor = Color.White
        LabelProgrammer6.ForeColor = Color.White
        LabelProgrammer7.ForeColor = Color.White
        LabelProgrammer8.ForeColor = Color.White
        LabelProgrammer9.ForeColor = Color.White
        LabelProgrammer10.ForeColor = Color.White
        LabelProgrammer11.ForeColor = Color.White
        LabelProgrammer12.ForeColor = Color.White
        LabelProgrammer13.ForeColor = Color.White
        LabelProgrammer14.ForeColor = Color.White
        LabelProgrammer15.ForeColor = Color.White
        LabelProgrammer16.ForeColor = Color.White
        'ระบบ... ตำแหน่งฟอร์ม
        Width = 1024
        Height = 738
        'ระบบ... จำนวนขนาด
        PanelLogo.Height = 82
        PanelInputMode.Height = 28
        PanelInput.Height = 620
        PanelDestinyDisplay.Dock = DockStyle.Fill
        WindowState = FormWindowState.Maximized
        PanelDestinyDisplay1.Height = 83
        PanelDestinyDisplay2.Height = 290
        PanelDestinyDisplay3.Height = 191
        PanelDestinyDisplay4.Height = 185
        PanelDestinyDisplay5.Height = 94
        PanelDestinyDisplay6.Height = 172
        PanelDestinyDisplay7.Height = 193
        PanelDestinyDisplay8.Height = 68
        ' The main panel height is the sum of only the panels left visible below (1, 2, 3, 4 and
        ' 8). That is 83 + 290 + 191 + 185 + 68 = 817, because panels 5 to 7 start hidden.
        PanelMainDestinyDisplay.Height = PanelDestinyDisplay1.Height + PanelDestinyDisplay2.Height + PanelDestinyDisplay3.Height + PanelDestinyDisplay4.Height + PanelDestinyDisplay8.Height
        PanelMainDestinyDisplay.Width = 720
        TabControlMainDestinyDisplay.Height = 840
        'ระบบ... ตำแหน่งตารางการแสดงผล
        PanelDestinyDisplay1.Dock = DockStyle.Top
        PanelDestinyDisplay2.Dock = DockStyle.Top
        PanelDestinyDisplay3.Dock = DockStyle.Top
        PanelDestinyDisplay4.Dock = DockStyle.Top
        PanelDestinyDisplay5.Dock = DockStyle.Top
        PanelDestinyDisplay6.Dock = DockStyle.Top
        PanelDestinyDisplay7.Dock = DockStyle.Top
        PanelDestinyDisplay8.Dock = DockStyle.Top
        PanelDestinyDisplay1.Visible = True
        PanelDestinyDisplay2.Visible = True
        PanelDestinyDisplay3.Visible = True
        PanelDestinyDisplay4.Visible = True
        PanelDestinyDisplay5.Visible = False
        PanelDestinyDisplay6.Visible = False
        PanelDestinyDisplay7.Visible = False
        PanelDestinyDisplay8.Visible = True
        ButtonDestinyDisplayAll.Enabled = True
        'ระบบ... แสดงข้อมูลวันเดือนปีเกิด
        For _IndexDay As Int16 = 1 To 31
            ComboBoxBirthDay.Items.Add(_IndexDay.ToString)
        Next
        For _IndexMonth As Int16 = 1 To 12
            ComboBoxBirthMonth.Items.Add(MMToMonth(_IndexMonth.ToString, "TH"))
        Next
        ' The calendar file is opened without an existence check. Each line's first four
        ' characters are taken as its year, and a year is added only when it differs from the
        ' previous line's. For example, lines starting 1950, 1950, 1951 add two entries, so the
        ' file must be grouped by year for the list to hold no duplicates.
        Dim _FileStreamYear As New System.IO.FileStream(_DriveCALENDAR, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
        Dim _StreamReaderYear As New System.IO.StreamReader(_FileStreamYear)
        Dim _YearInPartOld As String = ""
        Dim _YearInPartNew As String = ""
        Do
            _YearInPartNew = Microsoft.VisualBasic.Left(_StreamReaderYear.ReadLine, 4)
            If _YearInPartNew <> _YearInPartOld Then
                ComboBoxBirthYear.Items.Add(YYYYEra(_YearInPartNew, "TH"))
                _YearInPartOld = _YearInPartNew
            End If
        Loop Until _StreamReaderYear.Peek() = -1
        _StreamReaderYear.Close()
        _FileStreamYear.Close()
        ' Dropping the first and last entries leaves only the years strictly inside the file's
        ' range. The file therefore needs at least two distinct years, or the second RemoveAt
        ' throws.
        ComboBoxBirthYear.Items.RemoveAt(ComboBoxBirthYear.Items.Count - 1)
        ComboBoxBirthYear.Items.RemoveAt(0)
        ' The list ends with 13 slots: the single 00 hour, eleven two-hour slots from the loop,
        ' and the single 23 hour.
        ComboBoxBirthTime.Items.Add("00.00 - 00.59 น.")
        For _Index As Int16 = 1 To 21 Step 2
            ' IIf pads single-digit hours with a leading zero. _Index 1 yields "01.00 - 02.59 น."
            ' and _Index 21 yields "21.00 - 22.59 น.".
            ComboBoxBirthTime.Items.Add((IIf(Len(_Index.ToString) = 1, "0" + _Index.ToString, _Index.ToString)).ToString + ".00" + " - " + (IIf(Len((_Index + 1).ToString) = 1, "0" + (_Index + 1).ToString, (_Index + 1).ToString)).ToString + ".59 น.")
        Next
        ComboBoxBirthTime.Items.Add("23.00 - 23.59 น.")
        ' The conception picker offers 7 to 12, and 9 is set as the default below.
        For _Index As Int16 = 7 To 12
            ComboBoxBirthConception.Items.Add((_Index).ToString)
        Next
        ComboBoxBirthDay.Text = Now.Day.ToString
        'ระบบ... แสดงผลดวงดิจิตอล
        ComboBoxDisplayFont.Text = "แสดงผลดวงเป็นอักษรจีน"
        'ระบบ... แสดงเวลาปัจจุบัน
        TextBoxDayTouch.Text = Now.Day.ToString
        ComboBoxBirthMonth.Text = MMToMonth(Now.Month.ToString, "TH")
        TextBoxMonthTouch.Text = Now.Month.ToString
        ComboBoxBirthYear.Text = YYYYEra(Now.Year.ToString, "TH")
        TextBoxYearTouch.Text = YYYYEra(Now.Year.ToString, "TH")
        ' TextBoxTimeTouch is built from ComboBoxBirthTime.Text on the next lines, so its value
        ' depends on what PeriodOfTime leaves in that combo for the current hour.
        Call PeriodOfTime(Now.Hour())
        LabelTouchTime.Text = Now.Hour().ToString
        ' This compacts the slot text by keeping the first two characters, the seventh character
        ' and the last eight. For "01.00 - 02.59 น." that gives "01" + "-" + "02.59 น.", which is
        ' "01-02.59 น.".
        TextBoxTimeTouch.Text = Microsoft.VisualBasic.Left(ComboBoxBirthTime.Text, 2) & Microsoft.VisualBasic.Mid(ComboBoxBirthTime.Text, 7, 1) & Microsoft.VisualBasic.Right(ComboBoxBirthTime.Text, 8)
        ComboBoxBirthConception.Text = "9"
        TextBoxConceptionTouch.Text = "9"
        TextBoxGenderTouch.Text = "ชาย"
        ' The day field is the starting touch field. It is highlighted, LabelTouchLine is "1", and
        ' every column flag starts at "0".
        LabelDayTouch.BackColor = Color.Yellow
        _DisplayFontO = 0
        _DisplayFontB = 0
        LabelTouchLine.Text = "1"
        LabelColumnDayTouch.Text = "0"
        LabelColumnMonthTouch.Text = "0"
        LabelColumnYearTouch.Text = "0"
        LabelColumnTimeTouch.Text = "0"
        LabelColumnConceptionTouch.Text = "0"
        PictureBoxDayTouchAction.Visible = True
        TimerSetDisplay.Enabled = True
        ComboBoxBirthDay.Focus()
        ' The bounds come from the first and last year items, which are the strings returned by
        ' YYYYEra converted implicitly to Decimal, so those strings must parse as numbers.
        NumericUpDownYearEvent.Minimum = ComboBoxBirthYear.Items.Item(0)
        NumericUpDownYearEvent.Maximum = ComboBoxBirthYear.Items.Item(ComboBoxBirthYear.Items.Count - 1)
        ButtonName.Image = Image.FromFile("Destiny\op.dll")
        ButtonSave.Image = Image.FromFile("Destiny\sa.dll")
        ' The BASIC title strips the tab control, the display-layout radios and the three analysis
        ' options, and reshapes the quick-print button.
        If InStr(Me.Text, "BASIC") > 0 Then
            _QuickPrint = "Standard"
            LabelRadioButtonDisplay.Visible = False
            RadioButtonDisplay1.Visible = False
            RadioButtonDisplay2.Visible = False
            RadioButtonDisplay2.Checked = True
            TabControlMainDestinyDisplay.Visible = False
            ButtonDestinyDisplayAll.Visible = False
            ButtonToInputHoroscope.Location = New Point(4, 5)
            ButtonNewProgramDestiny.Visible = False
            ButtonQuickPrint.Text = "พิมพ์ดวงจีน"
            ButtonQuickPrint.Location = New Point(175, 5)
            ButtonQuickPrint.Size = New System.Drawing.Size(197, 53)
            ButtonQuickPrint.Font = New Drawing.Font("Tahoma", 20.25)
            ButtonQuickPrint.ForeColor = Color.Black
            ButtonQuickPrint.TextImageRelation = Windows.Forms.TextImageRelation.ImageBeforeText
            ' Index 4 is removed before index 2 so that the first removal does not shift the
            ' position of the second page to remove.
            TabControlDisplayDestiny.TabPages.RemoveAt(4)
            TabControlDisplayDestiny.TabPages.RemoveAt(2)
            CheckBoxPrintAnalyze1.Checked = False
            CheckBoxPrintAnalyze2.Checked = False
            CheckBoxPrintAnalyze3.Checked = False
        End If
        'ระบบ... แปลงค่า
        RadioButtonCalcRowPower7.Checked = False
        RadioButtonCalcRowPower4.Checked = True
    End Sub

#End Region

#Region " โหมดการทำงานด้านบนขวา "

    Private Sub LabelClassicMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelClassicMode.Click
        ' A bold label marks the active mode, so clicking classic while it is already active does
        ' nothing. Switching to classic bolds this label and un-bolds the rich label.
        If LabelClassicMode.Font.Bold Then Exit Sub
        PanelClassicMode.Visible = True
        PanelRichMode.Visible = False
        LabelClassicMode.Font = New Font(LabelClassicMode.Font, FontStyle.Bold)
        LabelRichMode.Font = New Font(LabelRichMode.Font, FontStyle.Regular)
    End Sub

    Private Sub LabelRichMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelRichMode.Click
        ' Rich mode setup is delegated to OpenRichMode, the same routine Load calls when the
        ' settings ask for rich mode.
        Call OpenRichMode()
    End Sub

#End Region

#Region " การป้อนเพศ "

    Private Sub ButtonGenderBoy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGenderBoy.Click
        ' The touch text and the hidden radio pair are kept consistent, with the other radio
        ' unchecked before this one is checked.
        TextBoxGenderTouch.Text = "ชาย"
        RadioButtonGenderFemale.Checked = False
        RadioButtonGenderMale.Checked = True
    End Sub

    Private Sub ButtonGenderGirl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGenderGirl.Click
        TextBoxGenderTouch.Text = "หญิง"
        RadioButtonGenderMale.Checked = False
        RadioButtonGenderFemale.Checked = True
    End Sub

#End Region

#Region " ปุ่ม... ตัวเลข "

    ''' <summary>
    ''' Each digit button passes its digit as a one-character string. All digit entry logic lives in
    ''' ProcessDestinytouch.
    ''' </summary>
    Private Sub ButtonNumber1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber1.Click
        Call ProcessDestinytouch("1")
    End Sub

    Private Sub ButtonNumber2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber2.Click
        Call ProcessDestinytouch("2")
    End Sub

    Private Sub ButtonNumber3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber3.Click
        Call ProcessDestinytouch("3")
    End Sub

    Private Sub ButtonNumber4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber4.Click
        Call ProcessDestinytouch("4")
    End Sub

    Private Sub ButtonNumber5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber5.Click
        Call ProcessDestinytouch("5")
    End Sub

    Private Sub ButtonNumber6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber6.Click
        Call ProcessDestinytouch("6")
    End Sub

    Private Sub ButtonNumber7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber7.Click
        Call ProcessDestinytouch("7")
    End Sub

    Private Sub ButtonNumber8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber8.Click
        Call ProcessDestinytouch("8")
    End Sub

    Private Sub ButtonNumber9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber9.Click
        Call ProcessDestinytouch("9")
    End Sub

    Private Sub ButtonNumber0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNumber0.Click
        Call ProcessDestinytouch("0")
    End Sub

#End Region

#Region " ปุ่ม... การแก้ไข "

    ''' <summary>
    ''' Every column flag is reset to "0". The touch text boxes are not cleared here, and
    ''' ActionTouchLine is then called with an empty string.
    ''' </summary>
    Private Sub ButtonDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel.Click
        'ระบบ... ยกเลิกข้อมูลปัจจุบัน
        LabelColumnDayTouch.Text = "0"
        LabelColumnMonthTouch.Text = "0"
        LabelColumnYearTouch.Text = "0"
        LabelColumnTimeTouch.Text = "0"
        LabelColumnConceptionTouch.Text = "0"
        Call ActionTouchLine("")
    End Sub

    Private Sub ButtonBackspace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackspace.Click
        ' LabelTouchLine picks the field to edit, and any other value does nothing. The last
        ' character is removed, the column flag becomes "1" while text remains, and it drops to
        ' "0" once the field is empty. For example, "12" becomes "1" with flag "1", then "" with
        ' flag "0". An already-empty field is left alone.
        Select Case LabelTouchLine.Text
            Case "1"
                If Len(TextBoxDayTouch.Text) > 0 Then
                    TextBoxDayTouch.Text = Microsoft.VisualBasic.Left(TextBoxDayTouch.Text, Len(TextBoxDayTouch.Text) - 1)
                    LabelColumnDayTouch.Text = "1"
                    If Len(TextBoxDayTouch.Text) = 0 Then LabelColumnDayTouch.Text = "0"
                End If
            Case "2"
                If Len(TextBoxMonthTouch.Text) > 0 Then
                    TextBoxMonthTouch.Text = Microsoft.VisualBasic.Left(TextBoxMonthTouch.Text, Len(TextBoxMonthTouch.Text) - 1)
                    LabelColumnMonthTouch.Text = "1"
                    If Len(TextBoxMonthTouch.Text) = 0 Then LabelColumnMonthTouch.Text = "0"
                End If
            Case "3"
                If Len(TextBoxYearTouch.Text) > 0 Then
                    TextBoxYearTouch.Text = Microsoft.VisualBasic.Left(TextBoxYearTouch.Text, Len(TextBoxYearTouch.Text) - 1)
                    LabelColumnYearTouch.Text = "1"
                    If Len(TextBoxYearTouch.Text) = 0 Then LabelColumnYearTouch.Text = "0"
                End If
            Case "4"
                If Len(TextBoxTimeTouch.Text) > 0 Then
                    TextBoxTimeTouch.Text = Microsoft.VisualBasic.Left(TextBoxTimeTouch.Text, Len(TextBoxTimeTouch.Text) - 1)
                    LabelColumnTimeTouch.Text = "1"
                    If Len(TextBoxTimeTouch.Text) = 0 Then LabelColumnTimeTouch.Text = "0"
                End If
            Case "5"
                If Len(TextBoxConceptionTouch.Text) > 0 Then
                    TextBoxConceptionTouch.Text = Microsoft.VisualBasic.Left(TextBoxConceptionTouch.Text, Len(TextBoxConceptionTouch.Text) - 1)
                    LabelColumnConceptionTouch.Text = "1"
                    If Len(TextBoxConceptionTouch.Text) = 0 Then LabelColumnConceptionTouch.Text = "0"
                End If
        End Select
    End Sub

#End Region

End Class
