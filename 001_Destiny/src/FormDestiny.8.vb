' This code works the destiny form's controls and data. It recolours, dashes and links two sets of
' seven line shapes, the Bon set and the Lang set. It switches the birth month and year combo
' boxes between Thai and English month names and between Buddhist and Gregorian years. It saves
' named birth records to the data file at _DriveDATA, which OpenName later lists. It switches to
' rich mode, loading its images only once, and RunAsDrive picks a writable drive into _RunAsDrive,
' which SaveName uses when it creates its folder on removable media.
Imports System.Management
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Media

Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets all seven Bon shapes, the three paired connectors and the four single ones, back to
    ''' gray as a neutral state before they are coloured again.
    ''' </summary>
    Public Sub GrayLineShapeDestinyBon()

        LineShapeDestinyYYMMBon.BorderColor = Color.Gray
        LineShapeDestinyMMDDBon.BorderColor = Color.Gray
        LineShapeDestinyDDTTBon.BorderColor = Color.Gray
        LineShapeDestinyYYBon.BorderColor = Color.Gray
        LineShapeDestinyMMBon.BorderColor = Color.Gray
        LineShapeDestinyDDBon.BorderColor = Color.Gray
        LineShapeDestinyTTBon.BorderColor = Color.Gray

    End Sub

    Public Sub GrayLineShapeDestinyLang()

        LineShapeDestinyYYMMLang.BorderColor = Color.Gray
        LineShapeDestinyMMDDLang.BorderColor = Color.Gray
        LineShapeDestinyDDTTLang.BorderColor = Color.Gray
        LineShapeDestinyYYLang.BorderColor = Color.Gray
        LineShapeDestinyMMLang.BorderColor = Color.Gray
        LineShapeDestinyDDLang.BorderColor = Color.Gray
        LineShapeDestinyTTLang.BorderColor = Color.Gray

    End Sub

    ''' <summary>
    ''' The match ignores case because of ToLower, so "Wood" and "WOOD" both give green. An element
    ''' outside fire, wood, water and gold matches no Case and leaves every colour as it was. A
    ''' Nothing argument throws when ToLower is called.
    ''' </summary>
    Public Sub ColorLineShapeDestinyLang(ByVal _Element As String)

        Select Case _Element.ToLower
            Case "fire"
                LineShapeDestinyYYMMLang.BorderColor = Color.Red
                LineShapeDestinyMMDDLang.BorderColor = Color.Red
                LineShapeDestinyDDTTLang.BorderColor = Color.Red
                LineShapeDestinyYYLang.BorderColor = Color.Red
                LineShapeDestinyMMLang.BorderColor = Color.Red
                LineShapeDestinyDDLang.BorderColor = Color.Red
                LineShapeDestinyTTLang.BorderColor = Color.Red

            Case "wood"
                LineShapeDestinyYYMMLang.BorderColor = Color.Green
                LineShapeDestinyMMDDLang.BorderColor = Color.Green
                LineShapeDestinyDDTTLang.BorderColor = Color.Green
                LineShapeDestinyYYLang.BorderColor = Color.Green
                LineShapeDestinyMMLang.BorderColor = Color.Green
                LineShapeDestinyDDLang.BorderColor = Color.Green
                LineShapeDestinyTTLang.BorderColor = Color.Green

            Case "water"
                LineShapeDestinyYYMMLang.BorderColor = Color.Blue
                LineShapeDestinyMMDDLang.BorderColor = Color.Blue
                LineShapeDestinyDDTTLang.BorderColor = Color.Blue
                LineShapeDestinyYYLang.BorderColor = Color.Blue
                LineShapeDestinyMMLang.BorderColor = Color.Blue
                LineShapeDestinyDDLang.BorderColor = Color.Blue
                LineShapeDestinyTTLang.BorderColor = Color.Blue

            Case "gold"
                LineShapeDestinyYYMMLang.BorderColor = Color.Goldenrod
                LineShapeDestinyMMDDLang.BorderColor = Color.Goldenrod
                LineShapeDestinyDDTTLang.BorderColor = Color.Goldenrod
                LineShapeDestinyYYLang.BorderColor = Color.Goldenrod
                LineShapeDestinyMMLang.BorderColor = Color.Goldenrod
                LineShapeDestinyDDLang.BorderColor = Color.Goldenrod
                LineShapeDestinyTTLang.BorderColor = Color.Goldenrod
        End Select

    End Sub

    ''' <summary>
    ''' Only sets the dashed style; nothing in this code sets the Bon shapes back to solid.
    ''' </summary>
    Public Sub DashLineShapeDestinyBon()

        LineShapeDestinyYYMMBon.BorderStyle = DashStyle.Dash
        LineShapeDestinyMMDDBon.BorderStyle = DashStyle.Dash
        LineShapeDestinyDDTTBon.BorderStyle = DashStyle.Dash
        LineShapeDestinyYYBon.BorderStyle = DashStyle.Dash
        LineShapeDestinyMMBon.BorderStyle = DashStyle.Dash
        LineShapeDestinyDDBon.BorderStyle = DashStyle.Dash
        LineShapeDestinyTTBon.BorderStyle = DashStyle.Dash

    End Sub

    Public Sub DashLineShapeDestinyLang()

        LineShapeDestinyYYMMLang.BorderStyle = DashStyle.Dash
        LineShapeDestinyMMDDLang.BorderStyle = DashStyle.Dash
        LineShapeDestinyDDTTLang.BorderStyle = DashStyle.Dash
        LineShapeDestinyYYLang.BorderStyle = DashStyle.Dash
        LineShapeDestinyMMLang.BorderStyle = DashStyle.Dash
        LineShapeDestinyDDLang.BorderStyle = DashStyle.Dash
        LineShapeDestinyTTLang.BorderStyle = DashStyle.Dash

    End Sub

    ''' <summary>
    ''' Only ever turns connectors on and never hides one. YY shows YYMM, MM or DD shows MMDD, and
    ''' TT shows DDTT, so MMDD appears if either of its neighbours is visible.
    ''' </summary>
    Public Sub LinkLineShapeDestinyLang()

        If LineShapeDestinyYYLang.Visible = True Then
            LineShapeDestinyYYMMLang.Visible = True
        End If

        If LineShapeDestinyMMLang.Visible = True Then
            LineShapeDestinyMMDDLang.Visible = True
        End If

        If LineShapeDestinyDDLang.Visible = True Then
            LineShapeDestinyMMDDLang.Visible = True
        End If

        If LineShapeDestinyTTLang.Visible = True Then
            LineShapeDestinyDDTTLang.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Each month name is turned into its month number as English and then back into a Thai name.
    ''' Years move to the Buddhist era by adding 543, so 2000 becomes 2543. Calling this twice in a
    ''' row adds 543 twice, so it must alternate with ConvertDataToHK.
    ''' </summary>
    Public Sub ConvertDataToPH()

        ComboBoxBirthMonth.Text = MMToMonth(MonthToMM(ComboBoxBirthMonth.Text, "EN"), "TH")
        Dim IndexConvertDataPH As Integer
        For IndexConvertDataPH = 0 To ComboBoxBirthMonth.Items.Count - 1
            ComboBoxBirthMonth.Items(IndexConvertDataPH) = MMToMonth(MonthToMM(ComboBoxBirthMonth.Items(IndexConvertDataPH).ToString, "EN"), "TH")
        Next

        ' A year text that is empty or not a number is left as it is.
        If IsNumeric(ComboBoxBirthYear.Text) Then ComboBoxBirthYear.Text = CStr(CInt(ComboBoxBirthYear.Text) + 543)
        ' Unlike the Text above, each item goes through CInt without a check, so every item must
        ' already be a numeric string.
        For IndexConvertDataPH = 0 To ComboBoxBirthYear.Items.Count - 1
            ComboBoxBirthYear.Items(IndexConvertDataPH) = CStr(CInt(ComboBoxBirthYear.Items(IndexConvertDataPH)) + 543)
        Next

    End Sub

    ''' <summary>
    ''' The inverse of ConvertDataToPH. Thai month names go back to English, and years lose 543, so
    ''' 2543 becomes 2000.
    ''' </summary>
    Public Sub ConvertDataToHK()

        ComboBoxBirthMonth.Text = MMToMonth(MonthToMM(ComboBoxBirthMonth.Text, "TH"), "EN")
        Dim IndexConvertDataHK As Integer
        For IndexConvertDataHK = 0 To ComboBoxBirthMonth.Items.Count - 1
            ComboBoxBirthMonth.Items(IndexConvertDataHK) = MMToMonth(MonthToMM(ComboBoxBirthMonth.Items(IndexConvertDataHK).ToString, "TH"), "EN")
        Next

        If IsNumeric(ComboBoxBirthYear.Text) Then ComboBoxBirthYear.Text = CStr(CInt(ComboBoxBirthYear.Text) - 543)
        For IndexConvertDataHK = 0 To ComboBoxBirthYear.Items.Count - 1
            ComboBoxBirthYear.Items(IndexConvertDataHK) = CStr(CInt(ComboBoxBirthYear.Items(IndexConvertDataHK)) - 543)
        Next

    End Sub

    ''' <summary>
    ''' When the data file exists, the input panels are hidden and the name panel fills the form.
    ''' Each record line then becomes one list item. When there is no file, only a message is shown.
    ''' </summary>
    Public Sub OpenName()

        If System.IO.File.Exists(_DriveDATA) Then

            PanelInputMode.Visible = False
            PanelInput.Visible = False
            PanelName.Visible = True
            PanelName.Dock = DockStyle.Fill

            'Open .DAT File *Show Data Contacts In ListView

            ListViewName.Items.Clear()
            Dim NameIOStream As FileStream = New FileStream(_DriveDATA, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim ReadNameIOStream As StreamReader = New StreamReader(NameIOStream)
            Dim ReadNameLine As String = ""

            ' Any exception while reading is swallowed, so the list keeps whatever lines were
            ' added before the failure. The Finally block still closes the reader and the stream.
            Try
                Do
                    ReadNameLine = ReadNameIOStream.ReadLine
                    ' The item text is everything after the first ';', so "0512254314071;Name"
                    ' shows "Name". The image index is character 13, the gender digit, which is 1
                    ' here. A non-digit there gives -1, meaning no image. A line with no ';' shows
                    ' in full, because InStr returns 0.
                    ListViewName.Items.Add(Strings.Right(ReadNameLine, Len(ReadNameLine) - InStr(ReadNameLine, ";")), _
                                           CInt(IIf(IsNumeric(Mid(ReadNameLine, 13, 1)), Mid(ReadNameLine, 13, 1), -1)))

                Loop Until ReadNameIOStream.Peek = -1
            Catch ex As Exception
            Finally
                ReadNameIOStream.Close()
                NameIOStream.Close()
            End Try

        Else

            MessageBox.Show("ไม่มีข้อมูล", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    ''' <summary>
    ''' The name must be 1 to 254 characters long and contain none of ; \ / : * ? " &lt; &gt; |. The
    ''' ';' matters most, because it separates the record fields from the name.
    ''' </summary>
    Public Sub SaveName()

        If Len(TextBoxName.Text) > 0 And Len(TextBoxName.Text) < 255 And _
           InStr(TextBoxName.Text, ";") = 0 And InStr(TextBoxName.Text, "\") = 0 And InStr(TextBoxName.Text, "/") = 0 And _
           InStr(TextBoxName.Text, ":") = 0 And InStr(TextBoxName.Text, "*") = 0 And InStr(TextBoxName.Text, "?") = 0 And _
           InStr(TextBoxName.Text, Chr(34)) = 0 And InStr(TextBoxName.Text, "<") = 0 And InStr(TextBoxName.Text, ">") = 0 And _
           InStr(TextBoxName.Text, "|") = 0 Then

            Dim _DoubleName As Boolean = False

            ' Duplicates are found with the same name extraction as OpenName, using an exact,
            ' case-sensitive comparison. Read errors are swallowed, and _DoubleName keeps whatever
            ' it held when the error occurred.
            If System.IO.File.Exists(_DriveDATA) Then
                Dim NameIOStream As FileStream = New FileStream(_DriveDATA, FileMode.Open, FileAccess.Read, FileShare.Read)
                Dim ReadNameIOStream As StreamReader = New StreamReader(NameIOStream)
                Dim ReadNameLine As String = ""

                Try
                    Do
                        ReadNameLine = ReadNameIOStream.ReadLine
                        If Strings.Right(ReadNameLine, Len(ReadNameLine) - InStr(ReadNameLine, ";")) = TextBoxName.Text Then
                            _DoubleName = True
                        End If
                    Loop Until ReadNameIOStream.Peek = -1
                Catch ex As Exception
                Finally
                    ReadNameIOStream.Close()
                    NameIOStream.Close()
                End Try
            End If

            If _DoubleName = False Then

                ' The RALSAVOOffice folder is created under the chosen drive only when running on
                ' removable media, so RunAsDrive must have set _RunAsDrive first.
                If _RunOnRemoveable = True Then
                    If Not Directory.Exists(_RunAsDrive & "\" & "RALSAVOOffice") Then
                        System.IO.Directory.CreateDirectory(_RunAsDrive & "\" & "RALSAVOOffice")
                    End If
                End If

                ' Append creates the file if it does not exist. FileShare.None keeps other readers
                ' out until the Finally block closes the stream.
                Dim NameIOStream As FileStream = New FileStream(_DriveDATA, FileMode.Append, FileAccess.Write, FileShare.None)
                Dim WriteNameIOStream As StreamWriter = New StreamWriter(NameIOStream)
                Try
                    ' Record layout is DD MM YYYY HH CC G;Name. For example, day 5, month 12, year
                    ' 2543, time "14...", conception 7 and female give "0512254314071;Name". The
                    ' year is written in the Buddhist era, whichever era is shown. OpenName reads
                    ' the gender digit at character 13, which only lines up when the year has four
                    ' digits and the time text starts with two digits.
                    WriteNameIOStream.WriteLine(IIf(Len(ComboBoxBirthDay.Text) = 1, "0" & ComboBoxBirthDay.Text, ComboBoxBirthDay.Text).ToString & (IIf(Len(IIf(RadioButtonYearPH.Checked = True, MonthToMM(ComboBoxBirthMonth.Text, "TH"), MonthToMM(ComboBoxBirthMonth.Text, "EN")).ToString) = 1, "0" & IIf(RadioButtonYearPH.Checked = True, MonthToMM(ComboBoxBirthMonth.Text, "TH"), MonthToMM(ComboBoxBirthMonth.Text, "EN")).ToString, IIf(RadioButtonYearPH.Checked = True, MonthToMM(ComboBoxBirthMonth.Text, "TH"), MonthToMM(ComboBoxBirthMonth.Text, "EN")).ToString)).ToString & YYYYEra(ComboBoxBirthYear.Text, "TH") & Strings.Left(ComboBoxBirthTime.Text, 2) & IIf(Len(ComboBoxBirthConception.Text) = 1, "0" & ComboBoxBirthConception.Text, ComboBoxBirthConception.Text).ToString & (IIf(RadioButtonGenderMale.Checked = True, "0", "1")).ToString & ";" & TextBoxName.Text)
                    ' The memo controls are enabled only after a successful write. If the write
                    ' fails, they stay as they were.
                    MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    'Unlock
                    PanelControlMemo1.Enabled = True
                    PanelControlMemo2.Enabled = True
                    TextBoxMemo.Enabled = True
                Catch ex As Exception
                    MessageBox.Show("ไม่สามารถบันทึกข้อมูลได้", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    WriteNameIOStream.Close()
                    NameIOStream.Close()
                End Try

            Else
                ' Nothing is written when the name already exists.
                MessageBox.Show("รายชื่อซ้ำ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Else
            ' The message lists the forbidden characters, with Chr(34) standing for the double
            ' quote.
            MessageBox.Show("กรุณาป้อนข้อมูลให้ถูกต้อง ( ไม่สามารถใส่อักขระ ; \ / : * ? " & Chr(34) & " < > | )", _
                            "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' The bold state of LabelRichMode serves as the current-mode flag, so this runs only when
    ''' switching from classic mode. Calling it again while already in rich mode does nothing.
    ''' </summary>
    Public Sub OpenRichMode()

        If LabelRichMode.Font.Bold = False Then
            PanelClassicMode.Visible = False
            PanelRichMode.Visible = True
            LabelClassicMode.Font = New Font(LabelClassicMode.Font, FontStyle.Regular)
            LabelRichMode.Font = New Font(LabelRichMode.Font, FontStyle.Bold)
            'Load Image
            If _LoadImageRichMode = False Then
                ' The paths are relative, so they resolve against the current working directory. A
                ' missing file throws out of this method before _LoadImageRichMode is set, so the
                ' next call tries the load again.
                PanelRichMode.BackgroundImage = System.Drawing.Image.FromFile("Destiny\bg.dll")
                ButtonGenderBoy.Image = System.Drawing.Image.FromFile("Destiny\ge1.dll")
                ButtonGenderGirl.Image = System.Drawing.Image.FromFile("Destiny\ge2.dll")
                ButtonNumber0.Image = System.Drawing.Image.FromFile("Destiny\nb0.dll")
                ButtonNumber1.Image = System.Drawing.Image.FromFile("Destiny\nb1.dll")
                ButtonNumber2.Image = System.Drawing.Image.FromFile("Destiny\nb2.dll")
                ButtonNumber3.Image = System.Drawing.Image.FromFile("Destiny\nb3.dll")
                ButtonNumber4.Image = System.Drawing.Image.FromFile("Destiny\nb4.dll")
                ButtonNumber5.Image = System.Drawing.Image.FromFile("Destiny\nb5.dll")
                ButtonNumber6.Image = System.Drawing.Image.FromFile("Destiny\nb6.dll")
                ButtonNumber7.Image = System.Drawing.Image.FromFile("Destiny\nb7.dll")
                ButtonNumber8.Image = System.Drawing.Image.FromFile("Destiny\nb8.dll")
                ButtonNumber9.Image = System.Drawing.Image.FromFile("Destiny\nb9.dll")
                ButtonDel.Image = System.Drawing.Image.FromFile("Destiny\nbd.dll")
                ButtonBackspace.Image = System.Drawing.Image.FromFile("Destiny\nbb.dll")
                PictureBoxDayTouchAction.Image = System.Drawing.Image.FromFile("Destiny\al.dll")
                PictureBoxMonthTouchAction.Image = System.Drawing.Image.FromFile("Destiny\al.dll")
                PictureBoxYearTouchAction.Image = System.Drawing.Image.FromFile("Destiny\al.dll")
                PictureBoxTimeTouchAction.Image = System.Drawing.Image.FromFile("Destiny\al.dll")
                PictureBoxConceptionTouchAction.Image = System.Drawing.Image.FromFile("Destiny\al.dll")
                ButtonNameTouch.Image = System.Drawing.Image.FromFile("Destiny\op.dll")
                ButtonSaveTouch.Image = System.Drawing.Image.FromFile("Destiny\sa.dll")
                ' This is set only after every image loaded, so the files are read once per form
                ' instance.
                _LoadImageRichMode = True
            End If
            'Copy Data To Rich Mode
            CopyDataToRichMode()
        End If

    End Sub

    ''' <summary>
    ''' Returns root paths such as "C:\", in the order the system reports them.
    ''' </summary>
    Function ListAllDrives() As String()
        Return IO.Directory.GetLogicalDrives()
    End Function

    ''' <summary>
    ''' Chooses the first drive from D: through H: that is not a CD-ROM and accepts a test file, and
    ''' falls back to C:. For example, with C:\, D:\ as a CD-ROM and a writable E:\, D: is set and
    ''' then rejected, and E: passes the write test. That makes _RunAsDrive "E:\", and later drives
    ''' are skipped.
    ''' </summary>
    Public Sub RunAsDrive()

        Dim Index As String
        Dim _CheckAccess As Boolean = False

        For Each Index In ListAllDrives()
            ' Once a drive has passed both checks, _CheckAccess stays True and the remaining
            ' drives are ignored.
            If _CheckAccess = False Then
                If Index = "D:\" Then '"D:\" To Drive D, Etc.
                    _RunAsDrive = "D:\"
                    _CheckAccess = True
                    For Each di As IO.DriveInfo In IO.DriveInfo.GetDrives()
                        If di.DriveType = IO.DriveType.CDRom Then
                            ' DriveInfo.ToString returns the drive name, such as "D:\", so it
                            ' compares directly with _RunAsDrive.
                            If _RunAsDrive = di.ToString Then
                                _CheckAccess = False
                            End If
                        End If
                    Next
                End If

                If Index = "E:\" Then
                    _RunAsDrive = "E:\"
                    _CheckAccess = True
                    For Each di As IO.DriveInfo In IO.DriveInfo.GetDrives()
                        If di.DriveType = IO.DriveType.CDRom Then
                            If _RunAsDrive = di.ToString Then
                                _CheckAccess = False
                            End If
                        End If
                    Next
                End If

                If Index = "F:\" Then
                    _RunAsDrive = "F:\"
                    _CheckAccess = True
                    For Each di As IO.DriveInfo In IO.DriveInfo.GetDrives()
                        If di.DriveType = IO.DriveType.CDRom Then
                            If _RunAsDrive = di.ToString Then
                                _CheckAccess = False
                            End If
                        End If
                    Next
                End If

                If Index = "G:\" Then
                    _RunAsDrive = "G:\"
                    _CheckAccess = True
                    For Each di As IO.DriveInfo In IO.DriveInfo.GetDrives()
                        If di.DriveType = IO.DriveType.CDRom Then
                            If _RunAsDrive = di.ToString Then
                                _CheckAccess = False
                            End If
                        End If
                    Next
                End If

                If Index = "H:\" Then
                    _RunAsDrive = "H:\"
                    _CheckAccess = True
                    For Each di As IO.DriveInfo In IO.DriveInfo.GetDrives()
                        If di.DriveType = IO.DriveType.CDRom Then
                            If _RunAsDrive = di.ToString Then
                                _CheckAccess = False
                            End If
                        End If
                    Next
                End If

                ' A failed write clears the flag, which lets the loop go on to the next letter.
                If _CheckAccess = True Then
                    'write .dat.
                    Try
                        Using writer As StreamWriter = New StreamWriter(_RunAsDrive & "testwrite.dat")
                            writer.WriteLine("test")
                            writer.Close()
                        End Using
                    Catch ex As Exception
                        _CheckAccess = False
                    End Try
                End If
            End If
        Next

        ' If no candidate passed, C: is tried. If C: also cannot be written, the form shows the
        ' administrator message and closes.
        If _CheckAccess = False Then
            _RunAsDrive = "C:\"
            'write .dat.
            Try
                Using writer As StreamWriter = New StreamWriter(_RunAsDrive & "testwrite.dat")
                    writer.WriteLine("test")
                    writer.Close()
                End Using
            Catch ex As Exception
                MessageBox.Show("กรุณาเปิดโปรแกรมโดยคลิกขวาเลือกเมนู Run as Administrator หรือตั้งเป็นค่าถาวรที่ Properties > Privilege Level", "โปรแกรมไม่สามารถทำงานได้", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End Try
        End If

        ' Removes the probe file from the drive finally chosen, if the write there succeeded.
        If System.IO.File.Exists(_RunAsDrive & "testwrite.dat") Then
            System.IO.File.Delete(_RunAsDrive & "testwrite.dat")
        End If

    End Sub

End Class
