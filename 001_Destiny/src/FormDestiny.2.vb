Imports System.Drawing.Text
Imports System.Drawing.Drawing2D

Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills a twelve-box month row and a day grid of 31 boxes, then frames the box for the current
    ''' month and the box for today. Each box holds one picture from a Bon list and one from a Lang
    ''' list. Every picture index is built the same way: a label written by CashToHoroscope goes
    ''' with an integer offset into RaSriBonIncrease or RaSriLangIncrease, CInt turns the returned
    ''' text into a number, and the font offset is added. Every position is derived from Now, so a
    ''' later call redraws against the clock at that moment. The results are left only in control
    ''' properties and _StartMonthJorn.
    ''' </summary>
    Public Sub _DisplayMonth_DayJorn()

        ' The heading takes the chosen font name from the combo box. The offsets _DisplayFontO and
        ' _DisplayFontB are only read in this method, never set.
        LabelDisplayMonth_DayJorn.Text = ComboBoxDisplayFont.Text
        ' LabelCheckDestinyInput holds "no" for the whole run and turns "yes" only as the last
        ' step. An exception anywhere in between leaves it at "no".
        LabelCheckDestinyInput.Text = "no"

        '-----------------------------เดือนผ่าน------------------------
        CashToHoroscope("ชาย", "15", Month(Now), YYYYEra(Year(Now), "TH"), "12", "00", "9", "NO")

        ' The call just above uses fixed arguments (day "15", the current month, the Thai-era
        ' year) rather than any user entry. Every LabelRaSri* label read in this method is read
        ' after that call. The Thai-era year is used only for headings; the leap-year test below
        ' asks YYYYEra for "EN".
        LabelRasriMonthJorn.Text = "เดือนจร ปี " & YYYYEra(Year(Now), "TH") '"เดือนจร ปี ๒๕๕๓"
        ' Month box m gets offset m - Month(Now) from the current month's value, so the current
        ' month's own box gets offset 0. In April, box 1 gets -3 and box 12 gets +8. Over the year
        ' the offsets run from -11 to +11, so RaSriBonIncrease is called with negative steps as
        ' well as positive ones.
        PictureBoxRasriMonthJornBon1.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 1 - Month(Now))) + _DisplayFontO)
        ' CInt needs numeric text back from RaSriBonIncrease; any other text throws
        ' InvalidCastException. _DisplayFontO shifts the index into the block of ImageListO for
        ' the chosen font style. An index below zero or past the end of the list throws
        ' ArgumentOutOfRangeException.
        PictureBoxRasriMonthJornBon2.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 2 - Month(Now))) + _DisplayFontO)
        ' Box 3 gets 3 - Month(Now), which is +2 in January, 0 in March and -9 in December. Only
        ' this offset differs between the twelve calls. The label text and _DisplayFontO are the
        ' same for each, so two boxes can differ only through what RaSriBonIncrease returns for
        ' their different offsets.
        PictureBoxRasriMonthJornBon3.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 3 - Month(Now))) + _DisplayFontO)
        ' Box 4 gets offset 0 in April, and that is the one call the Select Case on Now.Month
        ' later replaces with a highlight picture. In October the same line passes 4 - 10 = -6.
        PictureBoxRasriMonthJornBon4.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 4 - Month(Now))) + _DisplayFontO)
        ' Box 5 gets +4 in January and -7 in December. The constant in each offset must equal the
        ' box number. Otherwise the box would show the value for another month than the one the
        ' highlight case with the same number treats it as.
        PictureBoxRasriMonthJornBon5.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 5 - Month(Now))) + _DisplayFontO)
        ' Box 6 passes 6 - 8 = -2 in August and 0 in June.
        PictureBoxRasriMonthJornBon6.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 6 - Month(Now))) + _DisplayFontO)
        PictureBoxRasriMonthJornBon7.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 7 - Month(Now))) + _DisplayFontO)
        ' Box 8 passes +7 in January and -4 in December. Month(Now) is read again in each of these
        ' lines rather than once at the top.
        PictureBoxRasriMonthJornBon8.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 8 - Month(Now))) + _DisplayFontO)
        PictureBoxRasriMonthJornBon9.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 9 - Month(Now))) + _DisplayFontO)
        PictureBoxRasriMonthJornBon10.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 10 - Month(Now))) + _DisplayFontO)
        PictureBoxRasriMonthJornBon11.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 11 - Month(Now))) + _DisplayFontO)
        ' Box 12 gets the largest offset in any month, 12 - Month(Now): +11 in January and 0 in
        ' December. Box 1 gets the smallest, down to -11 in December. Between them, the two ends
        ' of the row bound the offsets RaSriBonIncrease receives from this row.
        PictureBoxRasriMonthJornBon12.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriMMBon.Text, 12 - Month(Now))) + _DisplayFontO)

        ' The Lang row follows the same month offsets as the Bon row above. It draws from its own
        ' list, ImageListB, and adds its own font offset, _DisplayFontB, independent of the Bon
        ' row's.
        PictureBoxRasriMonthJornLang1.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 1 - Month(Now))) + _DisplayFontB)
        ' Lang box 2 passes 2 - Month(Now), the same offset as Bon box 2. The two pictures in one
        ' month box therefore always use the same month offset, even though they start from
        ' different labels and draw from different lists.
        PictureBoxRasriMonthJornLang2.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 2 - Month(Now))) + _DisplayFontB)
        PictureBoxRasriMonthJornLang3.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 3 - Month(Now))) + _DisplayFontB)
        PictureBoxRasriMonthJornLang4.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 4 - Month(Now))) + _DisplayFontB)
        PictureBoxRasriMonthJornLang5.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 5 - Month(Now))) + _DisplayFontB)
        PictureBoxRasriMonthJornLang6.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 6 - Month(Now))) + _DisplayFontB)
        ' In July, Lang box 7 gets offset 0, and its picture is later replaced by the ImageListHB
        ' entry. In March the same line passes +4.
        PictureBoxRasriMonthJornLang7.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 7 - Month(Now))) + _DisplayFontB)
        PictureBoxRasriMonthJornLang8.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 8 - Month(Now))) + _DisplayFontB)
        PictureBoxRasriMonthJornLang9.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 9 - Month(Now))) + _DisplayFontB)
        PictureBoxRasriMonthJornLang10.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 10 - Month(Now))) + _DisplayFontB)
        PictureBoxRasriMonthJornLang11.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 11 - Month(Now))) + _DisplayFontB)
        ' Lang box 12 closes the plain month row. The Bon row and the Lang row read and write
        ' nothing in common, so their relative order does not change the result. Both must still
        ' finish before the month highlight that follows.
        PictureBoxRasriMonthJornLang12.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriMMLang.Text, 12 - Month(Now))) + _DisplayFontB)

        ' _StartMonthJorn joins January's Bon and Lang values (offset 1 - Month(Now)), each padded
        ' to two digits. For example, Bon "3" and Lang "11" give "0311". IIf evaluates all three
        ' of its arguments, so each Increase function is called three times here with identical
        ' arguments.
        _StartMonthJorn = IIf(Len(RaSriBonIncrease(LabelRaSriMMBon.Text, 1 - Month(Now))) = 1, "0" & RaSriBonIncrease(LabelRaSriMMBon.Text, 1 - Month(Now)), RaSriBonIncrease(LabelRaSriMMBon.Text, 1 - Month(Now))).ToString &
                              IIf(Len(RaSriLangIncrease(LabelRaSriMMLang.Text, 1 - Month(Now))) = 1, "0" & RaSriLangIncrease(LabelRaSriMMLang.Text, 1 - Month(Now)), RaSriLangIncrease(LabelRaSriMMLang.Text, 1 - Month(Now))).ToString

        ' This runs after all twelve plain images are set so it can replace the current month's
        ' pair with the highlight lists. If the order were swapped, the plain image would end up
        ' on top. The highlight index uses the label value itself, where the plain image for this
        ' box passed offset 0.
        Select Case Now.Month
            ' Case k always targets box k, because month box m stands for calendar month m in the
            ' offsets above. Now.Month is always 1 to 12, so exactly one case runs, and this
            ' method turns on exactly one month rectangle.
            Case 1
                ' The rectangle and the two pictures are separate controls, so it makes no
                ' difference whether Visible is set before or after the images.
                RectangleShapeRasriMonthJorn1.Visible = True
                ' CInt requires the label to hold integer text. The same font offset is added here
                ' as for the plain list, so ImageListHO must have the same per-font layout as
                ' ImageListO for the highlight to show the same sign.
                PictureBoxRasriMonthJornBon1.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                ' CInt(LabelRaSriMMLang.Text) throws InvalidCastException on text that is not
                ' numeric. That throw would skip everything after it, including the whole day grid
                ' and the "yes" flag.
                PictureBoxRasriMonthJornLang1.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            Case 2
                RectangleShapeRasriMonthJorn2.Visible = True
                PictureBoxRasriMonthJornBon2.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang2.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            Case 3
                RectangleShapeRasriMonthJorn3.Visible = True
                PictureBoxRasriMonthJornBon3.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang3.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            ' In April the plain pass gave boxes 1 to 3 offsets -3 to -1 and box 4 offset 0. Only
            ' box 4 is changed here.
            Case 4
                RectangleShapeRasriMonthJorn4.Visible = True
                PictureBoxRasriMonthJornBon4.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang4.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            Case 5
                RectangleShapeRasriMonthJorn5.Visible = True
                PictureBoxRasriMonthJornBon5.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang5.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            ' In June only box 6, drawn above with offset 6 - 6 = 0, gets the highlight lists.
            ' Boxes 7 to 12 keep plain pictures with offsets +1 to +6.
            Case 6
                RectangleShapeRasriMonthJorn6.Visible = True
                PictureBoxRasriMonthJornBon6.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang6.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            Case 7
                RectangleShapeRasriMonthJorn7.Visible = True
                PictureBoxRasriMonthJornBon7.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang7.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            Case 8
                RectangleShapeRasriMonthJorn8.Visible = True
                PictureBoxRasriMonthJornBon8.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang8.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            Case 9
                RectangleShapeRasriMonthJorn9.Visible = True
                PictureBoxRasriMonthJornBon9.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang9.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            Case 10
                RectangleShapeRasriMonthJorn10.Visible = True
                PictureBoxRasriMonthJornBon10.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang10.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            Case 11
                RectangleShapeRasriMonthJorn11.Visible = True
                PictureBoxRasriMonthJornBon11.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang11.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
            ' In December, boxes 1 to 11 keep their plain pictures with offsets -11 to -1, and
            ' only box 12 is swapped here.
            Case 12
                RectangleShapeRasriMonthJorn12.Visible = True
                PictureBoxRasriMonthJornBon12.Image = ImageListHO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
                PictureBoxRasriMonthJornLang12.Image = ImageListHB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
        End Select

        '-----------------------------เดือนจร------------------------

        '-----------------------------วันจร------------------------
        'END , BEGIN 'วันจร
        Dim NowDay_ As Integer
        ' NowDay_ ends up as the length of the current month (28 to 31), not today's date. Every
        ' day box and day label below counts back from it. The outer Select Case on it needs no
        ' Case Else because only those four values can come out of this expression.
        Dim TrueMonth30 As Boolean = Now.Month = 4 Or Now.Month = 6 Or Now.Month = 9 Or Now.Month = 11
        ' This string is used only when TrueMonth30 holds, for April, June, September and
        ' November.
        Dim EndDayOfMonth As String = "30"
        ' February and the 30-day months never overlap, so the order in which the IIf below tests
        ' TrueMonth30 and TrueMonth2 cannot change the result. A month that matches neither gets
        ' "31". For year digits "00" the division test compares 0 with 0, so that February gets 29
        ' days.
        Dim TrueMonth2 As Boolean = Now.Month = 2
        ' February's length rests only on whether the last two digits of the year returned for
        ' "EN" divide by 4. Double4Year is compared with the same division truncated by Int. "24"
        ' gives 6 against 6, so 29 days. "23" gives 5.75 against 5, so 28 days.
        Dim Double4Year As Double = CInt(Microsoft.VisualBasic.Right(YYYYEra(Year(Now).ToString, "EN"), 2)) / 4
        ' IIf evaluates all of its arguments, so the February test and the YYYYEra call run in
        ' every month. Only the chosen string, "30", "29", "28" or "31", reaches CInt.
        NowDay_ = CInt(IIf(TrueMonth30, EndDayOfMonth, IIf(TrueMonth2, _
                                                           IIf(Double4Year = Int(CInt(Microsoft.VisualBasic.Right(YYYYEra(Year(Now).ToString, "EN"), 2)) / 4), "29", "28"), "31")))
        ' The day heading shows the short month name and the Thai-era year of the month being
        ' drawn.
        LabelRasriDayJorn_2.Text = MMToMonthShortness(Now.Month, "TH") & " " & YYYYEra(Year(Now), "TH")

        'ขึ้น มาเท่าไหร่ก็ให้ลบเท่านั้น แต่อาจใช้ระบบลดช่วยได้ เพื่อความ Antialias
        PictureBoxRasriDayJornBon31.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 15)) + _DisplayFontO)
        ' Boxes 31 down to 18 are filled here for every month length. For each box the offset
        ' equals the day number its label shows minus 15. The value read from LabelRaSriDDBon
        ' therefore sits at day 15, the same day "15" passed to CashToHoroscope above. In a 31-day
        ' month, box 31 shows day 31 with offset 16 and box 18 shows day 18 with offset 3. In a
        ' 28-day month, box 31 shows day 28 with offset 13 and box 18 shows day 15 with offset 0.
        PictureBoxRasriDayJornBon30.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 16)) + _DisplayFontO)
        ' Box 29 passes NowDay_ - 17: 14 for day 29 of a 31-day month, and 11 for day 26 of a
        ' 28-day month. The subtrahend grows by one for each box going down, which keeps every
        ' offset equal to the shown day minus 15.
        PictureBoxRasriDayJornBon29.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 17)) + _DisplayFontO)
        PictureBoxRasriDayJornBon28.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 18)) + _DisplayFontO)
        PictureBoxRasriDayJornBon27.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 19)) + _DisplayFontO)
        ' Box 26 passes NowDay_ - 20: 11 in a 31-day month, where it shows day 26, and 8 in a
        ' 28-day month, where it shows day 23.
        PictureBoxRasriDayJornBon26.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 20)) + _DisplayFontO)
        PictureBoxRasriDayJornBon25.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 21)) + _DisplayFontO)
        PictureBoxRasriDayJornBon24.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 22)) + _DisplayFontO)
        ' Box 23 passes NowDay_ - 23, which is 8, 7, 6 or 5 for month lengths 31, 30, 29 and 28.
        PictureBoxRasriDayJornBon23.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 23)) + _DisplayFontO)
        PictureBoxRasriDayJornBon22.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 24)) + _DisplayFontO)
        PictureBoxRasriDayJornBon21.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 25)) + _DisplayFontO)
        PictureBoxRasriDayJornBon20.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 26)) + _DisplayFontO)
        PictureBoxRasriDayJornBon19.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 27)) + _DisplayFontO)
        ' Box 18 is the lowest box filled the same way for every month length. Its offset NowDay_
        ' - 28 is 3, 2, 1 or 0 for 31, 30, 29 and 28 days, matching shown days 18, 17, 16 and 15.
        ' Only the 28-day month reaches offset 0 in these fixed rows.
        PictureBoxRasriDayJornBon18.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 28)) + _DisplayFontO)
        ' Lang boxes 31 to 18 repeat the Bon subtrahends one for one, so a Lang box and the Bon
        ' box with the same number always get the same offset.
        PictureBoxRasriDayJornLang31.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 15)) + _DisplayFontB)
        PictureBoxRasriDayJornLang30.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 16)) + _DisplayFontB)
        PictureBoxRasriDayJornLang29.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 17)) + _DisplayFontB)
        PictureBoxRasriDayJornLang28.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 18)) + _DisplayFontB)
        PictureBoxRasriDayJornLang27.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 19)) + _DisplayFontB)
        PictureBoxRasriDayJornLang26.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 20)) + _DisplayFontB)
        ' Lang box 25 passes NowDay_ - 21: 10 in a 31-day month and 7 in a 28-day month.
        PictureBoxRasriDayJornLang25.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 21)) + _DisplayFontB)
        PictureBoxRasriDayJornLang24.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 22)) + _DisplayFontB)
        PictureBoxRasriDayJornLang23.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 23)) + _DisplayFontB)
        PictureBoxRasriDayJornLang22.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 24)) + _DisplayFontB)
        PictureBoxRasriDayJornLang21.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 25)) + _DisplayFontB)
        PictureBoxRasriDayJornLang20.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 26)) + _DisplayFontB)
        PictureBoxRasriDayJornLang19.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 27)) + _DisplayFontB)
        ' Lang box 18 ends the part of the grid that is the same for every month length. Boxes 17
        ' down to 1, both pictures and labels, are written only inside the Select Case on NowDay_
        ' below.
        PictureBoxRasriDayJornLang18.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 28)) + _DisplayFontB)

        ' Label k (18 to 31) shows NowDay_ minus (31 - k), so box 31 always holds the last day of
        ' the month. In a 30-day month box 31 shows 30 and box 18 shows 17. These numbers have to
        ' stay in step with the picture offsets above, which are always the shown day minus 15.
        LabelRasriDayJorn31.Text = NowDay_.ToString
        ' Label 30 shows NowDay_ - 1: 30 in a 31-day month, 29 in a 30-day month, 28 in a 29-day
        ' month and 27 in a 28-day month.
        LabelRasriDayJorn30.Text = (NowDay_ - 1).ToString
        LabelRasriDayJorn29.Text = (NowDay_ - 2).ToString
        LabelRasriDayJorn28.Text = (NowDay_ - 3).ToString
        LabelRasriDayJorn27.Text = (NowDay_ - 4).ToString
        LabelRasriDayJorn26.Text = (NowDay_ - 5).ToString
        LabelRasriDayJorn25.Text = (NowDay_ - 6).ToString
        ' Label 24 shows NowDay_ - 7: 24, 23, 22 or 21 for month lengths 31 down to 28. For a
        ' 31-day month that is day 24, and box 24 got offset 31 - 22 = 9, which is 24 - 15.
        LabelRasriDayJorn24.Text = (NowDay_ - 7).ToString
        LabelRasriDayJorn23.Text = (NowDay_ - 8).ToString
        LabelRasriDayJorn22.Text = (NowDay_ - 9).ToString
        LabelRasriDayJorn21.Text = (NowDay_ - 10).ToString
        LabelRasriDayJorn20.Text = (NowDay_ - 11).ToString
        LabelRasriDayJorn19.Text = (NowDay_ - 12).ToString
        ' Label 18 shows NowDay_ - 13, which is 18 down to 15 depending on month length. It is set
        ' once here for every length, while labels 17 down to 1 are set separately in each case
        ' below.
        LabelRasriDayJorn18.Text = (NowDay_ - 13).ToString

        ' Boxes 18 to 31 were filled above and are the same in every month. Boxes 1 to 17 depend
        ' on month length. With 31 days, box d shows day d. With 30 days, box 16 is left empty and
        ' boxes 15 down to 1 show days 15 to 1. With 29 days, boxes 16 and 1 are empty, box 17
        ' shows day 15 and boxes 15 to 2 show days 14 to 1. With 28 days, boxes 17, 16 and 1 are
        ' empty and boxes 15 to 2 show days 14 to 1.
        Select Case NowDay_
            ' This case runs for months 1, 3, 5, 7, 8, 10 and 12, the months that are neither in
            ' TrueMonth30 nor February.
            Case 31
                ' The 30- and 31-day layouts share these heading positions, since both end in box
                ' 31 at the same place in the grid.
                LabelRasriDayJorn_1.Location = New Point(629, 10)
                ' LabelRasriDayJorn_2 sits 22 pixels below LabelRasriDayJorn_1 at the same x. Each
                ' of the four cases sets both points, so the two headings always move together.
                LabelRasriDayJorn_2.Location = New Point(629, 32)
                '' หยุดขึ้น
                PictureBoxRasriDayJornBon17.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 29)) + _DisplayFontO)
                ' In a 31-day month, boxes 17 down to 1 continue the same countdown: box 17 has
                ' offset 2 for day 17 and box 1 has offset -14 for day 1. Across the whole day
                ' grid the offsets passed to the Increase functions therefore run from -14 to +16.
                PictureBoxRasriDayJornBon16.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 30)) + _DisplayFontO)
                ' Box 15 passes 31 - 31 = 0 and shows day 15. Offset 0 falls on day 15 in every
                ' month length: box 15 for 30- and 31-day months, box 17 for 29-day months and box
                ' 18 for 28-day months.
                PictureBoxRasriDayJornBon15.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 31)) + _DisplayFontO)
                PictureBoxRasriDayJornBon14.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 32)) + _DisplayFontO)
                PictureBoxRasriDayJornBon13.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 33)) + _DisplayFontO)
                PictureBoxRasriDayJornBon12.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 34)) + _DisplayFontO)
                PictureBoxRasriDayJornBon11.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 35)) + _DisplayFontO)
                PictureBoxRasriDayJornBon10.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 36)) + _DisplayFontO)
                PictureBoxRasriDayJornBon9.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 37)) + _DisplayFontO)
                ' Box 8 passes 31 - 38 = -7 and shows day 8.
                PictureBoxRasriDayJornBon8.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 38)) + _DisplayFontO)
                PictureBoxRasriDayJornBon7.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 39)) + _DisplayFontO)
                PictureBoxRasriDayJornBon6.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 40)) + _DisplayFontO)
                PictureBoxRasriDayJornBon5.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 41)) + _DisplayFontO)
                PictureBoxRasriDayJornBon4.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 42)) + _DisplayFontO)
                PictureBoxRasriDayJornBon3.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 43)) + _DisplayFontO)
                PictureBoxRasriDayJornBon2.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 44)) + _DisplayFontO)
                ' Box 1 passes 31 - 45 = -14 and shows day 1. Offset -14 is the lowest the day
                ' grid uses for any month length, because day 1 is always the earliest day shown.
                PictureBoxRasriDayJornBon1.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 45)) + _DisplayFontO)

                ' Lang box 17 passes 31 - 29 = 2, the same offset as Bon box 17 in this case.
                PictureBoxRasriDayJornLang17.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 29)) + _DisplayFontB)
                PictureBoxRasriDayJornLang16.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 30)) + _DisplayFontB)
                PictureBoxRasriDayJornLang15.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 31)) + _DisplayFontB)
                PictureBoxRasriDayJornLang14.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 32)) + _DisplayFontB)
                PictureBoxRasriDayJornLang13.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 33)) + _DisplayFontB)
                PictureBoxRasriDayJornLang12.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 34)) + _DisplayFontB)
                PictureBoxRasriDayJornLang11.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 35)) + _DisplayFontB)
                PictureBoxRasriDayJornLang10.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 36)) + _DisplayFontB)
                ' Lang box 9 passes 31 - 37 = -6 for day 9.
                PictureBoxRasriDayJornLang9.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 37)) + _DisplayFontB)
                PictureBoxRasriDayJornLang8.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 38)) + _DisplayFontB)
                PictureBoxRasriDayJornLang7.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 39)) + _DisplayFontB)
                PictureBoxRasriDayJornLang6.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 40)) + _DisplayFontB)
                PictureBoxRasriDayJornLang5.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 41)) + _DisplayFontB)
                PictureBoxRasriDayJornLang4.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 42)) + _DisplayFontB)
                PictureBoxRasriDayJornLang3.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 43)) + _DisplayFontB)
                PictureBoxRasriDayJornLang2.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 44)) + _DisplayFontB)
                ' Lang box 1 passes -14, matching Bon box 1 and label 1.
                PictureBoxRasriDayJornLang1.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 45)) + _DisplayFontB)

                ' In a 31-day month these labels equal their box numbers: NowDay_ - 14 = 17, down
                ' to NowDay_ - 30 = 1.
                LabelRasriDayJorn17.Text = (NowDay_ - 14).ToString
                ' Label 16 shows 31 - 15 = 16. Only in a 31-day month is box 16 an ordinary day
                ' box; the other three lengths leave it empty.
                LabelRasriDayJorn16.Text = (NowDay_ - 15).ToString
                LabelRasriDayJorn15.Text = (NowDay_ - 16).ToString
                LabelRasriDayJorn14.Text = (NowDay_ - 17).ToString
                LabelRasriDayJorn13.Text = (NowDay_ - 18).ToString
                LabelRasriDayJorn12.Text = (NowDay_ - 19).ToString
                LabelRasriDayJorn11.Text = (NowDay_ - 20).ToString
                LabelRasriDayJorn10.Text = (NowDay_ - 21).ToString
                ' Label 9 shows 31 - 22 = 9.
                LabelRasriDayJorn9.Text = (NowDay_ - 22).ToString
                LabelRasriDayJorn8.Text = (NowDay_ - 23).ToString
                LabelRasriDayJorn7.Text = (NowDay_ - 24).ToString
                LabelRasriDayJorn6.Text = (NowDay_ - 25).ToString
                LabelRasriDayJorn5.Text = (NowDay_ - 26).ToString
                LabelRasriDayJorn4.Text = (NowDay_ - 27).ToString
                LabelRasriDayJorn3.Text = (NowDay_ - 28).ToString
                LabelRasriDayJorn2.Text = (NowDay_ - 29).ToString
                ' Label 1 shows 31 - 30 = 1. Only the 31- and 30-day cases give box 1 a day; the
                ' 29- and 28-day cases leave it blank.
                LabelRasriDayJorn1.Text = (NowDay_ - 30).ToString

                ' Each highlight case repeats exactly the offset its box got a few lines above,
                ' but draws from ImageListHO and ImageListHB instead of the plain lists. If the
                ' two offsets ever differ, the highlighted sign no longer matches the sign in the
                ' plain grid. This Select must stay after the plain images, both those set above
                ' the outer Select and those set in this case, or the plain picture would be drawn
                ' over the highlight.
                Select Case Now.Day
                    ' In a 31-day month, today's box number is simply Now.Day, and its offset is
                    ' Now.Day - 15.
                    Case 31
                        ' Day 31 can occur only in this case. It lands on box 31 with offset 31 -
                        ' 15 = 16, the highest offset the day grid uses.
                        RectangleShapeRasriDayJorn31.Visible = True
                        PictureBoxRasriDayJornBon31.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 15)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang31.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 15)) + _DisplayFontB)
                    ' Day 30 in a 31-day month lands on box 30 with offset 31 - 16 = 15.
                    Case 30
                        RectangleShapeRasriDayJorn30.Visible = True
                        PictureBoxRasriDayJornBon30.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 16)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang30.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 16)) + _DisplayFontB)
                    Case 29
                        RectangleShapeRasriDayJorn29.Visible = True
                        PictureBoxRasriDayJornBon29.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 17)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang29.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 17)) + _DisplayFontB)
                    Case 28
                        RectangleShapeRasriDayJorn28.Visible = True
                        PictureBoxRasriDayJornBon28.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 18)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang28.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 18)) + _DisplayFontB)
                    Case 27
                        RectangleShapeRasriDayJorn27.Visible = True
                        PictureBoxRasriDayJornBon27.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 19)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang27.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 19)) + _DisplayFontB)
                    Case 26
                        RectangleShapeRasriDayJorn26.Visible = True
                        PictureBoxRasriDayJornBon26.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 20)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang26.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 20)) + _DisplayFontB)
                    ' Day 25 lands on box 25 with offset 31 - 21 = 10, the same offset box 25 got
                    ' in the fixed top rows.
                    Case 25
                        RectangleShapeRasriDayJorn25.Visible = True
                        PictureBoxRasriDayJornBon25.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 21)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang25.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 21)) + _DisplayFontB)
                    Case 24
                        RectangleShapeRasriDayJorn24.Visible = True
                        PictureBoxRasriDayJornBon24.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 22)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang24.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 22)) + _DisplayFontB)
                    Case 23
                        RectangleShapeRasriDayJorn23.Visible = True
                        PictureBoxRasriDayJornBon23.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 23)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang23.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 23)) + _DisplayFontB)
                    Case 22
                        RectangleShapeRasriDayJorn22.Visible = True
                        PictureBoxRasriDayJornBon22.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 24)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang22.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 24)) + _DisplayFontB)
                    Case 21
                        RectangleShapeRasriDayJorn21.Visible = True
                        PictureBoxRasriDayJornBon21.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 25)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang21.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 25)) + _DisplayFontB)
                    Case 20
                        RectangleShapeRasriDayJorn20.Visible = True
                        PictureBoxRasriDayJornBon20.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 26)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang20.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 26)) + _DisplayFontB)
                    Case 19
                        RectangleShapeRasriDayJorn19.Visible = True
                        PictureBoxRasriDayJornBon19.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 27)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang19.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 27)) + _DisplayFontB)
                    Case 18
                        RectangleShapeRasriDayJorn18.Visible = True
                        PictureBoxRasriDayJornBon18.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 28)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang18.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 28)) + _DisplayFontB)
                    ' Day 17 is the first case, counting down, whose box was filled inside this
                    ' Case 31 block rather than in the fixed rows. Its offset 31 - 29 = 2 must
                    ' match the plain call for box 17 at the start of this case.
                    Case 17
                        RectangleShapeRasriDayJorn17.Visible = True
                        PictureBoxRasriDayJornBon17.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 29)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang17.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 29)) + _DisplayFontB)
                    Case 16
                        RectangleShapeRasriDayJorn16.Visible = True
                        PictureBoxRasriDayJornBon16.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 30)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang16.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 30)) + _DisplayFontB)
                    ' Day 15 lands on box 15 with offset 31 - 31 = 0, the offset that corresponds
                    ' to the day "15" passed to CashToHoroscope.
                    Case 15
                        RectangleShapeRasriDayJorn15.Visible = True
                        PictureBoxRasriDayJornBon15.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 31)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang15.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 31)) + _DisplayFontB)
                    Case 14
                        RectangleShapeRasriDayJorn14.Visible = True
                        PictureBoxRasriDayJornBon14.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 32)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang14.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 32)) + _DisplayFontB)
                    Case 13
                        RectangleShapeRasriDayJorn13.Visible = True
                        PictureBoxRasriDayJornBon13.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 33)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang13.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 33)) + _DisplayFontB)
                    Case 12
                        RectangleShapeRasriDayJorn12.Visible = True
                        PictureBoxRasriDayJornBon12.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 34)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang12.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 34)) + _DisplayFontB)
                    Case 11
                        RectangleShapeRasriDayJorn11.Visible = True
                        PictureBoxRasriDayJornBon11.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 35)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang11.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 35)) + _DisplayFontB)
                    Case 10
                        RectangleShapeRasriDayJorn10.Visible = True
                        PictureBoxRasriDayJornBon10.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 36)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang10.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 36)) + _DisplayFontB)
                    ' Day 9 lands on box 9 with offset 31 - 37 = -6.
                    Case 9
                        RectangleShapeRasriDayJorn9.Visible = True
                        PictureBoxRasriDayJornBon9.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 37)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang9.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 37)) + _DisplayFontB)
                    Case 8
                        RectangleShapeRasriDayJorn8.Visible = True
                        PictureBoxRasriDayJornBon8.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 38)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang8.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 38)) + _DisplayFontB)
                    Case 7
                        RectangleShapeRasriDayJorn7.Visible = True
                        PictureBoxRasriDayJornBon7.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 39)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang7.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 39)) + _DisplayFontB)
                    Case 6
                        RectangleShapeRasriDayJorn6.Visible = True
                        PictureBoxRasriDayJornBon6.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 40)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang6.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 40)) + _DisplayFontB)
                    Case 5
                        RectangleShapeRasriDayJorn5.Visible = True
                        PictureBoxRasriDayJornBon5.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 41)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang5.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 41)) + _DisplayFontB)
                    Case 4
                        RectangleShapeRasriDayJorn4.Visible = True
                        PictureBoxRasriDayJornBon4.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 42)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang4.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 42)) + _DisplayFontB)
                    Case 3
                        RectangleShapeRasriDayJorn3.Visible = True
                        PictureBoxRasriDayJornBon3.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 43)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang3.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 43)) + _DisplayFontB)
                    Case 2
                        RectangleShapeRasriDayJorn2.Visible = True
                        PictureBoxRasriDayJornBon2.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 44)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang2.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 44)) + _DisplayFontB)
                    ' Day 1 lands on box 1 with offset 31 - 45 = -14. In all four month lengths
                    ' the day-1 case ends the inner Select with offset -14.
                    Case 1
                        RectangleShapeRasriDayJorn1.Visible = True
                        PictureBoxRasriDayJornBon1.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 45)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang1.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 45)) + _DisplayFontB)
                End Select

            ' In a 30-day month, box 17 shows day 16 and box 16 is left out. This keeps days 15
            ' down to 1 in boxes 15 to 1, the same boxes they use in a 31-day month.
            Case 30
                ' A 30-day month (April, June, September or November) uses the same heading
                ' positions as a 31-day month.
                LabelRasriDayJorn_1.Location = New Point(629, 10)
                LabelRasriDayJorn_2.Location = New Point(629, 32)
                ' Box 17 shows day 16 at offset 1. The offset sequence then resumes at box 15 with
                ' offset 0 for day 15, jumping over box 16.
                PictureBoxRasriDayJornBon17.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 29)) + _DisplayFontO)
                ' Image 0 of the font block goes with the empty label on LabelRasriDayJorn16 below
                ' to mark box 16 as unused.
                PictureBoxRasriDayJornBon16.Image = ImageListO.Images(0 + _DisplayFontO)
                ' For boxes 15 to 1, the subtrahends here are one less than in Case 31 (30 against
                ' 31 for box 15), which cancels NowDay_ also being one less. Box k therefore gets
                ' offset k - 15 and shows day k in both cases. Box 15 gets 30 - 30 = 0.
                PictureBoxRasriDayJornBon15.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 30)) + _DisplayFontO)
                PictureBoxRasriDayJornBon14.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 31)) + _DisplayFontO)
                PictureBoxRasriDayJornBon13.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 32)) + _DisplayFontO)
                PictureBoxRasriDayJornBon12.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 33)) + _DisplayFontO)
                PictureBoxRasriDayJornBon11.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 34)) + _DisplayFontO)
                PictureBoxRasriDayJornBon10.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 35)) + _DisplayFontO)
                PictureBoxRasriDayJornBon9.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 36)) + _DisplayFontO)
                ' Box 8 passes 30 - 37 = -7 and shows day 8, the same as in a 31-day month.
                PictureBoxRasriDayJornBon8.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 37)) + _DisplayFontO)
                PictureBoxRasriDayJornBon7.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 38)) + _DisplayFontO)
                PictureBoxRasriDayJornBon6.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 39)) + _DisplayFontO)
                PictureBoxRasriDayJornBon5.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 40)) + _DisplayFontO)
                PictureBoxRasriDayJornBon4.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 41)) + _DisplayFontO)
                PictureBoxRasriDayJornBon3.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 42)) + _DisplayFontO)
                PictureBoxRasriDayJornBon2.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 43)) + _DisplayFontO)
                ' Box 1 passes 30 - 44 = -14 for day 1.
                PictureBoxRasriDayJornBon1.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 44)) + _DisplayFontO)

                ' Lang box 17 passes 30 - 29 = 1, paired with label 17 showing 16.
                PictureBoxRasriDayJornLang17.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 29)) + _DisplayFontB)
                ' Index 0 + _DisplayFontB takes the first image of the Lang font block without
                ' calling RaSriLangIncrease, in step with the Bon image 0 on box 16.
                PictureBoxRasriDayJornLang16.Image = ImageListB.Images(0 + _DisplayFontB)
                PictureBoxRasriDayJornLang15.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 30)) + _DisplayFontB)
                PictureBoxRasriDayJornLang14.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 31)) + _DisplayFontB)
                PictureBoxRasriDayJornLang13.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 32)) + _DisplayFontB)
                PictureBoxRasriDayJornLang12.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 33)) + _DisplayFontB)
                PictureBoxRasriDayJornLang11.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 34)) + _DisplayFontB)
                PictureBoxRasriDayJornLang10.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 35)) + _DisplayFontB)
                PictureBoxRasriDayJornLang9.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 36)) + _DisplayFontB)
                ' Lang box 8 passes 30 - 37 = -7.
                PictureBoxRasriDayJornLang8.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 37)) + _DisplayFontB)
                PictureBoxRasriDayJornLang7.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 38)) + _DisplayFontB)
                PictureBoxRasriDayJornLang6.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 39)) + _DisplayFontB)
                PictureBoxRasriDayJornLang5.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 40)) + _DisplayFontB)
                PictureBoxRasriDayJornLang4.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 41)) + _DisplayFontB)
                PictureBoxRasriDayJornLang3.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 42)) + _DisplayFontB)
                PictureBoxRasriDayJornLang2.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 43)) + _DisplayFontB)
                ' Lang box 1 passes 30 - 44 = -14.
                PictureBoxRasriDayJornLang1.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 44)) + _DisplayFontB)

                ' Label 17 shows 30 - 14 = 16, the day that goes with the offset 1 given to box
                ' 17.
                LabelRasriDayJorn17.Text = (NowDay_ - 14).ToString
                ' This stays empty to match image 0 in box 16, so no day number sits under the
                ' unused box.
                LabelRasriDayJorn16.Text = ""
                ' Label 15 uses NowDay_ - 15, the subtrahend label 16 uses in a 31-day month. The
                ' numbering therefore runs straight past the empty box: 16 on box 17, then 15 on
                ' box 15.
                LabelRasriDayJorn15.Text = (NowDay_ - 15).ToString
                LabelRasriDayJorn14.Text = (NowDay_ - 16).ToString
                LabelRasriDayJorn13.Text = (NowDay_ - 17).ToString
                LabelRasriDayJorn12.Text = (NowDay_ - 18).ToString
                LabelRasriDayJorn11.Text = (NowDay_ - 19).ToString
                LabelRasriDayJorn10.Text = (NowDay_ - 20).ToString
                ' Label 9 shows 30 - 21 = 9.
                LabelRasriDayJorn9.Text = (NowDay_ - 21).ToString
                LabelRasriDayJorn8.Text = (NowDay_ - 22).ToString
                LabelRasriDayJorn7.Text = (NowDay_ - 23).ToString
                LabelRasriDayJorn6.Text = (NowDay_ - 24).ToString
                LabelRasriDayJorn5.Text = (NowDay_ - 25).ToString
                LabelRasriDayJorn4.Text = (NowDay_ - 26).ToString
                LabelRasriDayJorn3.Text = (NowDay_ - 27).ToString
                LabelRasriDayJorn2.Text = (NowDay_ - 28).ToString
                ' Label 1 shows 30 - 29 = 1.
                LabelRasriDayJorn1.Text = (NowDay_ - 29).ToString

                ' Now.Day runs from 1 to 30 in this month and every value has a case, so exactly
                ' one day rectangle is shown. No case targets box 16.
                Select Case Now.Day
                    ' From day 16 upward today's box is one past the day, because box 16 is the
                    ' empty slot. Day 30 lands in box 31 and day 16 in box 17.
                    Case 30
                        ' Day 30 lands on box 31 with offset 30 - 15 = 15, one less than the
                        ' offset box 31 gets in a 31-day month.
                        RectangleShapeRasriDayJorn31.Visible = True
                        PictureBoxRasriDayJornBon31.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 15)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang31.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 15)) + _DisplayFontB)
                    Case 29
                        RectangleShapeRasriDayJorn30.Visible = True
                        PictureBoxRasriDayJornBon30.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 16)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang30.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 16)) + _DisplayFontB)
                    Case 28
                        RectangleShapeRasriDayJorn29.Visible = True
                        PictureBoxRasriDayJornBon29.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 17)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang29.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 17)) + _DisplayFontB)
                    Case 27
                        RectangleShapeRasriDayJorn28.Visible = True
                        PictureBoxRasriDayJornBon28.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 18)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang28.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 18)) + _DisplayFontB)
                    Case 26
                        RectangleShapeRasriDayJorn27.Visible = True
                        PictureBoxRasriDayJornBon27.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 19)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang27.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 19)) + _DisplayFontB)
                    Case 25
                        RectangleShapeRasriDayJorn26.Visible = True
                        PictureBoxRasriDayJornBon26.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 20)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang26.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 20)) + _DisplayFontB)
                    ' Day 24 lands on box 25 with offset 30 - 21 = 9, which is 24 - 15.
                    Case 24
                        RectangleShapeRasriDayJorn25.Visible = True
                        PictureBoxRasriDayJornBon25.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 21)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang25.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 21)) + _DisplayFontB)
                    Case 23
                        RectangleShapeRasriDayJorn24.Visible = True
                        PictureBoxRasriDayJornBon24.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 22)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang24.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 22)) + _DisplayFontB)
                    Case 22
                        RectangleShapeRasriDayJorn23.Visible = True
                        PictureBoxRasriDayJornBon23.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 23)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang23.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 23)) + _DisplayFontB)
                    Case 21
                        RectangleShapeRasriDayJorn22.Visible = True
                        PictureBoxRasriDayJornBon22.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 24)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang22.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 24)) + _DisplayFontB)
                    Case 20
                        RectangleShapeRasriDayJorn21.Visible = True
                        PictureBoxRasriDayJornBon21.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 25)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang21.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 25)) + _DisplayFontB)
                    Case 19
                        RectangleShapeRasriDayJorn20.Visible = True
                        PictureBoxRasriDayJornBon20.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 26)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang20.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 26)) + _DisplayFontB)
                    Case 18
                        RectangleShapeRasriDayJorn19.Visible = True
                        PictureBoxRasriDayJornBon19.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 27)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang19.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 27)) + _DisplayFontB)
                    Case 17
                        RectangleShapeRasriDayJorn18.Visible = True
                        PictureBoxRasriDayJornBon18.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 28)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang18.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 28)) + _DisplayFontB)
                    Case 16
                        ' Day 16 lands on box 17 with offset 30 - 29 = 1. This is the last case,
                        ' going down, that lands one box past its day.
                        RectangleShapeRasriDayJorn17.Visible = True
                        PictureBoxRasriDayJornBon17.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 29)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang17.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 29)) + _DisplayFontB)
                    ' From day 15 downward the box equals the day again, so Case 15 jumps from box
                    ' 17 straight to box 15.
                    Case 15
                        ' Day 15 lands on box 15 with offset 30 - 30 = 0.
                        RectangleShapeRasriDayJorn15.Visible = True
                        PictureBoxRasriDayJornBon15.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 30)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang15.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 30)) + _DisplayFontB)
                    Case 14
                        RectangleShapeRasriDayJorn14.Visible = True
                        PictureBoxRasriDayJornBon14.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 31)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang14.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 31)) + _DisplayFontB)
                    Case 13
                        RectangleShapeRasriDayJorn13.Visible = True
                        PictureBoxRasriDayJornBon13.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 32)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang13.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 32)) + _DisplayFontB)
                    Case 12
                        RectangleShapeRasriDayJorn12.Visible = True
                        PictureBoxRasriDayJornBon12.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 33)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang12.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 33)) + _DisplayFontB)
                    Case 11
                        RectangleShapeRasriDayJorn11.Visible = True
                        PictureBoxRasriDayJornBon11.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 34)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang11.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 34)) + _DisplayFontB)
                    Case 10
                        RectangleShapeRasriDayJorn10.Visible = True
                        PictureBoxRasriDayJornBon10.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 35)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang10.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 35)) + _DisplayFontB)
                    ' Day 9 lands on box 9 with offset 30 - 36 = -6.
                    Case 9
                        RectangleShapeRasriDayJorn9.Visible = True
                        PictureBoxRasriDayJornBon9.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 36)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang9.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 36)) + _DisplayFontB)
                    Case 8
                        RectangleShapeRasriDayJorn8.Visible = True
                        PictureBoxRasriDayJornBon8.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 37)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang8.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 37)) + _DisplayFontB)
                    Case 7
                        RectangleShapeRasriDayJorn7.Visible = True
                        PictureBoxRasriDayJornBon7.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 38)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang7.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 38)) + _DisplayFontB)
                    Case 6
                        RectangleShapeRasriDayJorn6.Visible = True
                        PictureBoxRasriDayJornBon6.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 39)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang6.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 39)) + _DisplayFontB)
                    Case 5
                        RectangleShapeRasriDayJorn5.Visible = True
                        PictureBoxRasriDayJornBon5.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 40)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang5.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 40)) + _DisplayFontB)
                    Case 4
                        RectangleShapeRasriDayJorn4.Visible = True
                        PictureBoxRasriDayJornBon4.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 41)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang4.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 41)) + _DisplayFontB)
                    Case 3
                        RectangleShapeRasriDayJorn3.Visible = True
                        PictureBoxRasriDayJornBon3.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 42)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang3.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 42)) + _DisplayFontB)
                    Case 2
                        RectangleShapeRasriDayJorn2.Visible = True
                        PictureBoxRasriDayJornBon2.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 43)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang2.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 43)) + _DisplayFontB)
                    Case 1
                        ' Day 1 lands on box 1 with offset 30 - 44 = -14.
                        RectangleShapeRasriDayJorn1.Visible = True
                        PictureBoxRasriDayJornBon1.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 44)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang1.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 44)) + _DisplayFontB)
                End Select

            ' In a 29-day month, boxes 16 and 1 are unused. Box 17 shows day 15 at offset 0, and
            ' days 14 down to 1 sit in boxes 15 to 2.
            Case 29
                ' NowDay_ is 29 or 28 only when TrueMonth2 holds, so this case and the next run
                ' only in February. Both move the two headings to x 588, 41 pixels left of the
                ' position used for 30- and 31-day months.
                LabelRasriDayJorn_1.Location = New Point(588, 10)
                LabelRasriDayJorn_2.Location = New Point(588, 32)
                ' Box 17 passes 29 - 29 = 0 and shows day 15, because label 17 gets 29 - 14.
                ' Offset 0, which a 30-day month places on box 15, sits on box 17 here.
                PictureBoxRasriDayJornBon17.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 29)) + _DisplayFontO)
                ' Box 16 gets image 0, as in a 30-day month.
                PictureBoxRasriDayJornBon16.Image = ImageListO.Images(0 + _DisplayFontO)
                ' Box 15 passes 29 - 30 = -1 and shows day 14. From here down, box k shows day k -
                ' 1 with offset k - 16.
                PictureBoxRasriDayJornBon15.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 30)) + _DisplayFontO)
                PictureBoxRasriDayJornBon14.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 31)) + _DisplayFontO)
                PictureBoxRasriDayJornBon13.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 32)) + _DisplayFontO)
                PictureBoxRasriDayJornBon12.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 33)) + _DisplayFontO)
                PictureBoxRasriDayJornBon11.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 34)) + _DisplayFontO)
                PictureBoxRasriDayJornBon10.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 35)) + _DisplayFontO)
                ' Box 9 passes 29 - 36 = -7 and shows day 8.
                PictureBoxRasriDayJornBon9.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 36)) + _DisplayFontO)
                PictureBoxRasriDayJornBon8.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 37)) + _DisplayFontO)
                PictureBoxRasriDayJornBon7.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 38)) + _DisplayFontO)
                PictureBoxRasriDayJornBon6.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 39)) + _DisplayFontO)
                PictureBoxRasriDayJornBon5.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 40)) + _DisplayFontO)
                PictureBoxRasriDayJornBon4.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 41)) + _DisplayFontO)
                PictureBoxRasriDayJornBon3.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 42)) + _DisplayFontO)
                ' Box 2 passes 29 - 43 = -14 and shows day 1, the last real day in this layout.
                PictureBoxRasriDayJornBon2.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 43)) + _DisplayFontO)
                ' Box 1 gets image 0 here because day 1 already sits in box 2, with offset -14.
                PictureBoxRasriDayJornBon1.Image = ImageListO.Images(0 + _DisplayFontO)

                ' Lang box 17 passes offset 0, the same as Bon box 17.
                PictureBoxRasriDayJornLang17.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 29)) + _DisplayFontB)
                ' Lang box 16 takes image 0 from ImageListB, matching Bon box 16.
                PictureBoxRasriDayJornLang16.Image = ImageListB.Images(0 + _DisplayFontB)
                ' Lang box 15 passes 29 - 30 = -1 for day 14.
                PictureBoxRasriDayJornLang15.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 30)) + _DisplayFontB)
                PictureBoxRasriDayJornLang14.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 31)) + _DisplayFontB)
                PictureBoxRasriDayJornLang13.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 32)) + _DisplayFontB)
                PictureBoxRasriDayJornLang12.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 33)) + _DisplayFontB)
                PictureBoxRasriDayJornLang11.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 34)) + _DisplayFontB)
                PictureBoxRasriDayJornLang10.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 35)) + _DisplayFontB)
                PictureBoxRasriDayJornLang9.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 36)) + _DisplayFontB)
                PictureBoxRasriDayJornLang8.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 37)) + _DisplayFontB)
                PictureBoxRasriDayJornLang7.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 38)) + _DisplayFontB)
                PictureBoxRasriDayJornLang6.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 39)) + _DisplayFontB)
                PictureBoxRasriDayJornLang5.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 40)) + _DisplayFontB)
                PictureBoxRasriDayJornLang4.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 41)) + _DisplayFontB)
                PictureBoxRasriDayJornLang3.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 42)) + _DisplayFontB)
                ' Lang box 2 passes 29 - 43 = -14 for day 1.
                PictureBoxRasriDayJornLang2.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 43)) + _DisplayFontB)
                ' Lang box 1 takes image 0, matching Bon box 1 and the empty label 1.
                PictureBoxRasriDayJornLang1.Image = ImageListB.Images(0 + _DisplayFontB)

                ' Label 17 shows 29 - 14 = 15.
                LabelRasriDayJorn17.Text = (NowDay_ - 14).ToString
                ' This stays empty to match image 0 in box 16.
                LabelRasriDayJorn16.Text = ""
                ' Label 15 shows 29 - 15 = 14, one below its box number, as every label from 15
                ' down to 2 is in this case.
                LabelRasriDayJorn15.Text = (NowDay_ - 15).ToString
                LabelRasriDayJorn14.Text = (NowDay_ - 16).ToString
                LabelRasriDayJorn13.Text = (NowDay_ - 17).ToString
                LabelRasriDayJorn12.Text = (NowDay_ - 18).ToString
                LabelRasriDayJorn11.Text = (NowDay_ - 19).ToString
                LabelRasriDayJorn10.Text = (NowDay_ - 20).ToString
                LabelRasriDayJorn9.Text = (NowDay_ - 21).ToString
                ' Label 8 shows 29 - 22 = 7.
                LabelRasriDayJorn8.Text = (NowDay_ - 22).ToString
                LabelRasriDayJorn7.Text = (NowDay_ - 23).ToString
                LabelRasriDayJorn6.Text = (NowDay_ - 24).ToString
                LabelRasriDayJorn5.Text = (NowDay_ - 25).ToString
                LabelRasriDayJorn4.Text = (NowDay_ - 26).ToString
                LabelRasriDayJorn3.Text = (NowDay_ - 27).ToString
                ' Label 2 shows 29 - 28 = 1, the lowest numbered label in a 29-day month.
                LabelRasriDayJorn2.Text = (NowDay_ - 28).ToString
                ' This stays empty to match image 0 in box 1.
                LabelRasriDayJorn1.Text = ""

                ' Now.Day runs from 1 to 29 and each value has a case. Boxes 16 and 1 never get a
                ' rectangle here.
                Select Case Now.Day
                    ' From day 15 upward today's box is two past the day. Day 29 lands in box 31
                    ' and day 15 in box 17.
                    Case 29
                        ' Day 29 lands on box 31 with offset 29 - 15 = 14.
                        RectangleShapeRasriDayJorn31.Visible = True
                        PictureBoxRasriDayJornBon31.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 15)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang31.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 15)) + _DisplayFontB)
                    Case 28
                        RectangleShapeRasriDayJorn30.Visible = True
                        PictureBoxRasriDayJornBon30.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 16)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang30.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 16)) + _DisplayFontB)
                    Case 27
                        RectangleShapeRasriDayJorn29.Visible = True
                        PictureBoxRasriDayJornBon29.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 17)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang29.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 17)) + _DisplayFontB)
                    Case 26
                        RectangleShapeRasriDayJorn28.Visible = True
                        PictureBoxRasriDayJornBon28.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 18)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang28.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 18)) + _DisplayFontB)
                    Case 25
                        RectangleShapeRasriDayJorn27.Visible = True
                        PictureBoxRasriDayJornBon27.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 19)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang27.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 19)) + _DisplayFontB)
                    Case 24
                        ' Day 24 lands on box 26 with offset 29 - 20 = 9, which is 24 - 15.
                        RectangleShapeRasriDayJorn26.Visible = True
                        PictureBoxRasriDayJornBon26.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 20)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang26.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 20)) + _DisplayFontB)
                    Case 23
                        RectangleShapeRasriDayJorn25.Visible = True
                        PictureBoxRasriDayJornBon25.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 21)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang25.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 21)) + _DisplayFontB)
                    Case 22
                        RectangleShapeRasriDayJorn24.Visible = True
                        PictureBoxRasriDayJornBon24.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 22)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang24.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 22)) + _DisplayFontB)
                    Case 21
                        RectangleShapeRasriDayJorn23.Visible = True
                        PictureBoxRasriDayJornBon23.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 23)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang23.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 23)) + _DisplayFontB)
                    Case 20
                        RectangleShapeRasriDayJorn22.Visible = True
                        PictureBoxRasriDayJornBon22.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 24)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang22.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 24)) + _DisplayFontB)
                    Case 19
                        RectangleShapeRasriDayJorn21.Visible = True
                        PictureBoxRasriDayJornBon21.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 25)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang21.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 25)) + _DisplayFontB)
                    Case 18
                        RectangleShapeRasriDayJorn20.Visible = True
                        PictureBoxRasriDayJornBon20.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 26)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang20.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 26)) + _DisplayFontB)
                    Case 17
                        RectangleShapeRasriDayJorn19.Visible = True
                        PictureBoxRasriDayJornBon19.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 27)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang19.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 27)) + _DisplayFontB)
                    Case 16
                        RectangleShapeRasriDayJorn18.Visible = True
                        PictureBoxRasriDayJornBon18.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 28)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang18.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 28)) + _DisplayFontB)
                    Case 15
                        ' Day 15 lands on box 17 with offset 29 - 29 = 0.
                        RectangleShapeRasriDayJorn17.Visible = True
                        PictureBoxRasriDayJornBon17.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 29)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang17.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 29)) + _DisplayFontB)
                    ' From day 14 downward the box is one past the day, skipping empty box 16. Day
                    ' 1 lands in box 2, so box 1 is never highlighted in a 29-day month.
                    Case 14
                        ' Day 14 lands on box 15 with offset 29 - 30 = -1.
                        RectangleShapeRasriDayJorn15.Visible = True
                        PictureBoxRasriDayJornBon15.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 30)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang15.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 30)) + _DisplayFontB)
                    Case 13
                        RectangleShapeRasriDayJorn14.Visible = True
                        PictureBoxRasriDayJornBon14.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 31)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang14.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 31)) + _DisplayFontB)
                    Case 12
                        RectangleShapeRasriDayJorn13.Visible = True
                        PictureBoxRasriDayJornBon13.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 32)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang13.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 32)) + _DisplayFontB)
                    Case 11
                        RectangleShapeRasriDayJorn12.Visible = True
                        PictureBoxRasriDayJornBon12.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 33)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang12.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 33)) + _DisplayFontB)
                    Case 10
                        RectangleShapeRasriDayJorn11.Visible = True
                        PictureBoxRasriDayJornBon11.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 34)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang11.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 34)) + _DisplayFontB)
                    Case 9
                        ' Day 9 lands on box 10 with offset 29 - 35 = -6.
                        RectangleShapeRasriDayJorn10.Visible = True
                        PictureBoxRasriDayJornBon10.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 35)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang10.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 35)) + _DisplayFontB)
                    Case 8
                        RectangleShapeRasriDayJorn9.Visible = True
                        PictureBoxRasriDayJornBon9.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 36)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang9.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 36)) + _DisplayFontB)
                    Case 7
                        RectangleShapeRasriDayJorn8.Visible = True
                        PictureBoxRasriDayJornBon8.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 37)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang8.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 37)) + _DisplayFontB)
                    Case 6
                        RectangleShapeRasriDayJorn7.Visible = True
                        PictureBoxRasriDayJornBon7.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 38)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang7.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 38)) + _DisplayFontB)
                    Case 5
                        RectangleShapeRasriDayJorn6.Visible = True
                        PictureBoxRasriDayJornBon6.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 39)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang6.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 39)) + _DisplayFontB)
                    Case 4
                        RectangleShapeRasriDayJorn5.Visible = True
                        PictureBoxRasriDayJornBon5.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 40)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang5.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 40)) + _DisplayFontB)
                    Case 3
                        RectangleShapeRasriDayJorn4.Visible = True
                        PictureBoxRasriDayJornBon4.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 41)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang4.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 41)) + _DisplayFontB)
                    Case 2
                        RectangleShapeRasriDayJorn3.Visible = True
                        PictureBoxRasriDayJornBon3.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 42)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang3.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 42)) + _DisplayFontB)
                    Case 1
                        ' Day 1 lands on box 2 with offset 29 - 43 = -14.
                        RectangleShapeRasriDayJorn2.Visible = True
                        PictureBoxRasriDayJornBon2.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 43)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang2.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 43)) + _DisplayFontB)
                End Select

            ' In a 28-day month, boxes 17, 16 and 1 are unused. Day 15 is the lowest day in the
            ' fixed top row (box 18, offset 0), and day 14 resumes at box 15 with offset -1.
            Case 28
                ' A 28-day month shares the February heading position with the 29-day case.
                LabelRasriDayJorn_1.Location = New Point(588, 10)
                LabelRasriDayJorn_2.Location = New Point(588, 32)
                ' Boxes 17 and 16 both get image 0 and empty labels. The first real offset in this
                ' block, NowDay_ - 29, therefore belongs to box 15.
                PictureBoxRasriDayJornBon17.Image = ImageListO.Images(0 + _DisplayFontO)
                ' Box 16 also gets image 0, so two adjacent boxes below the fixed rows are blank.
                PictureBoxRasriDayJornBon16.Image = ImageListO.Images(0 + _DisplayFontO)
                ' Box 15 passes 28 - 29 = -1 and shows day 14. Boxes 15 to 2 get the same offsets
                ' and days as in a 29-day month, because each subtrahend here is one less than the
                ' one used there.
                PictureBoxRasriDayJornBon15.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 29)) + _DisplayFontO)
                PictureBoxRasriDayJornBon14.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 30)) + _DisplayFontO)
                PictureBoxRasriDayJornBon13.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 31)) + _DisplayFontO)
                PictureBoxRasriDayJornBon12.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 32)) + _DisplayFontO)
                PictureBoxRasriDayJornBon11.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 33)) + _DisplayFontO)
                PictureBoxRasriDayJornBon10.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 34)) + _DisplayFontO)
                ' Box 9 passes 28 - 35 = -7 and shows day 8.
                PictureBoxRasriDayJornBon9.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 35)) + _DisplayFontO)
                PictureBoxRasriDayJornBon8.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 36)) + _DisplayFontO)
                PictureBoxRasriDayJornBon7.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 37)) + _DisplayFontO)
                PictureBoxRasriDayJornBon6.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 38)) + _DisplayFontO)
                PictureBoxRasriDayJornBon5.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 39)) + _DisplayFontO)
                PictureBoxRasriDayJornBon4.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 40)) + _DisplayFontO)
                PictureBoxRasriDayJornBon3.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 41)) + _DisplayFontO)
                ' Box 2 passes 28 - 42 = -14 and shows day 1.
                PictureBoxRasriDayJornBon2.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 42)) + _DisplayFontO)
                ' Box 1 gets image 0, as in a 29-day month.
                PictureBoxRasriDayJornBon1.Image = ImageListO.Images(0 + _DisplayFontO)

                ' Lang boxes 17 and 16 take image 0, like their Bon boxes.
                PictureBoxRasriDayJornLang17.Image = ImageListB.Images(0 + _DisplayFontB)
                PictureBoxRasriDayJornLang16.Image = ImageListB.Images(0 + _DisplayFontB)
                ' Lang box 15 passes 28 - 29 = -1 for day 14.
                PictureBoxRasriDayJornLang15.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 29)) + _DisplayFontB)
                PictureBoxRasriDayJornLang14.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 30)) + _DisplayFontB)
                PictureBoxRasriDayJornLang13.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 31)) + _DisplayFontB)
                PictureBoxRasriDayJornLang12.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 32)) + _DisplayFontB)
                PictureBoxRasriDayJornLang11.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 33)) + _DisplayFontB)
                PictureBoxRasriDayJornLang10.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 34)) + _DisplayFontB)
                PictureBoxRasriDayJornLang9.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 35)) + _DisplayFontB)
                PictureBoxRasriDayJornLang8.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 36)) + _DisplayFontB)
                PictureBoxRasriDayJornLang7.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 37)) + _DisplayFontB)
                PictureBoxRasriDayJornLang6.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 38)) + _DisplayFontB)
                PictureBoxRasriDayJornLang5.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 39)) + _DisplayFontB)
                PictureBoxRasriDayJornLang4.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 40)) + _DisplayFontB)
                PictureBoxRasriDayJornLang3.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 41)) + _DisplayFontB)
                ' Lang box 2 passes 28 - 42 = -14 for day 1.
                PictureBoxRasriDayJornLang2.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 42)) + _DisplayFontB)
                ' Lang box 1 takes image 0, matching Bon box 1.
                PictureBoxRasriDayJornLang1.Image = ImageListB.Images(0 + _DisplayFontB)

                ' These two stay empty to match image 0 in boxes 17 and 16, and LabelRasriDayJorn1
                ' further down stays empty to match box 1.
                LabelRasriDayJorn17.Text = ""
                LabelRasriDayJorn16.Text = ""
                ' Label 15 shows 28 - 14 = 14. The subtrahend 14, which the other lengths use for
                ' label 17, moves to label 15 here.
                LabelRasriDayJorn15.Text = (NowDay_ - 14).ToString
                LabelRasriDayJorn14.Text = (NowDay_ - 15).ToString
                LabelRasriDayJorn13.Text = (NowDay_ - 16).ToString
                LabelRasriDayJorn12.Text = (NowDay_ - 17).ToString
                LabelRasriDayJorn11.Text = (NowDay_ - 18).ToString
                LabelRasriDayJorn10.Text = (NowDay_ - 19).ToString
                ' Label 9 shows 28 - 20 = 8.
                LabelRasriDayJorn9.Text = (NowDay_ - 20).ToString
                LabelRasriDayJorn8.Text = (NowDay_ - 21).ToString
                LabelRasriDayJorn7.Text = (NowDay_ - 22).ToString
                LabelRasriDayJorn6.Text = (NowDay_ - 23).ToString
                LabelRasriDayJorn5.Text = (NowDay_ - 24).ToString
                LabelRasriDayJorn4.Text = (NowDay_ - 25).ToString
                LabelRasriDayJorn3.Text = (NowDay_ - 26).ToString
                ' Label 2 shows 28 - 27 = 1.
                LabelRasriDayJorn2.Text = (NowDay_ - 27).ToString
                LabelRasriDayJorn1.Text = ""

                ' Now.Day runs from 1 to 28 and each value has a case. Boxes 17, 16 and 1 never
                ' get a rectangle.
                Select Case Now.Day
                    ' From day 15 upward today's box is three past the day. Day 28 lands in box 31
                    ' and day 15 in box 18.
                    Case 28
                        ' Day 28 lands on box 31 with offset 28 - 15 = 13.
                        RectangleShapeRasriDayJorn31.Visible = True
                        PictureBoxRasriDayJornBon31.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 15)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang31.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 15)) + _DisplayFontB)
                    Case 27
                        RectangleShapeRasriDayJorn30.Visible = True
                        PictureBoxRasriDayJornBon30.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 16)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang30.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 16)) + _DisplayFontB)
                    Case 26
                        RectangleShapeRasriDayJorn29.Visible = True
                        PictureBoxRasriDayJornBon29.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 17)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang29.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 17)) + _DisplayFontB)
                    Case 25
                        RectangleShapeRasriDayJorn28.Visible = True
                        PictureBoxRasriDayJornBon28.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 18)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang28.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 18)) + _DisplayFontB)
                    Case 24
                        ' Day 24 lands on box 27 with offset 28 - 19 = 9, which is 24 - 15.
                        RectangleShapeRasriDayJorn27.Visible = True
                        PictureBoxRasriDayJornBon27.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 19)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang27.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 19)) + _DisplayFontB)
                    Case 23
                        RectangleShapeRasriDayJorn26.Visible = True
                        PictureBoxRasriDayJornBon26.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 20)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang26.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 20)) + _DisplayFontB)
                    Case 22
                        RectangleShapeRasriDayJorn25.Visible = True
                        PictureBoxRasriDayJornBon25.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 21)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang25.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 21)) + _DisplayFontB)
                    Case 21
                        RectangleShapeRasriDayJorn24.Visible = True
                        PictureBoxRasriDayJornBon24.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 22)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang24.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 22)) + _DisplayFontB)
                    Case 20
                        RectangleShapeRasriDayJorn23.Visible = True
                        PictureBoxRasriDayJornBon23.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 23)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang23.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 23)) + _DisplayFontB)
                    Case 19
                        RectangleShapeRasriDayJorn22.Visible = True
                        PictureBoxRasriDayJornBon22.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 24)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang22.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 24)) + _DisplayFontB)
                    Case 18
                        RectangleShapeRasriDayJorn21.Visible = True
                        PictureBoxRasriDayJornBon21.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 25)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang21.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 25)) + _DisplayFontB)
                    Case 17
                        RectangleShapeRasriDayJorn20.Visible = True
                        PictureBoxRasriDayJornBon20.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 26)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang20.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 26)) + _DisplayFontB)
                    Case 16
                        RectangleShapeRasriDayJorn19.Visible = True
                        PictureBoxRasriDayJornBon19.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 27)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang19.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 27)) + _DisplayFontB)
                    Case 15
                        ' Day 15 lands on box 18 with offset 0. Only in a 28-day month does the
                        ' day-15 highlight fall in the fixed top rows.
                        RectangleShapeRasriDayJorn18.Visible = True
                        PictureBoxRasriDayJornBon18.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 28)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang18.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 28)) + _DisplayFontB)
                    ' From day 14 downward the box is one past the day, skipping boxes 17 and 16.
                    ' Day 1 lands in box 2.
                    Case 14
                        ' Day 14 lands on box 15 with offset 28 - 29 = -1.
                        RectangleShapeRasriDayJorn15.Visible = True
                        PictureBoxRasriDayJornBon15.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 29)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang15.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 29)) + _DisplayFontB)
                    Case 13
                        RectangleShapeRasriDayJorn14.Visible = True
                        PictureBoxRasriDayJornBon14.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 30)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang14.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 30)) + _DisplayFontB)
                    Case 12
                        RectangleShapeRasriDayJorn13.Visible = True
                        PictureBoxRasriDayJornBon13.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 31)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang13.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 31)) + _DisplayFontB)
                    Case 11
                        RectangleShapeRasriDayJorn12.Visible = True
                        PictureBoxRasriDayJornBon12.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 32)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang12.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 32)) + _DisplayFontB)
                    Case 10
                        RectangleShapeRasriDayJorn11.Visible = True
                        PictureBoxRasriDayJornBon11.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 33)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang11.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 33)) + _DisplayFontB)
                    Case 9
                        ' Day 9 lands on box 10 with offset 28 - 34 = -6.
                        RectangleShapeRasriDayJorn10.Visible = True
                        PictureBoxRasriDayJornBon10.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 34)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang10.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 34)) + _DisplayFontB)
                    Case 8
                        RectangleShapeRasriDayJorn9.Visible = True
                        PictureBoxRasriDayJornBon9.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 35)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang9.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 35)) + _DisplayFontB)
                    Case 7
                        RectangleShapeRasriDayJorn8.Visible = True
                        PictureBoxRasriDayJornBon8.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 36)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang8.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 36)) + _DisplayFontB)
                    Case 6
                        RectangleShapeRasriDayJorn7.Visible = True
                        PictureBoxRasriDayJornBon7.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 37)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang7.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 37)) + _DisplayFontB)
                    Case 5
                        RectangleShapeRasriDayJorn6.Visible = True
                        PictureBoxRasriDayJornBon6.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 38)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang6.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 38)) + _DisplayFontB)
                    Case 4
                        RectangleShapeRasriDayJorn5.Visible = True
                        PictureBoxRasriDayJornBon5.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 39)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang5.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 39)) + _DisplayFontB)
                    Case 3
                        RectangleShapeRasriDayJorn4.Visible = True
                        PictureBoxRasriDayJornBon4.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 40)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang4.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 40)) + _DisplayFontB)
                    Case 2
                        RectangleShapeRasriDayJorn3.Visible = True
                        PictureBoxRasriDayJornBon3.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 41)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang3.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 41)) + _DisplayFontB)
                    Case 1
                        ' Day 1 lands on box 2 with offset 28 - 42 = -14. It is the last case
                        ' before the flag is set to "yes".
                        RectangleShapeRasriDayJorn2.Visible = True
                        PictureBoxRasriDayJornBon2.Image = ImageListHO.Images(CInt(RaSriBonIncrease(LabelRaSriDDBon.Text, NowDay_ - 42)) + _DisplayFontO)
                        PictureBoxRasriDayJornLang2.Image = ImageListHB.Images(CInt(RaSriLangIncrease(LabelRaSriDDLang.Text, NowDay_ - 42)) + _DisplayFontB)
                End Select

        End Select

        ' This is reached only after every month and day box has been drawn.
        LabelCheckDestinyInput.Text = "yes"

    End Sub

End Class
