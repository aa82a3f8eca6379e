' Handles the button that moves the form from birth-data input to the horoscope display. It shows
' the display panels, loads the shared images once, copies the touch-mode fields into the birth
' combo boxes, and passes them to CashToHoroscope and DisplayHoroscope. It then builds a two-part
' chi (breath) text from the element codes returned by BreathMainMonth, BreathSecondaryMonth,
' BreathRasriBon and BreathYear1 or BreathYear2, and weighs hot codes against cold codes with
' BreathValue. If the window title contains PRO it runs the full analyses; otherwise it shows a
' reduced layout. Finally it fills the event and transit labels from the current date, and every
' step between the TH-era conversion at the start and the optional EN conversion at the end works
' on TH-era years.
Imports System.Globalization
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FormDestiny
    Inherits Form

    ''' <summary>
    ''' Runs on every click. Only the image loading is guarded so it happens once; panels, labels,
    ''' the breath text and the event values are recomputed each time.
    ''' </summary>
    Private Sub ButtonToHoroscope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonToHoroscope.Click

        Dim FirstDay As Boolean
        ' Number1 totals the BreathValue of cold codes (น) and Number2 totals that of hot codes (ฟ
        ' or ฟ+). Comparing the two picks the body-condition text further down.
        Dim Number1, Number2 As Integer
        Dim DescriptionBreath As String
        Dim RaSriBonOfCurrentYear, RaSriLangOfCurrentYear, RaSriBonOfCurrentMonth, RaSriLangOfCurrentMonth As String

        If Not PanelMainDestinyDisplay.Visible Then
            PanelMainDestinyDisplay.Visible = True
        End If
        ' The separate display form is shown only while the _ShowFormDisplayDestiny field is True.
        If _ShowFormDisplayDestiny Then
            FormDisplayDestiny.Show()
        End If

        ' _DisplayMonth_DayJorn runs when the label still holds "no" or when its text differs from
        ' the selected display font. When the two already match, the empty Case leaves the current
        ' display unchanged.
        If LabelDisplayMonth_DayJorn.Text = "no" Then
            _DisplayMonth_DayJorn()

        Else
            Select Case LabelDisplayMonth_DayJorn.Text
                Case ComboBoxDisplayFont.Text
                Case Else
                    _DisplayMonth_DayJorn()
            End Select
        End If
        ' Images load once per form instance because ImageList.Images.Add appends. Running this
        ' block again would put duplicates behind the existing entries.
        If Not _LoadImageHoroscope Then
            ' The loop bounds set the list sizes: five images each for ImageList5e and
            ' ImageListThermometer, seven for ImageListBalance and six for ImageListTabControl.
            ' Files load in number order, so index 0 holds file 1.
            For Indexs = 1 To 5
                ImageList5e.Images.Add(Image.FromFile("Destiny\el" & Indexs.ToString & ".dll"))
                ImageListThermometer.Images.Add(Image.FromFile("Destiny\th" & Indexs.ToString & ".dll"))
            Next
            For Indexs = 1 To 7
                ImageListBalance.Images.Add(Image.FromFile("Destiny\ba" & Indexs.ToString & ".dll"))
            Next
            For Indexs = 1 To 6
                ImageListTabControl.Images.Add(Image.FromFile("Destiny\tb" & Indexs.ToString & ".dll"))
            Next


            ' The paths are relative, so they resolve against the process's current directory.
            ' Each FromFile call creates a separate Image object, even where several controls use
            ' the same file.
            PictureBoxHuman.Image = Image.FromFile("Destiny\ra.dll")
            PictureBoxBookCalendar.Image = Image.FromFile("Destiny\cy.dll")

            Button_Preview.Image = Image.FromFile("Destiny\pr1.dll")
            Button_Print.Image = Image.FromFile("Destiny\pr2.dll")
            ButtonForm3.Image = Image.FromFile("Destiny\pr3.dll")
            ButtonForm1.Image = Image.FromFile("Destiny\pr4.dll")
            ButtonForm5.Image = Image.FromFile("Destiny\pr5.dll")
            ButtonForm2.Image = Image.FromFile("Destiny\pr6.dll")
            ButtonForm7.Image = Image.FromFile("Destiny\pr5.dll")
            ButtonForm6.Image = Image.FromFile("Destiny\pr7.dll")
            ButtonForm4.Image = Image.FromFile("Destiny\pr7.dll")
            PictureBox_Preview.Image = Image.FromFile("Destiny\ti.dll")
            PictureBox_Print.Image = Image.FromFile("Destiny\ti.dll")

            ButtonToInputHoroscope.Image = Image.FromFile("Destiny\tb1.dll")
            ButtonQuickPrint.Image = Image.FromFile("Destiny\tb2_32.dll")

            PictureBoxChngDDTT.Image = Image.FromFile("Destiny\chng.dll")
            PictureBoxChngMMDD.Image = Image.FromFile("Destiny\chng.dll")
            PictureBoxChngYYMM.Image = Image.FromFile("Destiny\chng.dll")

            ButtonMemoSave.Image = Image.FromFile("Destiny\na7.dll")
            ButtonMemoDelete.Image = Image.FromFile("Destiny\na2.dll")

            ButtonPrintImageCheiyngSae.Image = Image.FromFile("Destiny\pi.dll")
            ButtonPrintImageDestiny.Image = Image.FromFile("Destiny\pi.dll")
            ButtonPrintImageKalang5Thatu.Image = Image.FromFile("Destiny\pi.dll")
            ButtonPrintImageKenthHoraSastrList.Image = Image.FromFile("Destiny\pi.dll")
            ButtonPrintImageKenthHoraSastrTable.Image = Image.FromFile("Destiny\pi.dll")
            ButtonPrintImageKhwamHmayKhxngThatu.Image = Image.FromFile("Destiny\pi.dll")
            ButtonPrintImageMemo.Image = Image.FromFile("Destiny\pi.dll")
            ButtonPrintImageNabXim_Khwy.Image = Image.FromFile("Destiny\pi.dll")
            ButtonPrintImageWikheraahDwngBeuxngtn.Image = Image.FromFile("Destiny\pi.dll")
            ButtonPrintImageQimenDunjia.Image = Image.FromFile("Destiny\pi.dll")

            ButtonQmZoomin.Image = Image.FromFile("Destiny\zoomin.dll")
            ButtonQmZoomout.Image = Image.FromFile("Destiny\zoomout.dll")
            PanelControlMemo2.BackgroundImage = Image.FromFile("Destiny\bg.dll")
            PanelName.BackgroundImage = Image.FromFile("Destiny\bg.dll")

            ' The flag is set only after every load above has returned. If any FromFile throws,
            ' the flag stays False.
            _LoadImageHoroscope = True
        End If

        ' FirstDay stays True when the PH year option is already checked. Otherwise the data is
        ' converted to PH and the year text to the TH era here, and the False value triggers the
        ' reverse conversion at the end of this method.
        FirstDay = True
        If Not RadioButtonYearPH.Checked Then
            FirstDay = False
            'Convert HK(English) to PH (Thai)
            ConvertDataToPH()
            TextBoxYearTouch.Text = YYYYEra(TextBoxYearTouch.Text, "TH")
        End If

        ' In rich mode the touch text boxes are copied into the combo boxes, because the
        ' CashToHoroscope call below reads its inputs from the combo boxes.
        If PanelRichMode.Visible Then
            ComboBoxBirthDay.Text = TextBoxDayTouch.Text
            ComboBoxBirthMonth.Text = MMToMonth(TextBoxMonthTouch.Text, "TH")

            ' Clamps the year to the first and last entries of ComboBoxBirthYear. For a list
            ' running 2400 to 2600, a typed 2350 becomes 2400 and 2700 becomes 2600. CInt throws
            ' if the text or an item is not numeric.
            If CInt(TextBoxYearTouch.Text) < CInt(ComboBoxBirthYear.Items(0).ToString) Then
                TextBoxYearTouch.Text = ComboBoxBirthYear.Items(0).ToString
            End If
            If CInt(TextBoxYearTouch.Text) > CInt(ComboBoxBirthYear.Items(ComboBoxBirthYear.Items.Count - 1).ToString) Then
                TextBoxYearTouch.Text = ComboBoxBirthYear.Items(ComboBoxBirthYear.Items.Count - 1).ToString
            End If
            ComboBoxBirthYear.Text = TextBoxYearTouch.Text
            ' A one-character hour is padded to two digits, so 7 becomes 07 before PeriodOfTime
            ' receives it as the integer 7.
            If Len(TextBoxTimeTouch.Text) = 1 Then
                TextBoxTimeTouch.Text = "0" & TextBoxTimeTouch.Text
                PeriodOfTime(CInt(TextBoxTimeTouch.Text))
            End If
            ' Rebuilds the text from ComboBoxBirthTime: its first two characters, then its seventh
            ' character, then its last eight characters.
            TextBoxTimeTouch.Text = Strings.Left(ComboBoxBirthTime.Text, 2) & Mid(ComboBoxBirthTime.Text, 7, 1) & Strings.Right(ComboBoxBirthTime.Text, 8)
            ComboBoxBirthConception.Text = TextBoxConceptionTouch.Text
            ' Any gender text other than the exact male word ชาย selects female, including an
            ' empty box.
            If TextBoxGenderTouch.Text = "ชาย" Then
                RadioButtonGenderMale.Checked = True
            Else
                RadioButtonGenderFemale.Checked = True
            End If
        End If

        PanelInputMode.Visible = False
        PanelInput.Visible = False
        PanelDestinyDisplay.Visible = True

        ' Display style 1 docks the main panel left with tabs on top. Any other choice docks both
        ' the panel and the tab control at the top, with tabs on the left.
        If RadioButtonDisplay1.Checked Then
            PanelMainDestinyDisplay.Dock = DockStyle.Left
            TabControlMainDestinyDisplay.Dock = DockStyle.Fill
            TabControlMainDestinyDisplay.Alignment = TabAlignment.Top

        Else
            PanelMainDestinyDisplay.Dock = DockStyle.Top
            TabControlMainDestinyDisplay.Dock = DockStyle.Top
            TabControlMainDestinyDisplay.Alignment = TabAlignment.Left
        End If
        TabControlDisplayDestiny.SelectedIndex = 1
        LabelProgrammer1.Focus()

        LabelProgrammer7.Focus()
        LabelProgrammer8.Focus()
        LabelProgrammer9.Focus()
        LabelProgrammer10.Focus()
        LabelProgrammer11.Focus()
        LabelProgrammer12.Focus()
        LabelProgrammer13.Focus()

        ' Gender is passed as the Thai male or female word and the month as a number via
        ' MonthToMM. The hour is the first two characters of the time combo, and minutes are fixed
        ' at 00.
        CashToHoroscope(CStr(IIf(RadioButtonGenderMale.Checked = True, "ชาย", "หญิง")), ComboBoxBirthDay.Text, MonthToMM(ComboBoxBirthMonth.Text, "TH"), ComboBoxBirthYear.Text, Strings.Left(ComboBoxBirthTime.Text, 2), "00", ComboBoxBirthConception.Text, "YES")

        ' A name made only of spaces counts as empty and shows the dotted placeholder instead.
        If Len(Trim(TextBoxName.Text)) = 0 Then
            LabelToHoroscopeName.Text = "ชื่อ ................................"
        Else
            LabelToHoroscopeName.Text = "ชื่อ " & TextBoxName.Text
        End If
        ' Both header labels use +=, so the new text is added after whatever each label already
        ' held before this click.
        LabelToHoroscope1.Text += "  " & LabelCodeRaSri.Text
        LabelToHoroscope2.Text += " ... พ.ศ. " & LabelYearJorn.Text & " อายุ " & LabelAge.Text & " ปี (นับจีน)"

        DisplayHoroscope()

        ' Sends the embedded browser to an external page, passing day, numeric month, year and
        ' two-digit hour as query values. The year is the TH-era value set above.
        WebBrowserQimenDunjia.Navigate("https://fortune.example/qimendunjia/qimendunjia.aspx?from=destinypro&dd=" & ComboBoxBirthDay.Text & "&mm=" & MonthToMM(ComboBoxBirthMonth.Text, "TH") & "&yy=" & ComboBoxBirthYear.Text & "&tt=" & Strings.Left(ComboBoxBirthTime.Text, 2))

        'ชี่ (ปราณ) ที่มีปรากฏในร่างกายก่อนกำเนิดของท่าน

        LabelBreath1.Text = ""
        LabelBreath2.Text = ""
        DescriptionBreath = ""
        LabelBreath1.Text = "ชี่ (ปราณ) ที่มีปรากฏในร่างกายก่อนกำเนิดของท่าน"
        ' The main-month code gives the first phrase: ม wind, ฟ hot, ฟ+ very hot, ด moist, ท dry,
        ' น cold. Any other code adds nothing.
        Select Case BreathMainMonth(LabelRaSriMMLang.Text)
            Case "ม"
                DescriptionBreath += " ประกอบด้วย สภาวะลม"
            Case "ฟ"
                DescriptionBreath += " ประกอบด้วย สภาพร้อน"
            Case "ฟ+"
                DescriptionBreath += " ประกอบด้วย สภาพร้อนมาก"
            Case "ด"
                DescriptionBreath += " ประกอบด้วย ความชื้น"
            Case "ท"
                DescriptionBreath += " ประกอบด้วย สภาพแห้ง"
            Case "น"
                DescriptionBreath += " ประกอบด้วย สภาพเย็น"
        End Select
        ' The secondary-month code adds its phrase only when the main month has not already named
        ' the same element, so each element appears once in the text.
        Select Case BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text)
            Case "ม"
                If Not BreathMainMonth(LabelRaSriMMLang.Text) = "ม" Then
                    DescriptionBreath += " สภาวะลม"
                End If
            Case "ฟ"
                ' For a secondary ฟ, either hot variant in the main month suppresses the word. The
                ' &= "" branch leaves the text unchanged.
                Select Case BreathMainMonth(LabelRaSriMMLang.Text)
                    Case "ฟ+", "ฟ"
                        DescriptionBreath &= ""
                    Case Else
                        DescriptionBreath += " ร้อน"
                End Select

            Case "ฟ+"
                ' The hot family is matched on its first character, so a main ฟ or ฟ+ both
                ' suppress the very-hot word. For example, main ฟ with secondary ฟ+ adds nothing
                ' here.
                If Strings.Left(BreathMainMonth(LabelRaSriMMLang.Text), 1) <> "ฟ" Then
                    DescriptionBreath += " ร้อนมาก"
                End If
            Case "ด"
                If Not BreathMainMonth(LabelRaSriMMLang.Text) = "ด" Then
                    DescriptionBreath += " ความชื้น"
                End If
            Case "ท"
                If Not BreathMainMonth(LabelRaSriMMLang.Text) = "ท" Then
                    DescriptionBreath += " สภาพแห้ง"
                End If
            Case "น"
                If Not BreathMainMonth(LabelRaSriMMLang.Text) = "น" Then
                    DescriptionBreath += " สภาวะเย็น"
                End If
        End Select
        ' Each year-Bon code has a + or - strength. + forms add the plain phrase, - forms add the
        ' softer "rather" (ค่อนข้าง) wording, and both wind forms add the same phrase. Each is
        ' skipped when the main or secondary month already gives that element.
        Select Case BreathRasriBon(LabelRaSriYYBon.Text)
            Case "ด+"
                If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ด" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ด") Then
                    DescriptionBreath += " ความชื้น"
                End If
            Case "ด-"
                If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ด" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ด") Then
                    DescriptionBreath += " ค่อนข้างชื้น"
                End If
            Case "ท+"
                If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ท" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ท") Then
                    DescriptionBreath += " สภาพแห้ง"
                End If
            Case "ท-"
                If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ท" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ท") Then
                    DescriptionBreath += " ค่อนข้างแห้ง"
                End If
            Case "น+"
                If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "น" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "น") Then
                    DescriptionBreath += " สภาวะเย็น"
                End If
            Case "น-"
                If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "น" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "น") Then
                    DescriptionBreath += " ค่อนข้างเย็น"
                End If
            Case "ม+", "ม-"
                If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ม" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ม") Then
                    DescriptionBreath += " สภาวะลม"
                End If
            Case "ฟ+", "ฟ"
                If Not (Strings.Left(BreathMainMonth(LabelRaSriMMLang.Text), 1) = "ฟ" Or Strings.Left(BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text), 1) = "ฟ") Then
                    DescriptionBreath += " สภาวะร้อน"
                End If

        End Select
        ' The fourth source depends on the half-year of LabelRaSriMMLang. Months 3 to 8 use
        ' BreathYear1, months 9 to 2 use BreathYear2, and any other text adds nothing. The Bon
        ' code is compared on its first character, so its + or - does not matter here.
        Select Case LabelRaSriMMLang.Text
            Case "3", "4", "5", "6", "7", "8"
                Select Case BreathYear1(LabelRaSriYYLang.Text)
                    Case "ม"
                        If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ม" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ม" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "ม") Then
                            DescriptionBreath += " สภาวะลม"
                        End If
                    Case "ฟ", "ฟ+"
                        If Not (Strings.Left(BreathMainMonth(LabelRaSriMMLang.Text), 1) = "ฟ" Or Strings.Left(BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text), 1) = "ฟ" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "ฟ") Then
                            DescriptionBreath += " สภาวะร้อน"
                        End If
                    Case "ด"
                        If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ด" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ด" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "ด") Then
                            DescriptionBreath += " ค่อนข้างชื้น"
                        End If
                    Case "ท"
                        If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ท" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ท" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "ท") Then
                            DescriptionBreath += " สภาพแห้ง"
                        End If
                    Case "น"
                        If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "น" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "น" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "น") Then
                            DescriptionBreath += " สภาวะเย็น"
                        End If
                End Select
            Case "9", "10", "11", "12", "1", "2"
                Select Case BreathYear2(LabelRaSriYYLang.Text)
                    Case "ม"
                        If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ม" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ม" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "ม") Then
                            DescriptionBreath += " สภาวะลม"
                        End If
                    Case "ฟ", "ฟ+"
                        If Not (Strings.Left(BreathMainMonth(LabelRaSriMMLang.Text), 1) = "ฟ" Or Strings.Left(BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text), 1) = "ฟ" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "ฟ") Then
                            DescriptionBreath += " สภาวะร้อน"
                        End If
                    Case "ด"
                        If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ด" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ด" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "ด") Then
                            DescriptionBreath += " ค่อนข้างชื้น"
                        End If
                    Case "ท"
                        If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "ท" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ท" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "ท") Then
                            DescriptionBreath += " สภาพแห้ง"
                        End If
                    Case "น"
                        If Not (BreathMainMonth(LabelRaSriMMLang.Text) = "น" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "น" Or Strings.Left(BreathRasriBon(LabelRaSriYYBon.Text), 1) = "น") Then
                            DescriptionBreath += " สภาวะเย็น"
                        End If
                End Select
        End Select
        ' LabelBreath2 was cleared above, so it now holds a dash followed by the element list. The
        ' body-condition sentence is appended to it further down.
        LabelBreath2.Text += "-" & DescriptionBreath
        ' Only exact codes count in the totals: ฟ and ฟ+ add to Number2, น adds to Number1, and
        ' wind, moist and dry codes add nothing. A Bon code such as น+ or น- matches neither test.
        Number1 = 0
        Number2 = 0
        If BreathMainMonth(LabelRaSriMMLang.Text) = "ฟ" Or BreathMainMonth(LabelRaSriMMLang.Text) = "ฟ+" Then
            Number2 += BreathValue(BreathMainMonth(LabelRaSriMMLang.Text))
        ElseIf BreathMainMonth(LabelRaSriMMLang.Text) = "น" Then
            Number1 += BreathValue(BreathMainMonth(LabelRaSriMMLang.Text))
        End If

        If BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ฟ" Or BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "ฟ+" Then
            Number2 += BreathValue(BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text))
        ElseIf BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text) = "น" Then
            Number1 += BreathValue(BreathSecondaryMonth(LabelRaSriMMLang.Text, LabelRaSriYYLang.Text))
        End If

        If BreathRasriBon(LabelRaSriYYBon.Text) = "ฟ" Or BreathRasriBon(LabelRaSriYYBon.Text) = "ฟ+" Then
            Number2 += BreathValue(BreathRasriBon(LabelRaSriYYBon.Text))
        ElseIf BreathRasriBon(LabelRaSriYYBon.Text) = "น" Then
            Number1 += BreathValue(BreathRasriBon(LabelRaSriYYBon.Text))
        End If

        ' Uses the same month split as the text above, so exactly one of BreathYear1 or
        ' BreathYear2 contributes when the month text is 1 to 12.
        Select Case LabelRaSriMMLang.Text
            Case "3", "4", "5", "6", "7", "8"
                If BreathYear1(LabelRaSriYYLang.Text) = "ฟ" Or BreathYear1(LabelRaSriYYLang.Text) = "ฟ+" Then
                    Number2 += BreathValue(BreathYear1(LabelRaSriYYLang.Text))
                ElseIf BreathYear1(LabelRaSriYYLang.Text) = "น" Then
                    Number1 += BreathValue(BreathYear1(LabelRaSriYYLang.Text))
                End If
            Case "9", "10", "11", "12", "1", "2"
                If BreathYear2(LabelRaSriYYLang.Text) = "ฟ" Or BreathYear2(LabelRaSriYYLang.Text) = "ฟ+" Then
                    Number2 += BreathValue(BreathYear2(LabelRaSriYYLang.Text))
                ElseIf BreathYear2(LabelRaSriYYLang.Text) = "น" Then
                    Number1 += BreathValue(BreathYear2(LabelRaSriYYLang.Text))
                End If
        End Select

        DescriptionBreath = ", สภาพร่ายกายของท่าน "
        ' More cold weight than hot (Number1 > Number2) gives the cold, yang-deficient text. More
        ' hot weight gives the hot, yin-deficient text. A tie, including zero on both sides, goes
        ' to the balanced texts.
        Select Case Number1
            Case Is > Number2
                DescriptionBreath += "ค่อนไปทางหนาว และหยางพร่อง" & vbNewLine _
                & "- ให้ระวังเรื่องความหนาวเย็น อุณหภูมิร่างกายต่ำ แขนขาเย็น อวัยวะภายในมีพลังไม่เพียงพอ ระบบเผาผลาญไม่ดี (ระวังชี่หมุนเวียนเย็น)"
            Case Is < Number2
                DescriptionBreath += "ค่อนไปทางร้อน และหยินพร่อง" & vbNewLine _
                & "- ให้ระวังเรื่องความร้อนภายในสะสม อุณหภูมิในร่างกายสูง การรับประทานอาหารที่มีฤทธิ์ร้อน สารหยินพร่อง ฮอร์โมน หน้าตาแดง (ระวังชี่หมุนเวียนร้อน)"
            Case Else
                ' On a tie, the Bon code decides first: ฟ+ leans yin-deficient and น+ leans
                ' yang-deficient. Otherwise months 3 to 8 lean yin-deficient and 9 to 2 lean
                ' yang-deficient. For example, 0 against 0 with Bon ม+ and month 5 gives the
                ' balanced, yin-deficient text.
                Select Case BreathRasriBon(LabelRaSriYYBon.Text)
                    Case "ฟ+"
                        DescriptionBreath += "สมดุลเป็นกลาง ค่อนไปทางหยินพร่อง" & vbNewLine _
                        & "- ปรับตัวเข้ากับอุณหภูมิได้ดี จะรู้สึกไม่สบายตัวบ้างเมื่ออากาศร้อนขึ้น (ระวังชี่หมุนเวียนร้อน)"
                    Case "น+"
                        DescriptionBreath += "สมดุลเป็นกลาง ค่อนไปทางหยางพร่อง" & vbNewLine _
                        & "- ปรับตัวเข้ากับอุณหภูมิได้ดี จะรู้สึกไม่สบายตัวบ้างเมื่ออากาศหนาวเย็นขึ้น (ระวังชี่หมุนเวียนเย็น)"
                    Case Else
                        Select Case LabelRaSriMMLang.Text
                            Case "3", "4", "5", "6", "7", "8"
                                DescriptionBreath += "สมดุลเป็นกลาง ค่อนไปทางหยินพร่อง" & vbNewLine _
                                & "- ปรับตัวเข้ากับอุณหภูมิได้ดี จะรู้สึกไม่สบายตัวบ้างเมื่ออากาศร้อนขึ้น (ระวังชี่หมุนเวียนร้อน)"
                            Case "9", "10", "11", "12", "1", "2"
                                DescriptionBreath += "สมดุลเป็นกลาง ค่อนไปทางหยางพร่อง" & vbNewLine _
                                & "- ปรับตัวเข้ากับอุณหภูมิได้ดี จะรู้สึกไม่สบายตัวบ้างเมื่ออากาศหนาวเย็นขึ้น (ระวังชี่หมุนเวียนเย็น)"
                        End Select
                End Select
        End Select
        LabelBreath2.Text += DescriptionBreath
        ' InStr returns a 1-based position. The full path therefore runs only when PRO appears
        ' after the first character of the window title; otherwise only Power5Elements runs and
        ' the display is reduced.
        If InStr(Me.Text, "PRO") > 1 Then
            Power5Elements()
            DescriptionFortune()
            AnalyzeDestiny()
            CriterionAstrology()
        Else
            Power5Elements()
            ' The reduced mode hides every Bon and Lang destiny line and sets its dash style to
            ' Solid. It also hides the three change pictures and clears their _Chng flags, so the
            ' pictures and flags stay in step.
            LineShapeDestinyYYMMBon.Visible = False
            LineShapeDestinyMMDDBon.Visible = False
            LineShapeDestinyDDTTBon.Visible = False
            LineShapeDestinyYYBon.Visible = False
            LineShapeDestinyMMBon.Visible = False
            LineShapeDestinyDDBon.Visible = False
            LineShapeDestinyTTBon.Visible = False

            LineShapeDestinyYYMMLang.Visible = False
            LineShapeDestinyMMDDLang.Visible = False
            LineShapeDestinyDDTTLang.Visible = False
            LineShapeDestinyYYLang.Visible = False
            LineShapeDestinyMMLang.Visible = False
            LineShapeDestinyDDLang.Visible = False
            LineShapeDestinyTTLang.Visible = False

            LineShapeDestinyYYMMBon.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyMMDDBon.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyDDTTBon.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyYYBon.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyMMBon.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyDDBon.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyTTBon.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid

            LineShapeDestinyYYMMLang.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyMMDDLang.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyDDTTLang.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyYYLang.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyMMLang.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyDDLang.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
            LineShapeDestinyTTLang.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid

            PictureBoxChngYYMM.Visible = False
            PictureBoxChngMMDD.Visible = False
            PictureBoxChngDDTT.Visible = False
            _ChngYYMM = False
            _ChngMMDD = False
            _ChngDDTT = False
            ' The ChaiCoo result is used twice: as a number, offset by _DisplayFontB, to select an
            ' ImageListB image, and as label text. CInt must accept it, and the sum must be a
            ' valid index.
            PictureBoxShowRasriKhumKhlang.Image = ImageListB.Images(CInt(ChaiCoo(LabelRaSriDDBon.Text)) + _DisplayFontB)
            LabelShowRasriKhumKhlang3.Text = ChaiCoo(LabelRaSriDDBon.Text)

            ' The female test accepts both the Thai word and the English word Female.
            If LabelGender.Text = "หญิง" Or LabelGender.Text = "Female" Then
                LabelShowRasriLuk1.Visible = True
                LabelShowRasriLuk2.Visible = True
                PictureBoxShowRasriLuk.Visible = True
                LabelShowRasriLuk2.Text = RaSriLook(LabelRaSriYYBon.Text)
                PictureBoxShowRasriLuk.Image = ImageListB.Images(CInt(RaSriLook(LabelRaSriYYBon.Text)) + _DisplayFontB)
                RectangleShapeShowRasriLuk.Visible = True
            Else
                LabelShowRasriLuk1.Visible = False
                LabelShowRasriLuk2.Visible = False
                PictureBoxShowRasriLuk.Visible = False
                RectangleShapeShowRasriLuk.Visible = False

                ' With the Luk group hidden, the KhumKhlang group moves to fixed pixel positions.
                ' The female branch does not move it.
                LabelShowRasriKhumKhlang1.Location = New System.Drawing.Point(546, 4)
                LabelShowRasriKhumKhlang2.Location = New System.Drawing.Point(543, 22)
                LabelShowRasriKhumKhlang3.Location = New System.Drawing.Point(551, 125)
                PictureBoxShowRasriKhumKhlang.Location = New System.Drawing.Point(554, 75)
                RectangleShapeKhumKhlang.Location = New System.Drawing.Point(545, 40)

            End If
        End If

        'Transit 

        If Now.Month = 1 Then
            ' In January the current-year values come from the previous calendar year, so in
            ' January of year N they use N minus 1. From February on they use N itself.
            RaSriBonOfCurrentYear = RaSriYYBon(YYYYEra(CStr(Now.Year - 1), "TH"))
            RaSriLangOfCurrentYear = RaSriYYLang(YYYYEra(CStr(Now.Year - 1), "TH"))
        Else
            RaSriBonOfCurrentYear = RaSriYYBon(YYYYEra(Now.Year.ToString(Globalization.CultureInfo.CurrentCulture), "TH"))
            RaSriLangOfCurrentYear = RaSriYYLang(YYYYEra(Now.Year.ToString(Globalization.CultureInfo.CurrentCulture), "TH"))
        End If
        RaSriLangOfCurrentMonth = RaSriMMLang(Now.Month.ToString(Globalization.CultureInfo.CurrentCulture))
        ' The month Bon depends on the year Bon and month Lang computed just above, so this line
        ' must stay after them.
        RaSriBonOfCurrentMonth = RaSriMMBon(RaSriBonOfCurrentYear, RaSriLangOfCurrentMonth)

        ' The event year is always the current calendar year in the TH era, even in January when
        ' the year values above come from the previous year.
        NumericUpDownYearEvent.Text = YYYYEra(Now.Year.ToString(Globalization.CultureInfo.CurrentCulture), "TH")
        NumericUpDownMonthEvent.Text = Now.Month.ToString(Globalization.CultureInfo.CurrentCulture)
        LabelEventYear.Text = YYYYEra(Now.Year.ToString(Globalization.CultureInfo.CurrentCulture), "TH")
        LabelEventAge.Text = LabelAge.Text
        LabelEventRasriWaiJornBon.Text = LabelCurrentRasriWaiJornBon.Text
        LabelEventRasriWaiJornLang.Text = LabelCurrentRasriWaiJornLang.Text
        MemoWaiJorn()

        ' The memo button is enabled only once the age reaches LabelStartWaiJorn. Both labels must
        ' hold integers or CInt throws.
        If CInt(LabelEventAge.Text) >= CInt(LabelStartWaiJorn.Text) Then
            ButtonWaiJornMemo.Enabled = True
        Else
            ButtonWaiJornMemo.Enabled = False
        End If
        LabelEventRasriYYJornBon.Text = RaSriBonOfCurrentYear
        LabelEventRasriYYJornLang.Text = RaSriLangOfCurrentYear
        ' The LN values step back by age minus one. At age 1 the step is 0, so the event LN equals
        ' the birth LN.
        LabelEventRasriLNJornBon.Text = RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelAge.Text) - 1)
        LabelEventRasriLNJornLang.Text = RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelAge.Text) - 1)

        LabelEventRasriMMJornBon.Text = RaSriBonOfCurrentMonth
        LabelEventRasriMMJornLang.Text = RaSriLangOfCurrentMonth

        ' Undoes the conversion made at the start, returning the data to HK form and the year text
        ' to the EN era.
        If Not FirstDay Then
            'Convert PH(Thai) to HK (English)
            ConvertDataToHK()
            TextBoxYearTouch.Text = YYYYEra(TextBoxYearTouch.Text, "EN")
        End If

    End Sub
End Class
