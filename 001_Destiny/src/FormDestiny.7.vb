' Builds a preliminary monthly fortune for the current date and writes it into the
' LabelDestinyAnalyzeThisMonth1 to 5 labels. AnalyzeDestiny first derives the current year and
' month rasi for the upper (บน) and lower (ล่าง) sides. It then compares them with the natal and
' running rasi already shown in the form's labels. Parity checks on match counts from helper
' functions decide which Thai phrases are appended. The form's labels must already hold the birth
' chart, age and running-age values, because every check reads them as text.
Imports System.Math

Partial Public Class FormDestiny
    Inherits Form

    ''' <summary>
    ''' Everything is appended to label text in a fixed order, so the order of the blocks below is
    ''' the order of the phrases the user sees.
    ''' </summary>
    Public Sub AnalyzeDestiny()

        'หา BON หนึ่งในสี่มูลฐาน
        'หา LANG หนึ่งในห้ามูลฐาน

        Dim MyRaSriYYThai, MyCurrentRaSriYY, MyCurrentRaSriMM, MyRaSriMMThai As String
        ' MyFunctionName chooses between the upper and lower rules for the age factor.
        ' MyOddEvenName is reused as a YES/NO flag for the Chong tests before labels 3 to 5.
        Dim MyElementName, MyOddEvenName, MyFunctionName As String

        ' YearBon counts upper-side matches and MonthTimeLang counts lower-side matches; only
        ' their parity is used later.
        Dim YearBon As Integer
        Dim MonthTimeLang As Integer

        'ปีทั้งยวง บน และ ราศีบนปีราศีล่าง
        If Now.Month = 1 Then
            ' In January the year rasi comes from the previous year. In January 2025, for example,
            ' 2024 is converted by YYYYEra with "TH" before the lookup.
            MyCurrentRaSriYY = RaSriYYBon(YYYYEra((Now.Year - 1).ToString, "TH"))
            MyRaSriYYThai = RaSriYYLang(YYYYEra((Now.Year - 1).ToString, "TH"))
        Else
            MyCurrentRaSriYY = RaSriYYBon(YYYYEra(Now.Year.ToString, "TH"))
            MyRaSriYYThai = RaSriYYLang(YYYYEra(Now.Year.ToString, "TH"))
        End If
        'ราศีบนเดือนราศีล่าง
        MyRaSriMMThai = RaSriMMLang(Now.Month.ToString)
        'เดือน ปัจจุบัน บน
        MyCurrentRaSriMM = RaSriMMBon(MyCurrentRaSriYY, MyRaSriMMThai)

        'ปีจรเดินธาตุ
        'ราศ บน ปีจร => RaSriYYBon => MyCurrentRaSriYY
        'ราศ ล่าง ปีจร => RaSriYYLang => MyRaSriYYThai

        'การทำนายจากคู่ธาตุ
        LabelDestinyAnalyzeThisMonth1.Text = "วิเคราะห์ดวง (เบื้องต้น)"
        ' ShowFestival gets today's Thai-era date without the January adjustment. The text after
        ' it reads _MonthBirthLargeFestival and _NextMonthBirthLargeFestival right after this
        ' call.
        ShowFestival(YYYYEra(CStr(Now.Year), "TH"), CStr(Now.Month), CStr(Now.Day))
        ' The range runs from the festival start to one day before the next festival, with the
        ' year cut to its last two digits by Strings.Right.
        LabelDestinyAnalyzeThisMonth2.Text = "- " & _MonthBirthLargeFestival.Day.ToString & " " & MMToMonthShortness(CStr(_MonthBirthLargeFestival.Month), "TH") & " " &
                                            Strings.Right(YYYYEra(_MonthBirthLargeFestival.Year.ToString, "TH"), 2) & " ถึง " & DateAdd(DateInterval.Day, -1, _NextMonthBirthLargeFestival).Day & " " &
                                            MMToMonthShortness(CStr(DateAdd(DateInterval.Day, -1, _NextMonthBirthLargeFestival).Month), "TH") & " " & Strings.Right(YYYYEra(DateAdd(DateInterval.Day, -1, _NextMonthBirthLargeFestival).Year.ToString, "TH"), 2) & " "

        ' This compares the element of the current lower month with what the day upper rasi's
        ' element pairs with. The ElseIf means at most one of the two phrases is added.
        MyElementName = ElementName(Element(MyRaSriMMThai, "LANG"))
        If MyElementName = ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "ดวงแข็งแรง "
        ElseIf MyElementName = ElementMeaning("ลาภผล", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "ลาภผลแข็งแรง "
        End If

        ' The five meanings are tested in order against the current upper month's element, and the
        ' first match wins. If none matches, nothing is appended.
        MyElementName = ElementName(Element(MyCurrentRaSriMM, "BON"))
        If MyElementName = ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "ระวังอุปสรรค ติดขัด หรือมีคู่แข่ง "
        ElseIf MyElementName = ElementMeaning("ถ่ายเท", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "มีบทบาท สติปัญญา "
        ElseIf MyElementName = ElementMeaning("ลาภผล", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "มีโชคลาภ ผลงาน, สมหวัง " & IIf(RadioButtonGenderMale.Checked, " เรื่องคู่โดดเด่น ", "").ToString
        ElseIf MyElementName = ElementMeaning("ขุนนาง", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "มีชื่อเสียง ตำแหน่ง, มีภาระรับผิดชอบ " & IIf(RadioButtonGenderFemale.Checked, " เรื่องคู่โดดเด่น ", "").ToString
        ElseIf MyElementName = ElementMeaning("ส่งเสริม", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "มีผู้อุปถัมภ์ ช่วยเหลือ "
        End If

        ' Any positive count from HongTaeTub over the four current rasi adds the warning.
        If HongTaeTub(MyCurrentRaSriMM, MyRaSriMMThai, MyCurrentRaSriYY, MyRaSriYYThai) > 0 Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "ระวังเกิดเรื่องไม่ดี, มีเรื่องราว "
        End If

        ' When the day rasi's upper Pakey equals both the current month and year upper rasi,
        ' "turmoil" is added. When it equals exactly one of them, the ElseIf adds the illness
        ' warning instead.
        If Pakey("บน", LabelRaSriDDBon.Text) = MyCurrentRaSriMM And Pakey("บน", LabelRaSriDDBon.Text) = MyCurrentRaSriYY Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "เกิดเรื่องวุ่นวาย "
        ElseIf Pakey("บน", LabelRaSriDDBon.Text) = MyCurrentRaSriMM Or Pakey("บน", LabelRaSriDDBon.Text) = MyCurrentRaSriYY Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "ระวังเจ็บป่วย วิตกกังวล "
        End If

        'ปัจจัยจาก อายุ

        MyFunctionName = "บน"
        ' CInt needs both labels to hold numbers. With age 40 and running age 35, 40 > 39 switches
        ' to the lower rules; age 39 stays upper.
        If CInt(LabelAge.Text) > CInt(LabelCurrentWaiJorn.Text) + 4 Then
            MyFunctionName = "ล่าง"
        End If

        ' Both counters restart at zero on every call, so repeated analysis does not accumulate.
        YearBon = 0 : MonthTimeLang = 0
        'BON 4 ภาค แบ่งเป็น ไตรมาส ใน 1 ปี
        'width month
        YearBon = AmountRasriMMBonJornPakey(MyCurrentRaSriMM, MyCurrentRaSriYY, MyFunctionName)
        ' An exact match adds 1. A Pakey match instead adds the helper's count, which can be more
        ' than 1.
        If MyCurrentRaSriMM = LabelRaSriLNJornBon.Text Then YearBon += 1
        If Pakey("บน", MyCurrentRaSriMM) = LabelRaSriLNJornBon.Text Then YearBon += AmountRasriLNBonJornPakey(MyCurrentRaSriYY, MyFunctionName)

        'width year
        If MyCurrentRaSriMM = MyCurrentRaSriYY Then
            YearBon += 1
        End If
        ' The same exact-or-Pakey pattern as the LN block, this time against the current year
        ' upper rasi.
        If Pakey("บน", MyCurrentRaSriMM) = MyCurrentRaSriYY Then
            YearBon += AmountRasriYYBonJornPakey(MyCurrentRaSriYY, MyFunctionName)
        End If

        'ราศีปี บน ปัจจัยจาก ปี ปัจจุบัน
        If MyFunctionName = "บน" Then
            If MyCurrentRaSriMM = LabelCurrentRasriWaiJornBon.Text Then YearBon += 1
            If Pakey("บน", MyCurrentRaSriMM) = LabelCurrentRasriWaiJornBon.Text Then YearBon += AmountRasriWaiJornBonPakey(LabelCurrentRasriWaiJornBon.Text)
        End If

        'ราศีปี บน ปัจจัยจาก ดวงคู่
        YearBon += AmountRasriBonDuangPakey(MyCurrentRaSriMM)

        'LANG 5 ภาค แบ่งเป็น ไตรมาส ใน 5 เดือน
        'with month
        MonthTimeLang = AmountRasriMMLangJornPakey(MyRaSriMMThai, MyRaSriYYThai, MyFunctionName)
        ' The lower side mirrors the upper counting, using the lower month and year rasi and the
        ' LN jorn lower label.
        If MyRaSriMMThai = LabelRaSriLNJornLang.Text Then MonthTimeLang += 1
        If Pakey("ล่าง", MyRaSriMMThai) = LabelRaSriLNJornLang.Text Then MonthTimeLang += AmountRasriLNLangJornPakey(MyRaSriYYThai, MyFunctionName)

        'width year
        If MyRaSriMMThai = MyRaSriYYThai Then
            MonthTimeLang += 1
        End If
        ' A Pakey match with the current lower year adds the helper's count rather than 1.
        If Pakey("ล่าง", MyRaSriMMThai) = MyRaSriYYThai Then
            MonthTimeLang += AmountRasriYYLangJornPakey(MyRaSriYYThai, MyFunctionName)
        End If


        If MyFunctionName = "ล่าง" Then
            'ปัจจัยจากปีปัจจุบัน
            If MyRaSriMMThai = LabelCurrentRasriWaiJornLang.Text Then MonthTimeLang += 1
            ' The lower running-age rasi contributes only when the age factor chose the lower
            ' rules.
            If Pakey("ล่าง", MyRaSriMMThai) = LabelCurrentRasriWaiJornLang.Text Then MonthTimeLang += AmountRasriWaiJornLangPakey(LabelCurrentRasriWaiJornLang.Text)
        End If

        'ปัจจัยจากดวงคู่
        MonthTimeLang += AmountRasriLangDuangPakey(MyRaSriMMThai)


        ' An even total is cleared to 0 when the buddy helper returns exactly 1. For example,
        ' YearBon 2 with a result of 1 becomes 0, while an odd 3 is kept.
        If OddEvenNumber(YearBon) = "เลขคู่" AndAlso AmountOtherRowRasriBonPakeyBuddy(MyCurrentRaSriMM, MyCurrentRaSriYY, MyRaSriYYThai) = 1 Then YearBon = 0
        If OddEvenNumber(MonthTimeLang) = "เลขคู่" AndAlso AmountOtherRowRasriLangPakeyBuddy(MyRaSriMMThai, MyCurrentRaSriYY, MyRaSriYYThai) = 1 Then MonthTimeLang = 0

        Dim ChongStatus As Integer
        Dim JornTriLang, JornTriLangChong As Integer

        ' An odd count on either side, combined with either current month rasi having the ลาภผล
        ' element of the day upper rasi, adds the high-spending phrase. Or evaluates every
        ' operand.
        If (OddEvenNumber(YearBon) = "เลขคี่" Or OddEvenNumber(MonthTimeLang) = "เลขคี่") AndAlso (ElementRasri("บน", MyCurrentRaSriMM) = ElementMeaning("ลาภผล", ElementRasri("บน", LabelRaSriDDBon.Text)) Or ElementRasri("ล่าง", MyRaSriMMThai) = ElementMeaning("ลาภผล", ElementRasri("บน", LabelRaSriDDBon.Text))) Then
            LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "มีการใช้จ่ายสูง "
        End If

        'นับ ราศีบน และ ราศีล่าง ชง
        Dim ChongStatus01 As Integer = 0
        ' ChongStatus01 becomes 1 only when the lower month clashes with the natal chart and the
        ' three Pakey Chong counts summed are not odd.
        If AmountRasriMMLangChongDuang(MyRaSriMMThai) > 0 Then
            If OddEvenNumber(AmountRasriWaiJornLangPakeyChong(MyRaSriMMThai, MyFunctionName) + AmountRasriYearJornLangPakeyChong(MyRaSriMMThai, MyRaSriYYThai) + AmountRasriLNJornLangPakeyChong(MyRaSriMMThai)) <> "เลขคี่" Then
                ChongStatus01 = 1
            End If
        End If

        If MyFunctionName = "ล่าง" Then
            ' Under the lower rules a clash with the running-age lower rasi also sets the flag.
            ' The final test holds unless that rasi's lower Pakey equals both the lower year and
            ' the LN jorn lower rasi.
            If Chong(MyRaSriMMThai) = LabelCurrentRasriWaiJornLang.Text AndAlso OddEvenNumber(AmountRasriWaiJornLangPakey(LabelCurrentRasriWaiJornLang.Text)) <> "เลขคี่" AndAlso (Pakey("ล่าง", LabelCurrentRasriWaiJornLang.Text) <> MyRaSriYYThai Or Pakey("ล่าง", LabelCurrentRasriWaiJornLang.Text) <> LabelRaSriLNJornLang.Text) Then
                ChongStatus01 = 1
            End If
        End If

        ' This checks a clash between the lower month and lower year, needing a non-odd Pakey
        ' count. It also needs the running-age lower rasi's Pakey to differ from the LN jorn lower
        ' rasi.
        If Chong(MyRaSriMMThai) = MyRaSriYYThai AndAlso OddEvenNumber(AmountRasriYYLangJornPakey(MyRaSriYYThai, MyFunctionName)) <> "เลขคี่" AndAlso Pakey("ล่าง", LabelCurrentRasriWaiJornLang.Text) <> LabelRaSriLNJornLang.Text Then
            ChongStatus01 = 1
        End If

        ' A clash with the LN jorn lower rasi sets the flag when its Pakey count is not odd.
        If Chong(MyRaSriMMThai) = LabelRaSriLNJornLang.Text AndAlso OddEvenNumber(AmountRasriLNLangJornPakey(MyRaSriYYThai, MyFunctionName)) <> "เลขคี่" Then
            ChongStatus01 = 1
        End If

        'ไตรมาส ล่าง กับ ไตรมาส บน ต้อง ไม่ชง
        'แล้ว ตรวจสอบ ชง ของ บน กับ ล่าง

        'lang
        JornTriLang = 0
        JornTriLangChong = 0
        ' Both tri-Pakey counts take the lower year first and the lower month second.
        JornTriLang = AmountRasriMMLangJornTriPakey(MyRaSriYYThai, MyRaSriMMThai, MyFunctionName)
        JornTriLangChong = AmountRasriMMLangJornTriPakeyChong(MyRaSriYYThai, MyRaSriMMThai, MyFunctionName)

        ' The clash phrase needs all three lower counts to be non-odd and ChongStatus01 set. And
        ' evaluates all three tests.
        If OddEvenNumber(MonthTimeLang) <> "เลขคี่" And OddEvenNumber(JornTriLang) <> "เลขคี่" And OddEvenNumber(JornTriLangChong) <> "เลขคี่" Then
            If ChongStatus01 > 0 Then

                ' When the month or year clash hits the natal day or LN jorn lower rasi, the
                ' longer wording with หงุดหงิด is used.
                If Chong(MyRaSriMMThai) = LabelRaSriDDLang.Text Or Chong(MyRaSriMMThai) = LabelRaSriLNJornLang.Text Or Chong(MyRaSriYYThai) = LabelRaSriDDLang.Text Or Chong(MyRaSriYYThai) = LabelRaSriLNJornLang.Text Then
                    LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "มีเหตุไม่คาดฝัน, วิวาท หงุดหงิด บาดเจ็บ (ชง) "
                Else
                    LabelDestinyAnalyzeThisMonth2.Text = LabelDestinyAnalyzeThisMonth2.Text & "มีเหตุไม่คาดฝัน, วิวาท บาดเจ็บ (ชง) "
                End If
            End If
        End If

        'ปี เดือน บน
        ChongStatus = 0
        ' Here Pakey receives the rasi first and the side second, the opposite order from the
        ' earlier calls. Each of the nine matches adds 1, so ChongStatus ranges from 0 to 9 and
        ' only its parity reaches ElementDefinition.
        If Pakey(MyCurrentRaSriYY, "บน") = LabelRaSriYYBon.Text Then
            ChongStatus += 1
        End If
        If Pakey(MyCurrentRaSriYY, "บน") = LabelRaSriMMBon.Text Then
            ChongStatus += 1
        End If
        If Pakey(MyCurrentRaSriYY, "บน") = LabelRaSriDDBon.Text Then
            ChongStatus += 1
        End If
        If Pakey(MyCurrentRaSriYY, "บน") = LabelRaSriTTBon.Text Then
            ChongStatus += 1
        End If
        If Pakey(MyCurrentRaSriYY, "บน") = LabelRaSriLNBon.Text Then
            ChongStatus += 1
        End If
        If Pakey(MyCurrentRaSriYY, "บน") = LabelRaSriLSBon.Text Then
            ChongStatus += 1
        End If
        If Pakey(MyCurrentRaSriYY, "บน") = LabelRaSriPTBon.Text Then
            ChongStatus += 1
        End If
        If Pakey(MyCurrentRaSriYY, "บน") = LabelCurrentRasriWaiJornBon.Text Then
            ChongStatus += 1
        End If
        If Pakey(MyCurrentRaSriYY, "บน") = LabelRaSriLNJornBon.Text Then
            ChongStatus += 1
        End If

        'ปี เดือน ล่าง
        Dim ChongWaiJornLangStatus As Integer = 0
        ' This counts the lower-year Pakey against the same nine lower positions, giving 0 to 9.
        If Pakey(MyRaSriYYThai, "ล่าง") = LabelRaSriYYLang.Text Then
            ChongWaiJornLangStatus += 1
        End If
        If Pakey(MyRaSriYYThai, "ล่าง") = LabelRaSriMMLang.Text Then
            ChongWaiJornLangStatus += 1
        End If
        If Pakey(MyRaSriYYThai, "ล่าง") = LabelRaSriDDLang.Text Then
            ChongWaiJornLangStatus += 1
        End If
        If Pakey(MyRaSriYYThai, "ล่าง") = LabelRaSriTTLang.Text Then
            ChongWaiJornLangStatus += 1
        End If
        If Pakey(MyRaSriYYThai, "ล่าง") = LabelRaSriLNLang.Text Then
            ChongWaiJornLangStatus += 1
        End If
        If Pakey(MyRaSriYYThai, "ล่าง") = LabelRaSriLSLang.Text Then
            ChongWaiJornLangStatus += 1
        End If
        If Pakey(MyRaSriYYThai, "ล่าง") = LabelRaSriPTLang.Text Then
            ChongWaiJornLangStatus += 1
        End If
        If Pakey(MyRaSriYYThai, "ล่าง") = LabelCurrentRasriWaiJornLang.Text Then
            ChongWaiJornLangStatus += 1
        End If
        If Pakey(MyRaSriYYThai, "ล่าง") = LabelRaSriLNJornLang.Text Then
            ChongWaiJornLangStatus += 1
        End If

        ' The flag is reset before the year test so that a value from an earlier check cannot
        ' carry over.
        MyOddEvenName = "NO"

        ' YES when the current lower year clashes with any of the nine lower positions; all nine
        ' comparisons are evaluated.
        If Chong(MyRaSriYYThai) = LabelRaSriYYLang.Text Or Chong(MyRaSriYYThai) = LabelRaSriMMLang.Text Or Chong(MyRaSriYYThai) = LabelRaSriDDLang.Text Or Chong(MyRaSriYYThai) = LabelRaSriTTLang.Text Or Chong(MyRaSriYYThai) = LabelRaSriLNLang.Text Or Chong(MyRaSriYYThai) = LabelRaSriLSLang.Text Or Chong(MyRaSriYYThai) = LabelRaSriPTLang.Text Or Chong(MyRaSriYYThai) = LabelCurrentRasriWaiJornLang.Text Or Chong(MyRaSriYYThai) = LabelRaSriLNJornLang.Text Then
            MyOddEvenName = "YES"
        End If

        ' Labels 3 and 4 share the YES/NO flag and both parities. Only the element source and the
        ' BON/LANG argument differ between them.
        LabelDestinyAnalyzeThisMonth3.Text = "- ราศีบนปีจรเดินธาตุ" & ElementName(Element(MyCurrentRaSriYY, "BON")) & " (" & ElementDefinition(ElementName(Element(MyCurrentRaSriYY, "BON")), "BON", MyOddEvenName, OddEvenNumber(ChongStatus), OddEvenNumber(ChongWaiJornLangStatus)) & ")"

        LabelDestinyAnalyzeThisMonth4.Text = "- นักษัตรปีจรเดินธาตุ" & ElementName(Element(MyRaSriYYThai, "LANG")) & " (" & ElementDefinition(ElementName(Element(MyRaSriYYThai, "LANG")), "LANG", MyOddEvenName, OddEvenNumber(ChongStatus), OddEvenNumber(ChongWaiJornLangStatus)) & ")"

        'วัย
        Dim WaiJornChongStatus01 As Integer = 0
        ' The running-age upper rasi's Pakey is compared with the seven natal upper labels, the
        ' current year upper and the LN jorn upper; each match adds 1.
        If Pakey(LabelCurrentRasriWaiJornBon.Text, "บน") = LabelRaSriYYBon.Text Then WaiJornChongStatus01 += 1
        If Pakey(LabelCurrentRasriWaiJornBon.Text, "บน") = LabelRaSriMMBon.Text Then WaiJornChongStatus01 += 1
        If Pakey(LabelCurrentRasriWaiJornBon.Text, "บน") = LabelRaSriDDBon.Text Then WaiJornChongStatus01 += 1
        If Pakey(LabelCurrentRasriWaiJornBon.Text, "บน") = LabelRaSriTTBon.Text Then WaiJornChongStatus01 += 1
        If Pakey(LabelCurrentRasriWaiJornBon.Text, "บน") = LabelRaSriLNBon.Text Then WaiJornChongStatus01 += 1
        If Pakey(LabelCurrentRasriWaiJornBon.Text, "บน") = LabelRaSriLSBon.Text Then WaiJornChongStatus01 += 1
        If Pakey(LabelCurrentRasriWaiJornBon.Text, "บน") = LabelRaSriPTBon.Text Then WaiJornChongStatus01 += 1
        If Pakey(LabelCurrentRasriWaiJornBon.Text, "บน") = MyCurrentRaSriYY Then WaiJornChongStatus01 += 1
        If Pakey(LabelCurrentRasriWaiJornBon.Text, "บน") = LabelRaSriLNJornBon.Text Then WaiJornChongStatus01 += 1


        ' This is the lower counterpart, using the current lower year in place of the upper one.
        Dim WaiJornChongStatus02 As Integer = 0
        If Pakey(LabelCurrentRasriWaiJornLang.Text, "ล่าง") = LabelRaSriYYLang.Text Then WaiJornChongStatus02 += 1
        If Pakey(LabelCurrentRasriWaiJornLang.Text, "ล่าง") = LabelRaSriMMLang.Text Then WaiJornChongStatus02 += 1
        If Pakey(LabelCurrentRasriWaiJornLang.Text, "ล่าง") = LabelRaSriDDLang.Text Then WaiJornChongStatus02 += 1
        If Pakey(LabelCurrentRasriWaiJornLang.Text, "ล่าง") = LabelRaSriTTLang.Text Then WaiJornChongStatus02 += 1
        If Pakey(LabelCurrentRasriWaiJornLang.Text, "ล่าง") = LabelRaSriLNLang.Text Then WaiJornChongStatus02 += 1
        If Pakey(LabelCurrentRasriWaiJornLang.Text, "ล่าง") = LabelRaSriLSLang.Text Then WaiJornChongStatus02 += 1
        If Pakey(LabelCurrentRasriWaiJornLang.Text, "ล่าง") = LabelRaSriPTLang.Text Then WaiJornChongStatus02 += 1
        If Pakey(LabelCurrentRasriWaiJornLang.Text, "ล่าง") = MyRaSriYYThai Then WaiJornChongStatus02 += 1
        If Pakey(LabelCurrentRasriWaiJornLang.Text, "ล่าง") = LabelRaSriLNJornLang.Text Then WaiJornChongStatus02 += 1

        MyOddEvenName = "NO"

        ' The flag here comes only from lower-side clashes, even when label 5 later shows the
        ' upper element.
        If Chong(LabelCurrentRasriWaiJornLang.Text) = LabelRaSriYYLang.Text Or Chong(LabelCurrentRasriWaiJornLang.Text) = LabelRaSriMMLang.Text Or Chong(LabelCurrentRasriWaiJornLang.Text) = LabelRaSriDDLang.Text Or Chong(LabelCurrentRasriWaiJornLang.Text) = LabelRaSriTTLang.Text Or Chong(LabelCurrentRasriWaiJornLang.Text) = LabelRaSriLNLang.Text Or Chong(LabelCurrentRasriWaiJornLang.Text) = LabelRaSriLSLang.Text Or Chong(LabelCurrentRasriWaiJornLang.Text) = LabelRaSriPTLang.Text Or Chong(LabelCurrentRasriWaiJornLang.Text) = MyRaSriYYThai Or Chong(LabelCurrentRasriWaiJornLang.Text) = LabelRaSriLNJornLang.Text Then
            MyOddEvenName = "YES"
        End If

        LabelDestinyAnalyzeThisMonth5.Text = "- วัยจรเดินธาตุ"

        If MyFunctionName = "ล่าง" Then
            LabelDestinyAnalyzeThisMonth5.Text = LabelDestinyAnalyzeThisMonth5.Text & ElementName(Element(LabelCurrentRasriWaiJornLang.Text, "LANG")) & " (" & ElementDefinition(ElementName(Element(LabelCurrentRasriWaiJornLang.Text, "LANG")), "LANG", MyOddEvenName, OddEvenNumber(WaiJornChongStatus01), OddEvenNumber(WaiJornChongStatus02)) & ")"
        Else
            LabelDestinyAnalyzeThisMonth5.Text = LabelDestinyAnalyzeThisMonth5.Text & ElementName(Element(LabelCurrentRasriWaiJornBon.Text, "BON")) & " (" & ElementDefinition(ElementName(Element(LabelCurrentRasriWaiJornBon.Text, "BON")), "BON", MyOddEvenName, OddEvenNumber(WaiJornChongStatus01), OddEvenNumber(WaiJornChongStatus02)) & ")"
        End If

    End Sub

End Class
