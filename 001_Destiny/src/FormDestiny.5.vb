' Fills the form's destiny panels for one person from numeric codes already held in the RaSri,
' CurrentRasriWaiJorn and LabelAge labels, plus the current year and month codes derived from the
' system clock. Each code becomes an image index, a text from a lookup helper, or a tooltip.
' DescriptionFortune is the single entry point, and it must run only after those labels hold
' integer text, because nearly every value passes through CInt. The year pair is computed first
' because the month pair is derived from it, and the personality text built early decides where
' later rows are placed. Every call overwrites the controls it reaches, except where a Select Case
' meets an unlisted code.
Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

#Region "Description Fortune"
    ''' <summary>
    ''' Rebuilds every panel on each call. Its inputs are the text of the code labels, the gender
    ''' radio buttons and the clock. If CInt cannot parse a label, InvalidCastException is raised
    ''' partway through, and only the panels filled before that point are updated.
    ''' </summary>
    Public Sub DescriptionFortune()
        ' Current-period year pair, the Bon code and the Lang code. Both are kept as strings
        ' because they go into the lookup helpers as text and are converted with CInt only when
        ' used as image indices.
        Dim RaSriYearJorn As String
        Dim RaSriYear_JornThai As String
        ' In January the previous Gregorian year goes to YYYYEra, so the current-period year codes
        ' change only from February onward. On 10 January of year N both codes come from N - 1; on
        ' 1 February they come from N.
        If Now.Month = 1 Then
            ' YYYYEra gets the year as text with the "TH" flag, and one result feeds both
            ' RaSriYYBon and RaSriYYLang, so the two codes of the pair always come from the same
            ' year.
            RaSriYearJorn = RaSriYYBon(YYYYEra((Now.Year - 1).ToString, "TH"))
            RaSriYear_JornThai = RaSriYYLang(YYYYEra((Now.Year - 1).ToString, "TH"))
        Else
            ' From February to December the current year is used as it is, with the same "TH"
            ' conversion before the year helpers see it.
            RaSriYearJorn = RaSriYYBon(YYYYEra((Now.Year).ToString, "TH"))
            RaSriYear_JornThai = RaSriYYLang(YYYYEra((Now.Year).ToString, "TH"))
        End If

        ' The month Lang code depends only on the calendar month number. The month Bon code also
        ' needs the year Bon code, so this pair must be built after the year pair.
        Dim RaSriMonthJorn_JornThai As String = RaSriMMLang(Now.Month.ToString)
        ' RaSriMMBon takes the year Bon code first, so a January call pairs the January Lang code
        ' with the previous year's Bon code.
        Dim RaSriMonthJorn As String = RaSriMMBon(RaSriYearJorn, RaSriMonthJorn_JornThai)

        'Ra-sri Phon
        PictureBoxKalang5ThatuRasriBonYY.Image = ImageListO.Images(CInt(LabelRaSriYYBon.Text) + 44 + _DisplayFontO)
        ' Each Bon code is shown from ImageListO at code + 44 + _DisplayFontO, and each Lang code
        ' from ImageListB at code + 52 + _DisplayFontB. For example, a Bon label of "3" with
        ' _DisplayFontO at 0 selects image 47. The same two formulas recur in every panel below,
        ' so a change to the image lists' layout has to be matched in all of them.
        PictureBoxKalang5ThatuRasriLangYY.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + 52 + _DisplayFontB)
        PictureBoxKalang5ThatuRasriBonMM.Image = ImageListO.Images(CInt(LabelRaSriMMBon.Text) + 44 + _DisplayFontO)
        PictureBoxKalang5ThatuRasriLangMM.Image = ImageListB.Images(CInt(LabelRaSriMMLang.Text) + 52 + _DisplayFontB)
        PictureBoxKalang5ThatuRasriBonDD.Image = ImageListO.Images(CInt(LabelRaSriDDBon.Text) + 44 + _DisplayFontO)
        PictureBoxKalang5ThatuRasriLangDD.Image = ImageListB.Images(CInt(LabelRaSriDDLang.Text) + 52 + _DisplayFontB)
        PictureBoxKalang5ThatuRasriBonTT.Image = ImageListO.Images(CInt(LabelRaSriTTBon.Text) + 44 + _DisplayFontO)
        PictureBoxKalang5ThatuRasriLangTT.Image = ImageListB.Images(CInt(LabelRaSriTTLang.Text) + 52 + _DisplayFontB)
        ' The WaiJorn pair comes from its own labels, while the year and month pairs below use the
        ' locals computed at the top of the method.
        PictureBoxKalang5ThatuRasriBonWaiJorn.Image = ImageListO.Images(CInt(LabelCurrentRasriWaiJornBon.Text) + 44 + _DisplayFontO)
        PictureBoxKalang5ThatuRasriLangWaiJorn.Image = ImageListB.Images(CInt(LabelCurrentRasriWaiJornLang.Text) + 52 + _DisplayFontB)
        ' Because CInt is applied to the strings from RaSriYYBon and RaSriMMBon, those helpers
        ' must return integer text for these image lookups to succeed.
        PictureBoxKalang5ThatuRasriBonYearJorn.Image = ImageListO.Images(CInt(RaSriYearJorn) + 44 + _DisplayFontO)
        PictureBoxKalang5ThatuRasriLangYearJorn.Image = ImageListB.Images(CInt(RaSriYear_JornThai) + 52 + _DisplayFontB)
        PictureBoxKalang5ThatuRasriBonMonthJorn.Image = ImageListO.Images(CInt(RaSriMonthJorn) + 44 + _DisplayFontO)
        PictureBoxKalang5ThatuRasriLangMonthJorn.Image = ImageListB.Images(CInt(RaSriMonthJorn_JornThai) + 52 + _DisplayFontB)

        ' The WikheraahDwng panel repeats the same fourteen images with the same inputs, so it
        ' always matches the Kalang5Thatu panel.
        PictureBoxWikheraahDwngRasriBonYY.Image = ImageListO.Images(CInt(LabelRaSriYYBon.Text) + 44 + _DisplayFontO)
        PictureBoxWikheraahDwngRasriLangYY.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + 52 + _DisplayFontB)
        PictureBoxWikheraahDwngRasriBonMM.Image = ImageListO.Images(CInt(LabelRaSriMMBon.Text) + 44 + _DisplayFontO)
        PictureBoxWikheraahDwngRasriLangMM.Image = ImageListB.Images(CInt(LabelRaSriMMLang.Text) + 52 + _DisplayFontB)
        PictureBoxWikheraahDwngRasriBonDD.Image = ImageListO.Images(CInt(LabelRaSriDDBon.Text) + 44 + _DisplayFontO)
        PictureBoxWikheraahDwngRasriLangDD.Image = ImageListB.Images(CInt(LabelRaSriDDLang.Text) + 52 + _DisplayFontB)
        PictureBoxWikheraahDwngRasriBonTT.Image = ImageListO.Images(CInt(LabelRaSriTTBon.Text) + 44 + _DisplayFontO)
        PictureBoxWikheraahDwngRasriLangTT.Image = ImageListB.Images(CInt(LabelRaSriTTLang.Text) + 52 + _DisplayFontB)
        PictureBoxWikheraahDwngRasriBonWaiJorn.Image = ImageListO.Images(CInt(LabelCurrentRasriWaiJornBon.Text) + 44 + _DisplayFontO)
        PictureBoxWikheraahDwngRasriLangWaiJorn.Image = ImageListB.Images(CInt(LabelCurrentRasriWaiJornLang.Text) + 52 + _DisplayFontB)
        PictureBoxWikheraahDwngRasriBonYearJorn.Image = ImageListO.Images(CInt(RaSriYearJorn) + 44 + _DisplayFontO)
        PictureBoxWikheraahDwngRasriLangYearJorn.Image = ImageListB.Images(CInt(RaSriYear_JornThai) + 52 + _DisplayFontB)
        PictureBoxWikheraahDwngRasriBonMonthJorn.Image = ImageListO.Images(CInt(RaSriMonthJorn) + 44 + _DisplayFontO)
        PictureBoxWikheraahDwngRasriLangMonthJorn.Image = ImageListB.Images(CInt(RaSriMonthJorn_JornThai) + 52 + _DisplayFontB)
        ' The Dithi picture and caption both come from the DD Bon code alone. Element maps the
        ' code in "BON" mode, and ElementName turns that result into the word appended after ธาตุ.
        PictureBoxDithi.Image = ImageListO.Images(CInt(LabelRaSriDDBon.Text) + 44 + _DisplayFontO)
        LabelDithi.Text = "ดิถี (ราศีบน หลักวัน) คือ        รหัส " & LabelRaSriDDBon.Text & " ธาตุ" & ElementName(Element(LabelRaSriDDBon.Text, "BON"))
        ' Only the texts "1" to "10" are listed, so any other DD Bon code leaves LabelXupnisay1
        ' holding whatever it showed before this call.
        Select Case LabelRaSriDDBon.Text
            Case "1" : LabelXupnisay1.Text = "- อุปนิสัย เที่ยงตรง เมตตา ปราณี ก้าวหน้า เคลื่อนไหว ... มุทะลุ"
            Case "2" : LabelXupnisay1.Text = "- อุปนิสัย อ่อนน้อม เมตตา ปราณี ก้าวหน้า เคลื่อนไหว ... มุทะลุ"
            Case "3" : LabelXupnisay1.Text = "- อุปนิสัย มารยาท มนุษยสัมพันธ์ รักการศึกษา ผู้นำ ... เจ้าอารมณ์"
            Case "4" : LabelXupnisay1.Text = "- อุปนิสัย มารยาท มนุษยสัมพันธ์ ไหวพริบ รักการศึกษา ... หยิ่งทนง"
            Case "5" : LabelXupnisay1.Text = "- อุปนิสัย ซื่อสัตย์ หนักแน่น มั่นคง มานะ สัจจะ ... ดื้อรั้น"
            Case "6" : LabelXupnisay1.Text = "- อุปนิสัย มนุษยสัมพันธ์ ซื่อสัตย์ มานะ สัจจะ ... ดื้อรั้น"
            Case "7" : LabelXupnisay1.Text = "- อุปนิสัย กล้าหาญ กตัญญู มีน้ำใจ ชอบช่วยเหลือผู้อื่น ... ยอมหักไม่ยอมงอ"
            Case "8" : LabelXupnisay1.Text = "- อุปนิสัย วาทะศิลป์ กล้าหาญ กตัญญู มีน้ำใจ ... ยอมหักไม่ยอมงอ"
            Case "9" : LabelXupnisay1.Text = "- อุปนิสัย เฉลียวฉลาด ปัญญาดี ปรับตัวเก่ง ไม่ยอมคน ... เสเพล"
            Case "10" : LabelXupnisay1.Text = "- อุปนิสัย สุภาพ อ่อนน้อม เฉลียวฉลาด ปัญญาดี ปรับตัวเก่ง ... เสเพล"
        End Select


        ' NumberDestiny is a counter shared by five tests. Each test takes one ElementMeaning
        ' relation of the DD Bon element and counts how many other pillars' elements equal it, and
        ' the counter goes back to 0 before each new test.
        Dim NumberDestiny As Integer = 0
        ' Cleared so the tests can tell whether an earlier test already wrote a sentence. The last
        ' test appends instead of overwriting when this label is not empty, and the layout switch
        ' further down also depends on this text.
        LabelXupnisay2.Text = ""
        If ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriYYBon.Text, "BON")) Then NumberDestiny += 1
        If ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriMMBon.Text, "BON")) Then NumberDestiny += 1
        If ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriTTBon.Text, "BON")) Then NumberDestiny += 1
        ' The คู่ธาตุ test needs at least two of the three Bon pillars (YY, MM, TT) to match. With
        ' YY and TT matching and MM not, the count is 2 and the sentence is written.
        If NumberDestiny > 1 Then LabelXupnisay2.Text = "- เป็นคนมีความคิดหลากหลาย แก้ไขปัญหาเก่ง วุ่นวาย อยู่เฉยไม่ได้ ทุกข์ลาภ, เหมาะเป็นศิลปิน นักออกแบบ นักการตลาด"

        NumberDestiny = 0
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriYYBon.Text, "BON")) Then NumberDestiny += 1
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriMMBon.Text, "BON")) Then NumberDestiny += 1
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriTTBon.Text, "BON")) Then NumberDestiny += 1
        ' The ถ่ายเท, ส่งเสริม and ขุนนาง tests each need all three Bon pillars to match (count
        ' above 2). Each assignment replaces the text rather than appending, so when several tests
        ' pass, the one run last wins. For example, a pass here discards the คู่ธาตุ sentence
        ' written just before.
        If NumberDestiny > 2 Then LabelXupnisay2.Text = "- ฉลาดเฉลียว ปรับตัวเข้ากับสถานการณ์ได้รวดเร็ว, อารมณ์อ่อนไหว รุนแรง หงุดหงิดง่าย มักมองไม่เห็นความสำคัญของผู้อื่น"

        NumberDestiny = 0
        If ElementMeaning("ส่งเสริม", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriYYBon.Text, "BON")) Then NumberDestiny += 1
        If ElementMeaning("ส่งเสริม", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriMMBon.Text, "BON")) Then NumberDestiny += 1
        If ElementMeaning("ส่งเสริม", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriTTBon.Text, "BON")) Then NumberDestiny += 1
        ' Same all-three rule, this time with the ส่งเสริม relation.
        If NumberDestiny > 2 Then LabelXupnisay2.Text = "- มีผู้ใหญ่ คนรอบข้างให้การสนับสนุน, ปิดทองหลังพระ ทำคุณคนไม่ขึ้น มักถูกมองข้ามความสามารถ"

        NumberDestiny = 0
        If ElementMeaning("ขุนนาง", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriYYBon.Text, "BON")) Then NumberDestiny += 1
        If ElementMeaning("ขุนนาง", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriMMBon.Text, "BON")) Then NumberDestiny += 1
        If ElementMeaning("ขุนนาง", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriTTBon.Text, "BON")) Then NumberDestiny += 1
        ' Same all-three rule with the ขุนนาง relation. As the last overwriting test, its sentence
        ' takes precedence over the three before it.
        If NumberDestiny > 2 Then LabelXupnisay2.Text = "- ชีวิตเหน็ดเหนื่อย ภาระมาก, มักมีโรคประจำตัว"

        ' The last test counts the four Lang pillars (YY, MM, DD, TT) whose element, read in
        ' "LANG" mode, equals the คู่ธาตุ relation of the DD Bon element. This time the DD
        ' pillar's own Lang code is included.
        NumberDestiny = 0
        If ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriYYLang.Text, "LANG")) Then NumberDestiny += 1
        If ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriMMLang.Text, "LANG")) Then NumberDestiny += 1
        If ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriDDLang.Text, "LANG")) Then NumberDestiny += 1
        If ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriTTLang.Text, "LANG")) Then NumberDestiny += 1
        ' A single match with the ถ่ายเท relation among all seven codes (three Bon, four Lang)
        ' forces the count back to 0, so this test passes only when no pillar holds that element.
        ' For example, three Lang matches plus a YY Bon element equal to the ถ่ายเท relation end
        ' at 0.
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriYYBon.Text, "BON")) Then NumberDestiny = 0
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriMMBon.Text, "BON")) Then NumberDestiny = 0
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriTTBon.Text, "BON")) Then NumberDestiny = 0
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriYYLang.Text, "LANG")) Then NumberDestiny = 0
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriMMLang.Text, "LANG")) Then NumberDestiny = 0
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriDDLang.Text, "LANG")) Then NumberDestiny = 0
        If ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriTTLang.Text, "LANG")) Then NumberDestiny = 0
        ' Passing needs three or four of the four Lang matches and no reset. The sentence is
        ' appended after a comma when an earlier test already wrote text, which makes this the
        ' only test that can combine with another.
        If NumberDestiny > 2 Then
            If LabelXupnisay2.Text = "" Then
                LabelXupnisay2.Text = "- เป็นดวงดื้อรั้น ขาดความยืดหยุ่น ขาดมนุษยสัมพันธ์ ให้ระวังเรื่องอารมณ์"
            Else
                LabelXupnisay2.Text &= ", เป็นดวงดื้อรั้น ขาดความยืดหยุ่น ขาดมนุษยสัมพันธ์ ให้ระวังเรื่องอารมณ์"
            End If
        End If

        ' An empty LabelXupnisay2 means no test passed. The rows are then packed upward from y =
        ' 215, 33 pixels apart, and the two separator lines sit at 347 and 525.
        If LabelXupnisay2.Text = "" Then
            LabelMonthLucky.Location = New System.Drawing.Point(34, 215)
            LabelMonthChong.Location = New System.Drawing.Point(34, 248)
            LabelYearLucky.Location = New System.Drawing.Point(34, 281)
            LabelYearChong.Location = New System.Drawing.Point(34, 314)
            LabelDestinyAnalyzeThisMonth1.Location = New System.Drawing.Point(34, 360)
            LabelDestinyAnalyzeThisMonth2.Location = New System.Drawing.Point(34, 393)
            LabelDestinyAnalyzeThisMonth3.Location = New System.Drawing.Point(34, 426)
            LabelDestinyAnalyzeThisMonth4.Location = New System.Drawing.Point(34, 459)
            LabelDestinyAnalyzeThisMonth5.Location = New System.Drawing.Point(34, 492)
            LineShapeWikheraahDwngBeuxngtn1.Y1 = 347
            LineShapeWikheraahDwngBeuxngtn1.Y2 = 347
            LineShapeWikheraahDwngBeuxngtn2.Y1 = 525
            LineShapeWikheraahDwngBeuxngtn2.Y2 = 525
        Else
            ' The "* " marker is added only here, after all tests have finished, so the emptiness
            ' check of the last test saw the unmarked text. Every row and both separator lines
            ' move down by exactly 33 pixels to make room, for example LabelMonthLucky from 215 to
            ' 248 and the second line from 525 to 558.
            LabelXupnisay2.Text = "* " & LabelXupnisay2.Text
            LabelMonthLucky.Location = New System.Drawing.Point(34, 248)
            LabelMonthChong.Location = New System.Drawing.Point(34, 281)
            LabelYearLucky.Location = New System.Drawing.Point(34, 314)
            LabelYearChong.Location = New System.Drawing.Point(34, 347)
            LabelDestinyAnalyzeThisMonth1.Location = New System.Drawing.Point(34, 393)
            LabelDestinyAnalyzeThisMonth2.Location = New System.Drawing.Point(34, 426)
            LabelDestinyAnalyzeThisMonth3.Location = New System.Drawing.Point(34, 459)
            LabelDestinyAnalyzeThisMonth4.Location = New System.Drawing.Point(34, 492)
            LabelDestinyAnalyzeThisMonth5.Location = New System.Drawing.Point(34, 525)
            LineShapeWikheraahDwngBeuxngtn1.Y1 = 380
            LineShapeWikheraahDwngBeuxngtn1.Y2 = 380
            LineShapeWikheraahDwngBeuxngtn2.Y1 = 558
            LineShapeWikheraahDwngBeuxngtn2.Y2 = 558
        End If

        ' These four captions are reset to fixed prefixes on every call because the loops below
        ' append to them. The month captions name the era year from Now.Year directly, without the
        ' January adjustment used for the current-period codes.
        LabelMonthLucky.Text = "- เดือนโชคลาภ ผลงาน, สมหวัง ในปี " & YYYYEra(Now.Year.ToString, "TH") & " คือ "
        LabelMonthChong.Text = "- เดือนชง ปะทะ, มีเหตุไม่คาดฝัน ในปี " & YYYYEra(Now.Year.ToString, "TH") & " คือ "
        LabelYearLucky.Text = "- พ.ศ. ที่จะเกิดโชคลาภ ผลงาน, สมหวัง คือ "
        LabelYearChong.Text = "- ปีชง ปะทะ, มีเหตุไม่คาดฝัน คือ พ.ศ. "

        ' Scans twelve years, the current one and the next eleven. A year is lucky when the
        ' element of its year Bon code equals the ลาภผล relation of the DD Bon element. It is a
        ' Chong year when its year Lang code equals Chong of the YY Lang code. Each hit appends
        ' the era year followed by ", ".
        For i As Integer = 0 To 11
            ' With i = 0 the current year itself is tested, so a matching current year always
            ' appears first in the list.
            If ElementMeaning("ลาภผล", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(RaSriYYBon(YYYYEra((Now.Year + i).ToString, "TH")), "BON")) Then LabelYearLucky.Text &= YYYYEra((Now.Year + i).ToString, "TH") & ", "
            If Chong(LabelRaSriYYLang.Text) = RaSriYYLang(YYYYEra((Now.Year + i).ToString, "TH")) Then LabelYearChong.Text &= YYYYEra((Now.Year + i).ToString, "TH") & ", "
        Next
        ' Mid keeps the first Len - 2 characters, dropping the ", " left by the last appended
        ' year.
        LabelYearLucky.Text = Mid(LabelYearLucky.Text, 1, Len(LabelYearLucky.Text) - 2)
        LabelYearChong.Text = Mid(LabelYearChong.Text, 1, Len(LabelYearChong.Text) - 2)


        ' Scans the twelve calendar months of the current year, with loop index i standing for
        ' month i + 1.
        For i As Integer = 0 To 11
            ' Month 1 takes its year Bon code from the previous year and months 2 to 12 from the
            ' current year, matching the January rule at the top of the method. IIf evaluates both
            ' branches, so RaSriYYBon runs twice on every pass, and its Object result is turned
            ' back into a string with ToString.
            Dim RaSriYearJorn_N As String = IIf(i + 1 = 1, RaSriYYBon(YYYYEra((Now.Year - 1).ToString, "TH")), RaSriYYBon(YYYYEra((Now.Year).ToString, "TH"))).ToString
            ' As for the current month pair, the month Bon code is rebuilt from the year Bon code
            ' and the month Lang code. The month is lucky when that code's element equals the
            ' ลาภผล relation of the DD Bon element, and MMToMonth with "TH" supplies the name that
            ' is appended.
            If ElementMeaning("ลาภผล", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(RaSriMMBon(RaSriYearJorn_N, (RaSriMMLang((i + 1).ToString))), "BON")) Then LabelMonthLucky.Text &= MMToMonth((i + 1).ToString, "TH") & ", "
            ' A month is a Chong month when its Lang code equals Chong of the YY Lang code. Unlike
            ' the lucky test, this depends only on the month number, not on the year.
            If Chong(LabelRaSriYYLang.Text) = RaSriMMLang((1 + i).ToString) Then LabelMonthChong.Text &= MMToMonth((i + 1).ToString, "TH") & ", "
        Next
        ' Same trailing ", " removal as for the year captions.
        LabelMonthLucky.Text = Mid(LabelMonthLucky.Text, 1, Len(LabelMonthLucky.Text) - 2)
        LabelMonthChong.Text = Mid(LabelMonthChong.Text, 1, Len(LabelMonthChong.Text) - 2)

#Region "Picture Phph Dety"
        ' The Phph panel repeats the fourteen-image Bon and Lang set with the same formulas as the
        ' panels before it.
        PictureBoxPhphRasriYYBon.Image = ImageListO.Images(CInt(LabelRaSriYYBon.Text) + 44 + _DisplayFontO)
        PictureBoxPhphRasriYYLang.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + 52 + _DisplayFontB)
        PictureBoxPhphRasriMMBon.Image = ImageListO.Images(CInt(LabelRaSriMMBon.Text) + 44 + _DisplayFontO)
        PictureBoxPhphRasriMMLang.Image = ImageListB.Images(CInt(LabelRaSriMMLang.Text) + 52 + _DisplayFontB)
        PictureBoxPhphRasriDDBon.Image = ImageListO.Images(CInt(LabelRaSriDDBon.Text) + 44 + _DisplayFontO)
        PictureBoxPhphRasriDDLang.Image = ImageListB.Images(CInt(LabelRaSriDDLang.Text) + 52 + _DisplayFontB)
        PictureBoxPhphRasriTTBon.Image = ImageListO.Images(CInt(LabelRaSriTTBon.Text) + 44 + _DisplayFontO)
        PictureBoxPhphRasriTTLang.Image = ImageListB.Images(CInt(LabelRaSriTTLang.Text) + 52 + _DisplayFontB)
        PictureBoxPhphRasriWaiJornBon.Image = ImageListO.Images(CInt(LabelCurrentRasriWaiJornBon.Text) + 44 + _DisplayFontO)
        PictureBoxPhphRasriWaiJornLang.Image = ImageListB.Images(CInt(LabelCurrentRasriWaiJornLang.Text) + 52 + _DisplayFontB)
        ' The year and month Jorn images use the locals, so in January they reflect the previous
        ' year's codes.
        PictureBoxPhphRasriYearJornBon.Image = ImageListO.Images(CInt(RaSriYearJorn) + 44 + _DisplayFontO)
        PictureBoxPhphRasriYearJornLang.Image = ImageListB.Images(CInt(RaSriYear_JornThai) + 52 + _DisplayFontB)
        PictureBoxPhphRasriMonthJornBon.Image = ImageListO.Images(CInt(RaSriMonthJorn) + 44 + _DisplayFontO)
        PictureBoxPhphRasriMonthJornLang.Image = ImageListB.Images(CInt(RaSriMonthJorn_JornThai) + 52 + _DisplayFontB)

        ' Each BthBath picture is indexed directly, with no offset, by the "INDEX" result of Phph.
        ' Phph always pairs the DD Bon code with one Lang code: one of the four pillars, WaiJorn,
        ' or the current year or month Lang code.
        PictureBoxBthBathPhphTT.Image = ImageListCphph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriTTLang.Text, "INDEX")))
        PictureBoxBthBathPhphDD.Image = ImageListCphph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, "INDEX")))
        PictureBoxBthBathPhphMM.Image = ImageListCphph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriMMLang.Text, "INDEX")))
        PictureBoxBthBathPhphYY.Image = ImageListCphph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriYYLang.Text, "INDEX")))
        PictureBoxBthBathPhphWaiJorn.Image = ImageListCphph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelCurrentRasriWaiJornLang.Text, "INDEX")))
        PictureBoxBthBathPhphYearJorn.Image = ImageListCphph.Images(CInt(Phph(LabelRaSriDDBon.Text, RaSriYear_JornThai, "INDEX")))
        PictureBoxBthBathPhphMonthJorn.Image = ImageListCphph.Images(CInt(Phph(LabelRaSriDDBon.Text, RaSriMonthJorn_JornThai, "INDEX")))
#End Region

#Region "Picture Bth Bath Phph Cheiyng Sae Than"
        ' The CheiyngSaeThan pictures use only Lang codes and an offset of 26 into ImageListB
        ' instead of 52. A Lang code of "5" with _DisplayFontB at 0 selects image 31 here but
        ' image 57 in the other panels.
        PictureBoxCheiyngSaeThanYY.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + 26 + _DisplayFontB)
        PictureBoxCheiyngSaeThanMM.Image = ImageListB.Images(CInt(LabelRaSriMMLang.Text) + 26 + _DisplayFontB)
        PictureBoxCheiyngSaeThanDD.Image = ImageListB.Images(CInt(LabelRaSriDDLang.Text) + 26 + _DisplayFontB)
        PictureBoxCheiyngSaeThanTT.Image = ImageListB.Images(CInt(LabelRaSriTTLang.Text) + 26 + _DisplayFontB)
        PictureBoxCheiyngSaeThanWaiJorn.Image = ImageListB.Images(CInt(LabelCurrentRasriWaiJornLang.Text) + 26 + _DisplayFontB)
        PictureBoxCheiyngSaeThanYearJorn.Image = ImageListB.Images(CInt(RaSriYear_JornThai) + 26 + _DisplayFontB)
        PictureBoxCheiyngSaeThanMonthJorn.Image = ImageListB.Images(CInt(RaSriMonthJorn_JornThai) + 26 + _DisplayFontB)
        ' For the four pillar labels, BthBath12CheiyngSae gets the pillar's own Phph word, the
        ' pillar word (ปี, เดือน, วัน or ยาม), the DD Bon and DD Lang codes, a gender word, and
        ' the Phph words for the YY and MM pillars. The last two arguments are the same in all
        ' four calls. The gender word is ชาย when the male button is checked and หญิง in every
        ' other case.
        LabelBthBath12CheiyngSaeThanYY.Text = "(/" & LabelRaSriYYLang.Text & ") เป็น" & BthBath12CheiyngSae(Phph(LabelRaSriDDBon.Text, LabelRaSriYYLang.Text, "Word"), "ปี", LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, IIf(RadioButtonGenderMale.Checked = True, "ชาย", "หญิง").ToString, Phph(LabelRaSriDDBon.Text, LabelRaSriYYLang.Text, "Word"), Phph(LabelRaSriDDBon.Text, LabelRaSriMMLang.Text, "Word"))
        LabelBthBath12CheiyngSaeThanMM.Text = "(/" & LabelRaSriMMLang.Text & ") เป็น" & BthBath12CheiyngSae(Phph(LabelRaSriDDBon.Text, LabelRaSriMMLang.Text, "Word"), "เดือน", LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, IIf(RadioButtonGenderMale.Checked = True, "ชาย", "หญิง").ToString, Phph(LabelRaSriDDBon.Text, LabelRaSriYYLang.Text, "Word"), Phph(LabelRaSriDDBon.Text, LabelRaSriMMLang.Text, "Word"))
        LabelBthBath12CheiyngSaeThanDD.Text = "(/" & LabelRaSriDDLang.Text & ") เป็น" & BthBath12CheiyngSae(Phph(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, "Word"), "วัน", LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, IIf(RadioButtonGenderMale.Checked = True, "ชาย", "หญิง").ToString, Phph(LabelRaSriDDBon.Text, LabelRaSriYYLang.Text, "Word"), Phph(LabelRaSriDDBon.Text, LabelRaSriMMLang.Text, "Word"))
        LabelBthBath12CheiyngSaeThanTT.Text = "(/" & LabelRaSriTTLang.Text & ") เป็น" & BthBath12CheiyngSae(Phph(LabelRaSriDDBon.Text, LabelRaSriTTLang.Text, "Word"), "ยาม", LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, IIf(RadioButtonGenderMale.Checked = True, "ชาย", "หญิง").ToString, Phph(LabelRaSriDDBon.Text, LabelRaSriYYLang.Text, "Word"), Phph(LabelRaSriDDBon.Text, LabelRaSriMMLang.Text, "Word"))
        ' The WaiJorn, year and month Jorn labels pass only the Phph word plus empty strings for
        ' the other six arguments, and their prefixes name the period type instead.
        LabelBthBath12CheiyngSaeThanWaiJorn.Text = "(/" & LabelCurrentRasriWaiJornLang.Text & ") วัยจร เป็น" & BthBath12CheiyngSae(Phph(LabelRaSriDDBon.Text, LabelCurrentRasriWaiJornLang.Text, "Word"), "", "", "", "", "", "")
        LabelBthBath12CheiyngSaeThanYearJorn.Text = "(/" & RaSriYear_JornThai & ") ปีจร เป็น" & BthBath12CheiyngSae(Phph(LabelRaSriDDBon.Text, RaSriYear_JornThai, "Word"), "", "", "", "", "", "")
        LabelBthBath12CheiyngSaeThanMonthJorn.Text = "(/" & RaSriMonthJorn_JornThai & ") เดือนจร เป็น" & BthBath12CheiyngSae(Phph(LabelRaSriDDBon.Text, RaSriMonthJorn_JornThai, "Word"), "", "", "", "", "", "")
        ' The Phph words are also shown on their own. Each call repeats a "Word" lookup already
        ' made for the captions just before.
        LabelPhphYY.Text = Phph(LabelRaSriDDBon.Text, LabelRaSriYYLang.Text, "Word")
        LabelPhphMM.Text = Phph(LabelRaSriDDBon.Text, LabelRaSriMMLang.Text, "Word")
        LabelPhphDD.Text = Phph(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, "Word")
        LabelPhphTT.Text = Phph(LabelRaSriDDBon.Text, LabelRaSriTTLang.Text, "Word")
        LabelPhphWaiJorn.Text = Phph(LabelRaSriDDBon.Text, LabelCurrentRasriWaiJornLang.Text, "Word")
        LabelPhphYearJorn.Text = Phph(LabelRaSriDDBon.Text, RaSriYear_JornThai, "Word")
        LabelPhphMonthJorn.Text = Phph(LabelRaSriDDBon.Text, RaSriMonthJorn_JornThai, "Word")
#End Region

#Region "Picture Element Meaning"
        ' The five element pictures start at the DD Bon element index e and step forward one place
        ' at a time, wrapping within 0 to 4. This gives (e + k) mod 5 for k = 0 to 4 whenever e
        ' lies in 0 to 4, so for e = 3 the boxes show images 3, 4, 0, 1, 2.
        PictureBoxElementMeaning1.Image = ImageListElementC.Images(CInt(Element(LabelRaSriDDBon.Text, "BON")))
        ' Each wrap subtracts 5 - k once e + k passes 4, so with e = 4 this gives 4 - 4 = 0. IIf
        ' evaluates both branches, so Element is called three times in this statement.
        PictureBoxElementMeaning2.Image = ImageListElementC.Images(CInt(IIf(CInt(Element(LabelRaSriDDBon.Text, "BON")) + 1 > 4, CInt(Element(LabelRaSriDDBon.Text, "BON")) - 4, CInt(Element(LabelRaSriDDBon.Text, "BON")) + 1)))
        PictureBoxElementMeaning3.Image = ImageListElementC.Images(CInt(IIf(CInt(Element(LabelRaSriDDBon.Text, "BON")) + 2 > 4, CInt(Element(LabelRaSriDDBon.Text, "BON")) - 3, CInt(Element(LabelRaSriDDBon.Text, "BON")) + 2)))
        PictureBoxElementMeaning4.Image = ImageListElementC.Images(CInt(IIf(CInt(Element(LabelRaSriDDBon.Text, "BON")) + 3 > 4, CInt(Element(LabelRaSriDDBon.Text, "BON")) - 2, CInt(Element(LabelRaSriDDBon.Text, "BON")) + 3)))
        PictureBoxElementMeaning5.Image = ImageListElementC.Images(CInt(IIf(CInt(Element(LabelRaSriDDBon.Text, "BON")) + 4 > 4, CInt(Element(LabelRaSriDDBon.Text, "BON")) - 1, CInt(Element(LabelRaSriDDBon.Text, "BON")) + 4)))
        ' The five captions name the DD Bon element and its ถ่ายเท, ลาภผล, ขุนนาง and ส่งเสริม
        ' relations, all taken through ElementMeaning from the same element name.
        LabelElement1.Text = "ธาตุ" & ElementName(Element(LabelRaSriDDBon.Text, "BON")) & " : เจ้าชะตา"
        LabelElement2.Text = "ธาตุ" & ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) & " : แสดงบทบาท สติปัญญา, เหน็ดเหนื่อย"
        ' The extra ", คู่ครอง" goes on the ลาภผล caption when the male button is checked. It goes
        ' on the ขุนนาง caption only when the female button is checked, so with neither checked no
        ' caption carries it.
        LabelElement3.Text = "ธาตุ" & ElementMeaning("ลาภผล", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) & " : มีโชคลาภ ผลงาน, สมหวัง" & IIf(RadioButtonGenderMale.Checked = True, ", คู่ครอง", "").ToString
        LabelElement4.Text = "ธาตุ" & ElementMeaning("ขุนนาง", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) & " : ได้ตำแหน่ง ชื่อเสียง, ภาระรับผิดชอบ" & IIf(RadioButtonGenderFemale.Checked = True, ", คู่ครอง", "").ToString
        LabelElement5.Text = "ธาตุ" & ElementMeaning("ส่งเสริม", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) & " : ผู้อุปถัมภ์ ช่วยเหลือ"
#End Region

#Region "Nab Xim Ra Si Tha Na Bath Duang Karma"
        ' The NabXim panel repeats the fourteen-image set, then adds a Constellation text for each
        ' Lang code.
        PictureBoxNabXimRasriYYBon.Image = ImageListO.Images(CInt(LabelRaSriYYBon.Text) + 44 + _DisplayFontO)
        PictureBoxNabXimRasriYYLang.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + 52 + _DisplayFontB)
        PictureBoxNabXimRasriMMBon.Image = ImageListO.Images(CInt(LabelRaSriMMBon.Text) + 44 + _DisplayFontO)
        PictureBoxNabXimRasriMMLang.Image = ImageListB.Images(CInt(LabelRaSriMMLang.Text) + 52 + _DisplayFontB)
        PictureBoxNabXimRasriDDBon.Image = ImageListO.Images(CInt(LabelRaSriDDBon.Text) + 44 + _DisplayFontO)
        PictureBoxNabXimRasriDDLang.Image = ImageListB.Images(CInt(LabelRaSriDDLang.Text) + 52 + _DisplayFontB)
        PictureBoxNabXimRasriTTBon.Image = ImageListO.Images(CInt(LabelRaSriTTBon.Text) + 44 + _DisplayFontO)
        PictureBoxNabXimRasriTTLang.Image = ImageListB.Images(CInt(LabelRaSriTTLang.Text) + 52 + _DisplayFontB)
        PictureBoxNabXimRasriWaiJornBon.Image = ImageListO.Images(CInt(LabelCurrentRasriWaiJornBon.Text) + 44 + _DisplayFontO)
        PictureBoxNabXimRasriWaiJornLang.Image = ImageListB.Images(CInt(LabelCurrentRasriWaiJornLang.Text) + 52 + _DisplayFontB)
        PictureBoxNabXimRasriYearJornBon.Image = ImageListO.Images(CInt(RaSriYearJorn) + 44 + _DisplayFontO)
        PictureBoxNabXimRasriYearJornLang.Image = ImageListB.Images(CInt(RaSriYear_JornThai) + 52 + _DisplayFontB)
        PictureBoxNabXimRasriMonthJornBon.Image = ImageListO.Images(CInt(RaSriMonthJorn) + 44 + _DisplayFontO)
        PictureBoxNabXimRasriMonthJornLang.Image = ImageListB.Images(CInt(RaSriMonthJorn_JornThai) + 52 + _DisplayFontB)

        ' Constellation receives only the Lang code of each pillar or current period, never a Bon
        ' code.
        LabelConstellationYY.Text = Constellation(LabelRaSriYYLang.Text)
        LabelConstellationMM.Text = Constellation(LabelRaSriMMLang.Text)
        LabelConstellationDD.Text = Constellation(LabelRaSriDDLang.Text)
        LabelConstellationTT.Text = Constellation(LabelRaSriTTLang.Text)
        LabelConstellationWaiJorn.Text = Constellation(LabelCurrentRasriWaiJornLang.Text)
        LabelConstellationYearJorn.Text = Constellation(RaSriYear_JornThai)
        LabelConstellationMonthJorn.Text = Constellation(RaSriMonthJorn_JornThai)

        ' The word returned by NabXim is mapped to an ImageListElementC index: ดิน 0, ทอง 1, น้ำ
        ' 2, ไม้ 3, ไฟ 4. Any other result falls through to "", which CInt rejects with
        ' InvalidCastException. Because IIf evaluates every argument, NabXim runs five times per
        ' statement whatever it returns.
        PictureBoxNabXimElementYY.Image = ImageListElementC.Images(CInt(IIf(NabXim(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text, "TH") = "ดิน", 0, IIf(NabXim(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text, "TH") = "ทอง", 1, IIf(NabXim(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text, "TH") = "น้ำ", 2, IIf(NabXim(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text, "TH") = "ไม้", 3, IIf(NabXim(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text, "TH") = "ไฟ", 4, "")))))))
        PictureBoxNabXimElementMM.Image = ImageListElementC.Images(CInt(IIf(NabXim(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text, "TH") = "ดิน", 0, IIf(NabXim(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text, "TH") = "ทอง", 1, IIf(NabXim(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text, "TH") = "น้ำ", 2, IIf(NabXim(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text, "TH") = "ไม้", 3, IIf(NabXim(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text, "TH") = "ไฟ", 4, "")))))))
        PictureBoxNabXimElementDD.Image = ImageListElementC.Images(CInt(IIf(NabXim(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, "TH") = "ดิน", 0, IIf(NabXim(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, "TH") = "ทอง", 1, IIf(NabXim(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, "TH") = "น้ำ", 2, IIf(NabXim(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, "TH") = "ไม้", 3, IIf(NabXim(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, "TH") = "ไฟ", 4, "")))))))
        PictureBoxNabXimElementTT.Image = ImageListElementC.Images(CInt(IIf(NabXim(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text, "TH") = "ดิน", 0, IIf(NabXim(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text, "TH") = "ทอง", 1, IIf(NabXim(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text, "TH") = "น้ำ", 2, IIf(NabXim(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text, "TH") = "ไม้", 3, IIf(NabXim(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text, "TH") = "ไฟ", 4, "")))))))
        PictureBoxNabXimElementWaiJorn.Image = ImageListElementC.Images(CInt(IIf(NabXim(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text, "TH") = "ดิน", 0, IIf(NabXim(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text, "TH") = "ทอง", 1, IIf(NabXim(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text, "TH") = "น้ำ", 2, IIf(NabXim(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text, "TH") = "ไม้", 3, IIf(NabXim(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text, "TH") = "ไฟ", 4, "")))))))
        ' The year and month Jorn rows use the same local code pairs as the pictures in this
        ' panel.
        PictureBoxNabXimElementYearJorn.Image = ImageListElementC.Images(CInt(IIf(NabXim(RaSriYearJorn, RaSriYear_JornThai, "TH") = "ดิน", 0, IIf(NabXim(RaSriYearJorn, RaSriYear_JornThai, "TH") = "ทอง", 1, IIf(NabXim(RaSriYearJorn, RaSriYear_JornThai, "TH") = "น้ำ", 2, IIf(NabXim(RaSriYearJorn, RaSriYear_JornThai, "TH") = "ไม้", 3, IIf(NabXim(RaSriYearJorn, RaSriYear_JornThai, "TH") = "ไฟ", 4, "")))))))
        PictureBoxNabXimElementMonthJorn.Image = ImageListElementC.Images(CInt(IIf(NabXim(RaSriMonthJorn, RaSriMonthJorn_JornThai, "TH") = "ดิน", 0, IIf(NabXim(RaSriMonthJorn, RaSriMonthJorn_JornThai, "TH") = "ทอง", 1, IIf(NabXim(RaSriMonthJorn, RaSriMonthJorn_JornThai, "TH") = "น้ำ", 2, IIf(NabXim(RaSriMonthJorn, RaSriMonthJorn_JornThai, "TH") = "ไม้", 3, IIf(NabXim(RaSriMonthJorn, RaSriMonthJorn_JornThai, "TH") = "ไฟ", 4, "")))))))
#End Region

#Region "Picture Khwy & Remark"
        ' The first character of RasriSign's result is parsed as the Bon picture index and the
        ' last character as the Lang picture index into ImageListKhwy, so only single-digit
        ' indices can be reached. A result of "27" would show image 2 in the Bon box and image 7
        ' in the Lang box.
        PictureBoxKhwyYYBon.Image = ImageListKhwy.Images(CInt(Strings.Left(RasriSign(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text), 1)))
        PictureBoxKhwyYYLang.Image = ImageListKhwy.Images(CInt(Strings.Right(RasriSign(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text), 1)))
        PictureBoxKhwyMMBon.Image = ImageListKhwy.Images(CInt(Strings.Left(RasriSign(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text), 1)))
        PictureBoxKhwyMMLang.Image = ImageListKhwy.Images(CInt(Strings.Right(RasriSign(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text), 1)))
        PictureBoxKhwyDDBon.Image = ImageListKhwy.Images(CInt(Strings.Left(RasriSign(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text), 1)))
        PictureBoxKhwyDDLang.Image = ImageListKhwy.Images(CInt(Strings.Right(RasriSign(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text), 1)))
        PictureBoxKhwyTTBon.Image = ImageListKhwy.Images(CInt(Strings.Left(RasriSign(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text), 1)))
        PictureBoxKhwyTTLang.Image = ImageListKhwy.Images(CInt(Strings.Right(RasriSign(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text), 1)))
        PictureBoxKhwyWaiJornBon.Image = ImageListKhwy.Images(CInt(Strings.Left(RasriSign(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text), 1)))
        PictureBoxKhwyWaiJornLang.Image = ImageListKhwy.Images(CInt(Strings.Right(RasriSign(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text), 1)))
        PictureBoxKhwyYearJornBon.Image = ImageListKhwy.Images(CInt(Strings.Left(RasriSign(RaSriYearJorn, RaSriYear_JornThai), 1)))
        PictureBoxKhwyYearJornLang.Image = ImageListKhwy.Images(CInt(Strings.Right(RasriSign(RaSriYearJorn, RaSriYear_JornThai), 1)))
        PictureBoxKhwyMonthJornBon.Image = ImageListKhwy.Images(CInt(Strings.Left(RasriSign(RaSriMonthJorn, RaSriMonthJorn_JornThai), 1)))
        PictureBoxKhwyMonthJornLang.Image = ImageListKhwy.Images(CInt(Strings.Right(RasriSign(RaSriMonthJorn, RaSriMonthJorn_JornThai), 1)))

        ' The captions split ConvertRasriSign's result the same way, first character for Bon and
        ' last for Lang, but keep the characters as text without CInt.
        LabelKhwyYYBon.Text = Strings.Left(ConvertRasriSign(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text), 1)
        LabelKhwyYYLang.Text = Strings.Right(ConvertRasriSign(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text), 1)
        LabelKhwyMMBon.Text = Strings.Left(ConvertRasriSign(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text), 1)
        LabelKhwyMMLang.Text = Strings.Right(ConvertRasriSign(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text), 1)
        LabelKhwyDDBon.Text = Strings.Left(ConvertRasriSign(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text), 1)
        LabelKhwyDDLang.Text = Strings.Right(ConvertRasriSign(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text), 1)
        LabelKhwyTTBon.Text = Strings.Left(ConvertRasriSign(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text), 1)
        LabelKhwyTTLang.Text = Strings.Right(ConvertRasriSign(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text), 1)
        LabelKhwyWaiJornBon.Text = Strings.Left(ConvertRasriSign(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text), 1)
        LabelKhwyWaiJornLang.Text = Strings.Right(ConvertRasriSign(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text), 1)
        LabelKhwyYearJornBon.Text = Strings.Left(ConvertRasriSign(RaSriYearJorn, RaSriYear_JornThai), 1)
        LabelKhwyYearJornLang.Text = Strings.Right(ConvertRasriSign(RaSriYearJorn, RaSriYear_JornThai), 1)
        LabelKhwyMonthJornBon.Text = Strings.Left(ConvertRasriSign(RaSriMonthJorn, RaSriMonthJorn_JornThai), 1)
        LabelKhwyMonthJornLang.Text = Strings.Right(ConvertRasriSign(RaSriMonthJorn, RaSriMonthJorn_JornThai), 1)
#End Region

#Region "Picture Memo Ra Si"
        ' The memo panel adds the LN, PT and LS code pairs to the usual set, and each of those
        ' labels must also hold integer text.
        PictureBoxMemoYYBon.Image = ImageListO.Images(CInt(LabelRaSriYYBon.Text) + 44 + _DisplayFontO)
        PictureBoxMemoYYLang.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + 52 + _DisplayFontB)
        PictureBoxMemoMMBon.Image = ImageListO.Images(CInt(LabelRaSriMMBon.Text) + 44 + _DisplayFontO)
        PictureBoxMemoMMLang.Image = ImageListB.Images(CInt(LabelRaSriMMLang.Text) + 52 + _DisplayFontB)
        PictureBoxMemoDDBon.Image = ImageListO.Images(CInt(LabelRaSriDDBon.Text) + 44 + _DisplayFontO)
        PictureBoxMemoDDLang.Image = ImageListB.Images(CInt(LabelRaSriDDLang.Text) + 52 + _DisplayFontB)
        PictureBoxMemoTTBon.Image = ImageListO.Images(CInt(LabelRaSriTTBon.Text) + 44 + _DisplayFontO)
        PictureBoxMemoTTLang.Image = ImageListB.Images(CInt(LabelRaSriTTLang.Text) + 52 + _DisplayFontB)
        PictureBoxMemoLNBon.Image = ImageListO.Images(CInt(LabelRaSriLNBon.Text) + 44 + _DisplayFontO)
        PictureBoxMemoLNLang.Image = ImageListB.Images(CInt(LabelRaSriLNLang.Text) + 52 + _DisplayFontB)
        PictureBoxMemoPTBon.Image = ImageListO.Images(CInt(LabelRaSriPTBon.Text) + 44 + _DisplayFontO)
        PictureBoxMemoPTLang.Image = ImageListB.Images(CInt(LabelRaSriPTLang.Text) + 52 + _DisplayFontB)
        PictureBoxMemoLSBon.Image = ImageListO.Images(CInt(LabelRaSriLSBon.Text) + 44 + _DisplayFontO)
        PictureBoxMemoLSLang.Image = ImageListB.Images(CInt(LabelRaSriLSLang.Text) + 52 + _DisplayFontB)
        PictureBoxMemoWaiJornBon.Image = ImageListO.Images(CInt(LabelCurrentRasriWaiJornBon.Text) + 44 + _DisplayFontO)
        PictureBoxMemoWaiJornLang.Image = ImageListB.Images(CInt(LabelCurrentRasriWaiJornLang.Text) + 52 + _DisplayFontB)
        PictureBoxMemoYearJornBon.Image = ImageListO.Images(CInt(RaSriYearJorn) + 44 + _DisplayFontO)
        PictureBoxMemoYearJornLang.Image = ImageListB.Images(CInt(RaSriYear_JornThai) + 52 + _DisplayFontB)
        PictureBoxMemoMonthJornBon.Image = ImageListO.Images(CInt(RaSriMonthJorn) + 44 + _DisplayFontO)
        PictureBoxMemoMonthJornLang.Image = ImageListB.Images(CInt(RaSriMonthJorn_JornThai) + 52 + _DisplayFontB)
        ' The LN Jorn pair is derived on the fly: RaSriBonDecrease and RaSriLangDecrease take the
        ' LN codes and the age minus one, so a LabelAge of "30" passes 29. LabelAge must parse as
        ' an integer or CInt throws here.
        PictureBoxMemoLNJornBon.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelAge.Text) - 1)) + 44 + _DisplayFontO)
        PictureBoxMemoLNJornLang.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelAge.Text) - 1)) + 52 + _DisplayFontB)
#End Region

#Region "Picture Rasi Kab Rang Kay"
        ' The RaSiKabRangKay panel shows the same eleven Bon and Lang pairs as the memo panel, LN
        ' Jorn included.
        PictureBoxRaSiKabRangKayYYBon.Image = ImageListO.Images(CInt(LabelRaSriYYBon.Text) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayYYLang.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayMMBon.Image = ImageListO.Images(CInt(LabelRaSriMMBon.Text) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayMMLang.Image = ImageListB.Images(CInt(LabelRaSriMMLang.Text) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayDDBon.Image = ImageListO.Images(CInt(LabelRaSriDDBon.Text) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayDDLang.Image = ImageListB.Images(CInt(LabelRaSriDDLang.Text) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayTTBon.Image = ImageListO.Images(CInt(LabelRaSriTTBon.Text) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayTTLang.Image = ImageListB.Images(CInt(LabelRaSriTTLang.Text) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayLNBon.Image = ImageListO.Images(CInt(LabelRaSriLNBon.Text) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayLNLang.Image = ImageListB.Images(CInt(LabelRaSriLNLang.Text) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayPTBon.Image = ImageListO.Images(CInt(LabelRaSriPTBon.Text) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayPTLang.Image = ImageListB.Images(CInt(LabelRaSriPTLang.Text) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayLSBon.Image = ImageListO.Images(CInt(LabelRaSriLSBon.Text) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayLSLang.Image = ImageListB.Images(CInt(LabelRaSriLSLang.Text) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayWaiJornBon.Image = ImageListO.Images(CInt(LabelCurrentRasriWaiJornBon.Text) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayWaiJornLang.Image = ImageListB.Images(CInt(LabelCurrentRasriWaiJornLang.Text) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayYearJornBon.Image = ImageListO.Images(CInt(RaSriYearJorn) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayYearJornLang.Image = ImageListB.Images(CInt(RaSriYear_JornThai) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayMonthJornBon.Image = ImageListO.Images(CInt(RaSriMonthJorn) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayMonthJornLang.Image = ImageListB.Images(CInt(RaSriMonthJorn_JornThai) + 52 + _DisplayFontB)
        PictureBoxRaSiKabRangKayLNJornBon.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelAge.Text) - 1)) + 44 + _DisplayFontO)
        PictureBoxRaSiKabRangKayLNJornLang.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelAge.Text) - 1)) + 52 + _DisplayFontB)
        ' For every code, RasiKabRangKay is called in modes "1" and "2" for the two caption
        ' labels. Mode "3" gives one tooltip text, set on both captions and on the matching
        ' picture. Bon codes go in with "บน" and Lang codes with "ล่าง".
        LabelRasiKabRangKayYYBon1.Text = RasiKabRangKay(LabelRaSriYYBon.Text, "บน", "1")
        LabelRasiKabRangKayYYBon2.Text = RasiKabRangKay(LabelRaSriYYBon.Text, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayYYBon1, RasiKabRangKay(LabelRaSriYYBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayYYBon2, RasiKabRangKay(LabelRaSriYYBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayYYBon, RasiKabRangKay(LabelRaSriYYBon.Text, "บน", "3"))
        LabelRasiKabRangKayMMBon1.Text = RasiKabRangKay(LabelRaSriMMBon.Text, "บน", "1")
        LabelRasiKabRangKayMMBon2.Text = RasiKabRangKay(LabelRaSriMMBon.Text, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayMMBon1, RasiKabRangKay(LabelRaSriMMBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayMMBon2, RasiKabRangKay(LabelRaSriMMBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayMMBon, RasiKabRangKay(LabelRaSriMMBon.Text, "บน", "3"))
        LabelRasiKabRangKayDDBon1.Text = RasiKabRangKay(LabelRaSriDDBon.Text, "บน", "1")
        LabelRasiKabRangKayDDBon2.Text = RasiKabRangKay(LabelRaSriDDBon.Text, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayDDBon1, RasiKabRangKay(LabelRaSriDDBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayDDBon2, RasiKabRangKay(LabelRaSriDDBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayDDBon, RasiKabRangKay(LabelRaSriDDBon.Text, "บน", "3"))
        LabelRasiKabRangKayTTBon1.Text = RasiKabRangKay(LabelRaSriTTBon.Text, "บน", "1")
        LabelRasiKabRangKayTTBon2.Text = RasiKabRangKay(LabelRaSriTTBon.Text, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayTTBon1, RasiKabRangKay(LabelRaSriTTBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayTTBon2, RasiKabRangKay(LabelRaSriTTBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayTTBon, RasiKabRangKay(LabelRaSriTTBon.Text, "บน", "3"))
        LabelRasiKabRangKayLNBon1.Text = RasiKabRangKay(LabelRaSriLNBon.Text, "บน", "1")
        LabelRasiKabRangKayLNBon2.Text = RasiKabRangKay(LabelRaSriLNBon.Text, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLNBon1, RasiKabRangKay(LabelRaSriLNBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLNBon2, RasiKabRangKay(LabelRaSriLNBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayLNBon, RasiKabRangKay(LabelRaSriLNBon.Text, "บน", "3"))
        LabelRasiKabRangKayPTBon1.Text = RasiKabRangKay(LabelRaSriPTBon.Text, "บน", "1")
        LabelRasiKabRangKayPTBon2.Text = RasiKabRangKay(LabelRaSriPTBon.Text, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayPTBon1, RasiKabRangKay(LabelRaSriPTBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayPTBon2, RasiKabRangKay(LabelRaSriPTBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayPTBon, RasiKabRangKay(LabelRaSriPTBon.Text, "บน", "3"))
        LabelRasiKabRangKayLSBon1.Text = RasiKabRangKay(LabelRaSriLSBon.Text, "บน", "1")
        LabelRasiKabRangKayLSBon2.Text = RasiKabRangKay(LabelRaSriLSBon.Text, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLSBon1, RasiKabRangKay(LabelRaSriLSBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLSBon2, RasiKabRangKay(LabelRaSriLSBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayLSBon, RasiKabRangKay(LabelRaSriLSBon.Text, "บน", "3"))
        LabelRasiKabRangKayYYLang1.Text = RasiKabRangKay(LabelRaSriYYLang.Text, "ล่าง", "1")
        LabelRasiKabRangKayYYLang2.Text = RasiKabRangKay(LabelRaSriYYLang.Text, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayYYLang1, RasiKabRangKay(LabelRaSriYYLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayYYLang2, RasiKabRangKay(LabelRaSriYYLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayYYLang, RasiKabRangKay(LabelRaSriYYLang.Text, "ล่าง", "3"))
        LabelRasiKabRangKayMMLang1.Text = RasiKabRangKay(LabelRaSriMMLang.Text, "ล่าง", "1")
        LabelRasiKabRangKayMMLang2.Text = RasiKabRangKay(LabelRaSriMMLang.Text, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayMMLang1, RasiKabRangKay(LabelRaSriMMLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayMMLang2, RasiKabRangKay(LabelRaSriMMLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayMMLang, RasiKabRangKay(LabelRaSriMMLang.Text, "ล่าง", "3"))
        LabelRasiKabRangKayDDLang1.Text = RasiKabRangKay(LabelRaSriDDLang.Text, "ล่าง", "1")
        LabelRasiKabRangKayDDLang2.Text = RasiKabRangKay(LabelRaSriDDLang.Text, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayDDLang1, RasiKabRangKay(LabelRaSriDDLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayDDLang2, RasiKabRangKay(LabelRaSriDDLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayDDLang, RasiKabRangKay(LabelRaSriDDLang.Text, "ล่าง", "3"))
        LabelRasiKabRangKayTTLang1.Text = RasiKabRangKay(LabelRaSriTTLang.Text, "ล่าง", "1")
        LabelRasiKabRangKayTTLang2.Text = RasiKabRangKay(LabelRaSriTTLang.Text, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayTTLang1, RasiKabRangKay(LabelRaSriTTLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayTTLang2, RasiKabRangKay(LabelRaSriTTLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayTTLang, RasiKabRangKay(LabelRaSriTTLang.Text, "ล่าง", "3"))
        LabelRasiKabRangKayLNLang1.Text = RasiKabRangKay(LabelRaSriLNLang.Text, "ล่าง", "1")
        LabelRasiKabRangKayLNLang2.Text = RasiKabRangKay(LabelRaSriLNLang.Text, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLNLang1, RasiKabRangKay(LabelRaSriLNLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLNLang2, RasiKabRangKay(LabelRaSriLNLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayLNLang, RasiKabRangKay(LabelRaSriLNLang.Text, "ล่าง", "3"))
        LabelRasiKabRangKayPTLang1.Text = RasiKabRangKay(LabelRaSriPTLang.Text, "ล่าง", "1")
        LabelRasiKabRangKayPTLang2.Text = RasiKabRangKay(LabelRaSriPTLang.Text, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayPTLang1, RasiKabRangKay(LabelRaSriPTLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayPTLang2, RasiKabRangKay(LabelRaSriPTLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayPTLang, RasiKabRangKay(LabelRaSriPTLang.Text, "ล่าง", "3"))
        LabelRasiKabRangKayLSLang1.Text = RasiKabRangKay(LabelRaSriLSLang.Text, "ล่าง", "1")
        LabelRasiKabRangKayLSLang2.Text = RasiKabRangKay(LabelRaSriLSLang.Text, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLSLang1, RasiKabRangKay(LabelRaSriLSLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLSLang2, RasiKabRangKay(LabelRaSriLSLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayLSLang, RasiKabRangKay(LabelRaSriLSLang.Text, "ล่าง", "3"))
        ' The current-period Bon rows follow the same three-mode pattern, with the year and month
        ' taken from the local codes.
        LabelRasiKabRangKayWaiJornBon1.Text = RasiKabRangKay(LabelCurrentRasriWaiJornBon.Text, "บน", "1")
        LabelRasiKabRangKayWaiJornBon2.Text = RasiKabRangKay(LabelCurrentRasriWaiJornBon.Text, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayWaiJornBon1, RasiKabRangKay(LabelCurrentRasriWaiJornBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayWaiJornBon2, RasiKabRangKay(LabelCurrentRasriWaiJornBon.Text, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayWaiJornBon, RasiKabRangKay(LabelCurrentRasriWaiJornBon.Text, "บน", "3"))
        LabelRasiKabRangKayYearJornBon1.Text = RasiKabRangKay(RaSriYearJorn, "บน", "1")
        LabelRasiKabRangKayYearJornBon2.Text = RasiKabRangKay(RaSriYearJorn, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayYearJornBon1, RasiKabRangKay(RaSriYearJorn, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayYearJornBon2, RasiKabRangKay(RaSriYearJorn, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayYearJornBon, RasiKabRangKay(RaSriYearJorn, "บน", "3"))
        LabelRasiKabRangKayMonthJornBon1.Text = RasiKabRangKay(RaSriMonthJorn, "บน", "1")
        LabelRasiKabRangKayMonthJornBon2.Text = RasiKabRangKay(RaSriMonthJorn, "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayMonthJornBon1, RasiKabRangKay(RaSriMonthJorn, "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayMonthJornBon2, RasiKabRangKay(RaSriMonthJorn, "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayMonthJornBon, RasiKabRangKay(RaSriMonthJorn, "บน", "3"))
        ' The LN Jorn Bon code is recomputed by RaSriBonDecrease in each of these five statements,
        ' with the same LN code and age minus one used for the pictures.
        LabelRasiKabRangKayLNJornBon1.Text = RasiKabRangKay(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelAge.Text) - 1), "บน", "1")
        LabelRasiKabRangKayLNJornBon2.Text = RasiKabRangKay(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelAge.Text) - 1), "บน", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLNJornBon1, RasiKabRangKay(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelAge.Text) - 1), "บน", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLNJornBon2, RasiKabRangKay(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelAge.Text) - 1), "บน", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayLNJornBon, RasiKabRangKay(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelAge.Text) - 1), "บน", "3"))
        LabelRasiKabRangKayWaiJornLang1.Text = RasiKabRangKay(LabelCurrentRasriWaiJornLang.Text, "ล่าง", "1")
        LabelRasiKabRangKayWaiJornLang2.Text = RasiKabRangKay(LabelCurrentRasriWaiJornLang.Text, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayWaiJornLang1, RasiKabRangKay(LabelCurrentRasriWaiJornLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayWaiJornLang2, RasiKabRangKay(LabelCurrentRasriWaiJornLang.Text, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayWaiJornLang, RasiKabRangKay(LabelCurrentRasriWaiJornLang.Text, "ล่าง", "3"))
        LabelRasiKabRangKayYearJornLang1.Text = RasiKabRangKay(RaSriYear_JornThai, "ล่าง", "1")
        LabelRasiKabRangKayYearJornLang2.Text = RasiKabRangKay(RaSriYear_JornThai, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayYearJornLang1, RasiKabRangKay(RaSriYear_JornThai, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayYearJornLang2, RasiKabRangKay(RaSriYear_JornThai, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayYearJornLang, RasiKabRangKay(RaSriYear_JornThai, "ล่าง", "3"))
        LabelRasiKabRangKayMonthJornLang1.Text = RasiKabRangKay(RaSriMonthJorn_JornThai, "ล่าง", "1")
        LabelRasiKabRangKayMonthJornLang2.Text = RasiKabRangKay(RaSriMonthJorn_JornThai, "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayMonthJornLang1, RasiKabRangKay(RaSriMonthJorn_JornThai, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayMonthJornLang2, RasiKabRangKay(RaSriMonthJorn_JornThai, "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayMonthJornLang, RasiKabRangKay(RaSriMonthJorn_JornThai, "ล่าง", "3"))
        ' Same recomputation for the LN Jorn Lang code through RaSriLangDecrease, paired with
        ' "ล่าง".
        LabelRasiKabRangKayLNJornLang1.Text = RasiKabRangKay(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelAge.Text) - 1), "ล่าง", "1")
        LabelRasiKabRangKayLNJornLang2.Text = RasiKabRangKay(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelAge.Text) - 1), "ล่าง", "2")
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLNJornLang1, RasiKabRangKay(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelAge.Text) - 1), "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(LabelRasiKabRangKayLNJornLang2, RasiKabRangKay(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelAge.Text) - 1), "ล่าง", "3"))
        ToolTipDestiny.SetToolTip(PictureBoxRaSiKabRangKayLNJornLang, RasiKabRangKay(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelAge.Text) - 1), "ล่าง", "3"))

        ' TheiyngXuy1 depends only on the MM Lang code, grouped into five sets that each share one
        ' fixed ImageListB index plus _DisplayFontB. A code outside "1" to "12" leaves the picture
        ' as it was.
        Select Case LabelRaSriMMLang.Text
            Case "1", "3", "8" : PictureBoxTheiyngXuy1.Image = ImageListB.Images(30 + _DisplayFontB) ' 1 3 8
            Case "2", "4", "9" : PictureBoxTheiyngXuy1.Image = ImageListB.Images(38 + _DisplayFontB) ' 2 4 9
            Case "5", "10" : PictureBoxTheiyngXuy1.Image = ImageListB.Images(28 + _DisplayFontB) ' 5 10
            Case "6", "11" : PictureBoxTheiyngXuy1.Image = ImageListB.Images(34 + _DisplayFontB) ' 6 11
            Case "7", "12" : PictureBoxTheiyngXuy1.Image = ImageListB.Images(32 + _DisplayFontB) ' 7 12
        End Select

        ' TheiyngXuy2 gives each MM Lang code m its own index, 27 + ((m - 5) mod 12) plus
        ' _DisplayFontB. Months 5 to 12 map to 27 to 34 and months 1 to 4 wrap to 35 to 38, so m =
        ' 3 gives 37. Unlisted codes leave the picture unchanged.
        Select Case LabelRaSriMMLang.Text
            Case "3" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(37 + _DisplayFontB)
            Case "4" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(38 + _DisplayFontB)
            Case "5" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(27 + _DisplayFontB)
            Case "6" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(28 + _DisplayFontB)
            Case "7" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(29 + _DisplayFontB)
            Case "8" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(30 + _DisplayFontB)
            Case "9" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(31 + _DisplayFontB)
            Case "10" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(32 + _DisplayFontB)
            Case "11" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(33 + _DisplayFontB)
            Case "12" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(34 + _DisplayFontB)
            Case "1" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(35 + _DisplayFontB)
            Case "2" : PictureBoxTheiyngXuy2.Image = ImageListB.Images(36 + _DisplayFontB)

        End Select
#End Region

    End Sub
#End Region
End Class
