Imports System.Management
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the star-criteria panel from the birth pillar labels (year, month, day and hour, plus
    ''' WaiJorn and the LN, PT and LS lower signs) and from the current year and month. It then
    ''' writes the children predictions, the ascendant relations and the deity advice. Each section
    ''' sets its own tick images back to the not-found state before testing, so calling the sub
    ''' again redraws every tick.
    ''' </summary>
    Public Sub CriterionAstrology()
        ' YearJorn holds the current-year lower sign as text. It is compared as a string with the
        ' column results, and later passed to CInt for the current-year plaques, so RaSriYYLang
        ' must return a plain number in text form. If it does not, CInt raises an exception and
        ' the sub stops part way, with some pictures already redrawn and others not.
        Dim YearJorn As String
        ' MonthJorn holds the current-month upper sign. The two current-time pairs are crossed in
        ' naming: for the year, YY is the upper sign and YearJorn the lower. For the month,
        ' MonthJorn is the upper sign and MM the lower. Every comparison below keeps these roles,
        ' so swapping them in a test compares an upper sign with a lower one.
        Dim MonthJorn As String
        ' BoolFound starts False and is first raised by the KimSing check. Later sections clear it
        ' themselves before they reuse it.
        Dim BoolFound As Boolean = False

        'Objective: เกณฑ์ดาว

        'แยกปีข้างบนและด้านล่าง
        Dim YY As String = "", MM As String = ""
        ' This one flag serves all fifteen star sections. A section sets it when any of its seven
        ' columns matches, uses it to tick that star's PictureBoxMark, then clears it before the
        ' next section starts. A section that skips the clear would carry its match into the next
        ' star's mark.
        Dim BoolRasriKimSing As Boolean
        ' In January the current-year signs still come from the previous calendar year (Now.Year -
        ' 1). From February on they come from Now.Year. Both YY and YearJorn follow this rule, and
        ' so does every "Jorn" column that reads them.
        If Now.Month = 1 Then
            ' Both calls in this branch pass the same converted year, so the upper and lower
            ' current-year signs always describe one year. For example, in January both use
            ' Now.Year - 1, and in no case do they mix the previous year with the current one.
            YY = RaSriYYBon(YYYYEra((Now.Year - 1).ToString, "TH"))
            YearJorn = RaSriYYLang(YYYYEra((Now.Year - 1).ToString, "TH"))
        Else
            ' From February on, both signs use Now.Year. Now is read separately in each branch and
            ' again later, so a call made across midnight at a month end could in principle read
            ' different dates.
            YY = RaSriYYBon(YYYYEra((Now.Year).ToString, "TH"))
            YearJorn = RaSriYYLang(YYYYEra((Now.Year).ToString, "TH"))
        End If
        ' MM is found from the month number alone. MonthJorn needs both YY and MM, so YY must be
        ' set before this point. Moving the year lookup below it would give MonthJorn an empty
        ' year sign.
        MM = RaSriMMLang(Now.Month.ToString)
        ' MM and MonthJorn are based on Now.Month with no January adjustment. In January the month
        ' signs therefore describe January, while YY and YearJorn still come from the previous
        ' calendar year. Any change to the year rule above leaves the month rule as it is.
        MonthJorn = RaSriMMBon(YY, MM) '<---- บอนของเดือนด้านล่าง

        ' A local Boolean already starts as False, so this assignment only makes plain the
        ' starting state that the TianTek section relies on. The TianTek tests only ever raise the
        ' flag, so Mark1 depends on it being False here.
        BoolRasriKimSing = False

        'เทียนเต็ก
        PictureBoxTianTekYY.Image = ImageListKenthHoraSastrRight.Images(0)
        ' The seven tick pictures of each star row come in one fixed column order that every
        ' section repeats: birth year, month, day and hour, then WaiJorn, the current year and the
        ' current month. Index 0 of ImageListKenthHoraSastrRight is the not-found tick and index 1
        ' the found tick throughout the sub.
        PictureBoxTianTekMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxTianTekDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxTianTekTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxTianTekWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxTianTekYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxTianTekMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' The Sign pictures have three states: 0 for no match, 1 for a match on an upper sign, and
        ' 2 for a match on a lower sign. The two branches below set 1 and 2.
        PictureBoxTianTekYYSign.Image = ImageListKenthHoraSastrSign.Images(0)
        PictureBoxTianTekMMSign.Image = ImageListKenthHoraSastrSign.Images(0)
        PictureBoxTianTekDDSign.Image = ImageListKenthHoraSastrSign.Images(0)
        PictureBoxTianTekTTSign.Image = ImageListKenthHoraSastrSign.Images(0)
        PictureBoxTianTekWaiJornSign.Image = ImageListKenthHoraSastrSign.Images(0)
        PictureBoxTianTekMonthJornSign.Image = ImageListKenthHoraSastrSign.Images(0)
        PictureBoxTianTekYearJornSign.Image = ImageListKenthHoraSastrSign.Images(0)

        'ไม่พบ
        PictureBoxMark1.Image = ImageListKenthHoraSastrRight.Images(0)
        ' Marks 1 to 15 belong, in order, to the fifteen star sections below: TianTek, NgoyTek,
        ' KhumKhlang, LkSing, BungChang, HakTing, XangXeiymSawa, XeiYabe, CeiYngchae, HawKi,
        ' ThxHwy, KudNung, KhngBwng, KowSing and KawSawa. Because all are reset here first, a mark
        ' can only be ticked by its own section during this call.
        PictureBoxMark2.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark3.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark4.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark5.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark6.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark7.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark8.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark9.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark10.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark11.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark12.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark13.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark14.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxMark15.Image = ImageListKenthHoraSastrRight.Images(0)

        ' TianTek_ThephSuRiYan returns one number for two kinds of sign. A result above 10 stands
        ' for a lower sign, numbered result minus 10. It is checked against the Lang labels and
        ' drawn from ImageListB. A result of 10 or less is an upper sign, checked against the Bon
        ' labels and drawn from ImageListO. Keep this split in every branch that reads the result.
        If CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) > 10 Then
            ' Worked example: a result of "13" means lower sign 3, at ImageListB index 3 + 26 +
            ' _DisplayFontB, so 29 when _DisplayFontB is 0. A result of "4" is an upper sign, at
            ' ImageListO index 4 + 22 + _DisplayFontO, so 26 when _DisplayFontO is 0.
            PictureBoxRasriTianTek.Image = ImageListB.Images(CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) - 10 + 26 + _DisplayFontB)
        Else
            ' TianTek_ThephSuRiYan is called again for every test in this section rather than
            ' stored once. Every one of these calls must return the same text for the same input
            ' during one run, or the plaque, the label and the ticks could disagree.
            PictureBoxRasriTianTek.Image = ImageListO.Images(CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) + 22 + _DisplayFontO)

        End If
        ' The labels in this sub follow one rule. A number after the slash, as in "(/3)", is a
        ' lower sign. A number before it, as in "(4/)", is an upper sign. This line picks the form
        ' from the same above-10 test, so "13" prints as "(/3)" and "4" prints as "(4/)".
        LabelRasriTianTek.Text = IIf(CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) > 10,
                                     "(/" & (CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) - 10).ToString, "(" & TianTek_ThephSuRiYan(LabelRaSriMMLang.Text) & "/").ToString & ") เทียงเต็ก เป็นราศีมงคล คุ้มครอง ส่งเสริม เหมือนแสงสว่างส่องทางชีวิต"
        ' In this branch the result is a lower sign, so it is compared with the lower sign of each
        ' of the seven columns.
        If CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) > 10 Then
            ' The lower-sign number is turned back into text before it is compared, so "13"
            ' becomes 3 and then "3". The labels must hold the bare number with no padding or
            ' spaces. A label reading "03" or " 3" never matches, because this is a string
            ' comparison.
            If (CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) - 10).ToString = LabelRaSriYYLang.Text Then
                PictureBoxTianTekYY.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekYYSign.Image = ImageListKenthHoraSastrSign.Images(2)
                BoolRasriKimSing = True
            End If
            ' The MM column compares against LabelRaSriMMLang.Text, the same label the TianTek
            ' result was computed from. A tick here means the birth month's own lower sign equals
            ' its TianTek lower sign.
            If (CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) - 10).ToString = LabelRaSriMMLang.Text Then
                PictureBoxTianTekMM.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekMMSign.Image = ImageListKenthHoraSastrSign.Images(2)
                BoolRasriKimSing = True
            End If
            If (CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) - 10).ToString = LabelRaSriDDLang.Text Then
                PictureBoxTianTekDD.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekDDSign.Image = ImageListKenthHoraSastrSign.Images(2)
                BoolRasriKimSing = True
            End If
            If (CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) - 10).ToString = LabelRaSriTTLang.Text Then
                PictureBoxTianTekTT.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekTTSign.Image = ImageListKenthHoraSastrSign.Images(2)
                BoolRasriKimSing = True
            End If
            ' The WaiJorn column takes its lower sign from LabelCurrentRasriWaiJornLang. Its upper
            ' counterpart, LabelCurrentRasriWaiJornBon, is used in the Else branch, and the two
            ' labels must be kept as a matching pair.
            If (CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) - 10).ToString = LabelCurrentRasriWaiJornLang.Text Then
                PictureBoxTianTekWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekWaiJornSign.Image = ImageListKenthHoraSastrSign.Images(2)
                BoolRasriKimSing = True
            End If
            ' YearJorn is the current-year lower sign, so in this lower-sign branch it is the
            ' right value for the current-year column.
            If (CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) - 10).ToString = (YearJorn) Then
                PictureBoxTianTekYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekYearJornSign.Image = ImageListKenthHoraSastrSign.Images(2)
                BoolRasriKimSing = True
            End If
            ' The current-month lower sign is MM, not MonthJorn. The MonthJorn column is therefore
            ' tested against MM in this branch and against MonthJorn in the upper-sign branch.
            ' Both branches still tick the same pair of MonthJorn pictures.
            If (CInt(TianTek_ThephSuRiYan(LabelRaSriMMLang.Text)) - 10).ToString = MM Then
                PictureBoxTianTekMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekMonthJornSign.Image = ImageListKenthHoraSastrSign.Images(2)
                BoolRasriKimSing = True
            End If
        Else
            ' In this branch the result is an upper sign, compared directly with the upper-sign
            ' labels. A match sets Sign image 1 rather than 2.
            If TianTek_ThephSuRiYan(LabelRaSriMMLang.Text) = LabelRaSriYYBon.Text Then
                PictureBoxTianTekYY.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekYYSign.Image = ImageListKenthHoraSastrSign.Images(1)
                BoolRasriKimSing = True
            End If
            If TianTek_ThephSuRiYan(LabelRaSriMMLang.Text) = LabelRaSriMMBon.Text Then
                PictureBoxTianTekMM.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekMMSign.Image = ImageListKenthHoraSastrSign.Images(1)
                BoolRasriKimSing = True
            End If
            If TianTek_ThephSuRiYan(LabelRaSriMMLang.Text) = LabelRaSriDDBon.Text Then
                PictureBoxTianTekDD.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekDDSign.Image = ImageListKenthHoraSastrSign.Images(1)
                BoolRasriKimSing = True
            End If
            If TianTek_ThephSuRiYan(LabelRaSriMMLang.Text) = LabelRaSriTTBon.Text Then
                PictureBoxTianTekTT.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekTTSign.Image = ImageListKenthHoraSastrSign.Images(1)
                BoolRasriKimSing = True
            End If
            If TianTek_ThephSuRiYan(LabelRaSriMMLang.Text) = LabelCurrentRasriWaiJornBon.Text Then
                PictureBoxTianTekWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekWaiJornSign.Image = ImageListKenthHoraSastrSign.Images(1)
                BoolRasriKimSing = True
            End If
            ' YY is the current-year upper sign, so the YearJorn tick and its Sign picture are
            ' driven by YY in this branch.
            If TianTek_ThephSuRiYan(LabelRaSriMMLang.Text) = YY Then
                PictureBoxTianTekYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekYearJornSign.Image = ImageListKenthHoraSastrSign.Images(1)
                BoolRasriKimSing = True
            End If
            ' MonthJorn is the current-month upper sign, which matches the upper-sign result
            ' tested in this branch.
            If TianTek_ThephSuRiYan(LabelRaSriMMLang.Text) = MonthJorn Then
                PictureBoxTianTekMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
                PictureBoxTianTekMonthJornSign.Image = ImageListKenthHoraSastrSign.Images(1)
                BoolRasriKimSing = True
            End If
        End If
        ' The star mark is ticked if any one of the seven columns matched.
        If BoolRasriKimSing Then
            ' One column match is enough to tick Mark1. Seven matches give the same tick as one.
            PictureBoxMark1.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        ' Clearing the flag here keeps a TianTek match from ticking Mark2 in the next section.
        BoolRasriKimSing = False

        'ง่วยเต็ก
        PictureBoxNgoyTekYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxNgoyTekMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxNgoyTekDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxNgoyTekTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxNgoyTekWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxNgoyTekYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxNgoyTekMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' NgoyTek has no above-10 split. Its result is always drawn from ImageListO at +22 and
        ' printed as "(n/)".
        PictureBoxRasriNgoyTek.Image = ImageListO.Images(CInt(NgoyTek_ThephCanThra(LabelRaSriMMLang.Text)) + 22 + _DisplayFontO)
        ' The label mixes + and &. With two strings, both operators join text, so the line reads
        ' "(n/)" followed by the description. The result is inserted as returned, with no number
        ' conversion.
        LabelRasriNgoyTek.Text = "(" + NgoyTek_ThephCanThra(LabelRaSriMMLang.Text) & "/) ง้วยเต็ก เป็นราศีมงคล คุ้มครอง ส่งเสริม เหมือนแสงสว่างส่องทางชีวิต"
        ' This section sets no Sign pictures, only the seven tick pictures and Mark2.
        If NgoyTek_ThephCanThra(LabelRaSriMMLang.Text) = LabelRaSriYYBon.Text Then
            PictureBoxNgoyTekYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If NgoyTek_ThephCanThra(LabelRaSriMMLang.Text) = LabelRaSriMMBon.Text Then
            PictureBoxNgoyTekMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If NgoyTek_ThephCanThra(LabelRaSriMMLang.Text) = LabelRaSriDDBon.Text Then
            PictureBoxNgoyTekDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If NgoyTek_ThephCanThra(LabelRaSriMMLang.Text) = LabelRaSriTTBon.Text Then
            PictureBoxNgoyTekTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If NgoyTek_ThephCanThra(LabelRaSriMMLang.Text) = LabelCurrentRasriWaiJornBon.Text Then
            PictureBoxNgoyTekWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If NgoyTek_ThephCanThra(LabelRaSriMMLang.Text) = YY Then
            PictureBoxNgoyTekYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If NgoyTek_ThephCanThra(LabelRaSriMMLang.Text) = MonthJorn Then
            PictureBoxNgoyTekMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark2 shows the result of the NgoyTek tests alone, because the flag was cleared
            ' after TianTek.
            PictureBoxMark2.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'พบคลัง
        PictureBoxKhumKhlangYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhumKhlangMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhumKhlangDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhumKhlangTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhumKhlangWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhumKhlangYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhumKhlangMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' ChaiCoo is keyed on the day upper sign, and its result is compared with lower signs. It
        ' fills both the summary box, without an offset, and the plaque row at +26. Example: a
        ' result of "3" gives index 3 and index 29 when _DisplayFontB is 0.
        PictureBoxShowRasriKhumKhlang.Image = ImageListB.Images(CInt(ChaiCoo(LabelRaSriDDBon.Text)) + _DisplayFontB)
        ' This label holds the bare sign number for the summary box. In the male branch later in
        ' the sub, this label and its picture are moved, but their text and image are not changed.
        LabelShowRasriKhumKhlang3.Text = ChaiCoo(LabelRaSriDDBon.Text)
        'ภาพป้าย 
        PictureBoxRasriKhumKhlang.Image = ImageListB.Images(CInt(ChaiCoo(LabelRaSriDDBon.Text)) + 26 + _DisplayFontB)
        ' The "(/n)" form marks the ChaiCoo result as a lower sign, which is why the tests below
        ' compare it with the lower-sign labels, YearJorn and MM.
        LabelRasriKhumKhlang.Text = "(/" & ChaiCoo(LabelRaSriDDBon.Text) & ") เป็นไฉ่โข่ว (ขุมคลัง) - หีบสมบัติ หรือ คลังทรัพย์"
        ' ChaiCoo is called once more for each column rather than cached, so its result for one
        ' day upper sign must stay the same across the calls in one run.
        If ChaiCoo(LabelRaSriDDBon.Text) = LabelRaSriYYLang.Text Then
            PictureBoxKhumKhlangYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If ChaiCoo(LabelRaSriDDBon.Text) = LabelRaSriMMLang.Text Then
            PictureBoxKhumKhlangMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If ChaiCoo(LabelRaSriDDBon.Text) = LabelRaSriDDLang.Text Then
            PictureBoxKhumKhlangDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If ChaiCoo(LabelRaSriDDBon.Text) = LabelRaSriTTLang.Text Then
            PictureBoxKhumKhlangTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If ChaiCoo(LabelRaSriDDBon.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxKhumKhlangWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        ' YearJorn and MM, the current lower signs, fill the current-year and current-month
        ' columns for every section keyed to a lower sign.
        If ChaiCoo(LabelRaSriDDBon.Text) = (YearJorn) Then
            PictureBoxKhumKhlangYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If ChaiCoo(LabelRaSriDDBon.Text) = MM Then
            PictureBoxKhumKhlangMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark3 is ticked if the ChaiCoo sign appears among any of the seven lower signs.
            PictureBoxMark3.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False


        'ลักสิง
        PictureBoxLkSingYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxLkSingMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxLkSingDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxLkSingTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxLkSingWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxLkSingYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxLkSingMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' LkSing, BungChang, HakTing and XangXeiymSawa follow the ChaiCoo pattern. Each is keyed
        ' on the day upper sign, draws its plaque at +26, and is compared with the lower sign of
        ' each column.
        PictureBoxRasriLkSing.Image = ImageListB.Images(CInt(LkSing(LabelRaSriDDBon.Text)) + 26 + _DisplayFontB)
        ' LkSing is shown only as a lower sign, in the "(/n)" form, with the plaque at index
        ' LkSing result + 26 + _DisplayFontB.
        LabelRasriLkSing.Text = "(/" & LkSing(LabelRaSriDDBon.Text) & ") เทพลกซิ้ง ได้รับการส่งเสริม ยกย่อง มีผู้ช่วยเหลือ มีวาสนา"
        ' For example, if LkSing returns "6" and the birth-year lower sign is "6", the YY tick and
        ' Mark4 are both set.
        If LkSing(LabelRaSriDDBon.Text) = LabelRaSriYYLang.Text Then
            PictureBoxLkSingYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If LkSing(LabelRaSriDDBon.Text) = LabelRaSriMMLang.Text Then
            PictureBoxLkSingMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If LkSing(LabelRaSriDDBon.Text) = LabelRaSriDDLang.Text Then
            PictureBoxLkSingDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If LkSing(LabelRaSriDDBon.Text) = LabelRaSriTTLang.Text Then
            PictureBoxLkSingTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If LkSing(LabelRaSriDDBon.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxLkSingWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If LkSing(LabelRaSriDDBon.Text) = YearJorn Then
            PictureBoxLkSingYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If LkSing(LabelRaSriDDBon.Text) = MM Then
            PictureBoxLkSingMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark4 reflects only the LkSing tests, since the flag was cleared after KhumKhlang.
            PictureBoxMark4.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'บั๊งเชียง
        PictureBoxBungChangYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxBungChangMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxBungChangDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxBungChangTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxBungChangWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxBungChangYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxBungChangMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxRasriBungChang.Image = ImageListB.Images(CInt(BungChang(LabelRaSriDDBon.Text)) + 26 + _DisplayFontB)
        ' The label and the plaque both call BungChang with the same day upper sign, so they
        ' always show the same sign number.
        LabelRasriBungChang.Text = "(/" & BungChang(LabelRaSriDDBon.Text) & ") เทพบุ่งเชียง เป็นเอกด้านการศึกษา ปราชญ์ ผู้ทรงความรู้"
        ' All seven BungChang column tests compare with lower signs, in the fixed column order.
        If BungChang(LabelRaSriDDBon.Text) = LabelRaSriYYLang.Text Then
            PictureBoxBungChangYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BungChang(LabelRaSriDDBon.Text) = LabelRaSriMMLang.Text Then
            PictureBoxBungChangMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If BungChang(LabelRaSriDDBon.Text) = LabelRaSriDDLang.Text Then
            PictureBoxBungChangDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BungChang(LabelRaSriDDBon.Text) = LabelRaSriTTLang.Text Then
            PictureBoxBungChangTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BungChang(LabelRaSriDDBon.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxBungChangWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BungChang(LabelRaSriDDBon.Text) = (YearJorn) Then
            PictureBoxBungChangYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BungChang(LabelRaSriDDBon.Text) = MM Then
            PictureBoxBungChangMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark5 is ticked when BungChang matched any lower sign.
            PictureBoxMark5.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'ฮักตึ้ง
        PictureBoxHakTingYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHakTingMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHakTingDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHakTingTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHakTingWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHakTingYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHakTingMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxRasriHakTing.Image = ImageListB.Images(CInt(HakTing(LabelRaSriDDBon.Text)) + 26 + _DisplayFontB)
        ' The number in "(/n)" is the same HakTing result whose plaque is drawn just above.
        LabelRasriHakTing.Text = "(/" & HakTing(LabelRaSriDDBon.Text) & ") เทพฮักตึ้ง มีสติปัญญา มุ่งมั่นการศึกษา หาความรู้"
        ' A HakTing result that matches no lower sign leaves all seven ticks and Mark6 in the
        ' not-found state set above.
        If HakTing(LabelRaSriDDBon.Text) = LabelRaSriYYLang.Text Then
            PictureBoxHakTingYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HakTing(LabelRaSriDDBon.Text) = LabelRaSriMMLang.Text Then
            PictureBoxHakTingMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If HakTing(LabelRaSriDDBon.Text) = LabelRaSriDDLang.Text Then
            PictureBoxHakTingDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HakTing(LabelRaSriDDBon.Text) = LabelRaSriTTLang.Text Then
            PictureBoxHakTingTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HakTing(LabelRaSriDDBon.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxHakTingWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HakTing(LabelRaSriDDBon.Text) = (YearJorn) Then
            PictureBoxHakTingYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HakTing(LabelRaSriDDBon.Text) = MM Then
            PictureBoxHakTingMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            PictureBoxMark6.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'อั้งเอี่ยมสั่วะ
        PictureBoxXangXeiymSawaYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXangXeiymSawaMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXangXeiymSawaDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXangXeiymSawaTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXangXeiymSawaWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXangXeiymSawaYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXangXeiymSawaMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxRasriXangXeiymSawa.Image = ImageListB.Images(CInt(XangXeiymSawa(LabelRaSriDDBon.Text)) + 26 + _DisplayFontB)
        ' The label uses the same lower-sign "(/n)" form as the other day-keyed sections.
        LabelRasriXangXeiymSawa.Text = "(/" & XangXeiymSawa(LabelRaSriDDBon.Text) & ") อั้งเอี่ยมสั่วะ ดวงสมดุลจะมีเสน่ห์ หากไม่เจ้าชู้"
        ' The column tests compare with lower signs, in the same column order as the sections
        ' above.
        If XangXeiymSawa(LabelRaSriDDBon.Text) = LabelRaSriYYLang.Text Then
            PictureBoxXangXeiymSawaYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If XangXeiymSawa(LabelRaSriDDBon.Text) = LabelRaSriMMLang.Text Then
            PictureBoxXangXeiymSawaMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If XangXeiymSawa(LabelRaSriDDBon.Text) = LabelRaSriDDLang.Text Then
            PictureBoxXangXeiymSawaDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If XangXeiymSawa(LabelRaSriDDBon.Text) = LabelRaSriTTLang.Text Then
            PictureBoxXangXeiymSawaTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If XangXeiymSawa(LabelRaSriDDBon.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxXangXeiymSawaWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If XangXeiymSawa(LabelRaSriDDBon.Text) = YearJorn Then
            PictureBoxXangXeiymSawaYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If XangXeiymSawa(LabelRaSriDDBon.Text) = MM Then
            PictureBoxXangXeiymSawaMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark7 reflects only the XangXeiymSawa tests.
            PictureBoxMark7.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'เอี๊ยะเบ้
        PictureBoxXeiYabeYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXeiYabeMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXeiYabeDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXeiYabeTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXeiYabeWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXeiYabeYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxXeiYabeMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' XeiYabe is found twice, once from the year lower sign and once from the day lower sign.
        ' The first picture always shows the year result. The second picture shows the day result
        ' only when the two differ.
        PictureBoxRasriXeiYabe1.Image = ImageListB.Images(CInt(XeiYabe(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
        ' When the year and day lower signs give the same XeiYabe sign, the second picture is
        ' hidden. The label then starts at x 72 instead of 99, closing the 27-pixel gap left by
        ' the hidden picture. The CeiYngchae, HawKi, ThxHwy, KowSing and KawSawa sections repeat
        ' this, each on its own row y.
        If XeiYabe(LabelRaSriDDLang.Text) = XeiYabe(LabelRaSriYYLang.Text) Then
            ' The second picture is only hidden, and its image is not reset. It receives a fresh
            ' image in the other branch before it is shown again.
            PictureBoxRasriXeiYabe2.Visible = False
            LabelRasriXeiYabe.Text = "(/" & XeiYabe(LabelRaSriYYLang.Text) & ") เทพเอี๊ยะเบ้ รวดเร็ว โยกย้าย เดินทางและมีเสน่ห์"

            ' The row y 315 is the XeiYabe row. Only the x coordinate differs between the two
            ' branches.
            LabelRasriXeiYabe.Location = New Point(72, 315)

        Else
            PictureBoxRasriXeiYabe2.Visible = True
            ' Only this branch sets the second picture's image, from the day lower sign.
            PictureBoxRasriXeiYabe2.Image = ImageListB.Images(CInt(XeiYabe(LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
            ' The year result is always listed first and the day result second. For example, year
            ' result "2" and day result "7" print as "(/2, /7)".
            LabelRasriXeiYabe.Text = "(/" & XeiYabe(LabelRaSriYYLang.Text) & ", /" & XeiYabe(LabelRaSriDDLang.Text) & ") เทพเอี๊ยะเบ้ รวดเร็ว โยกย้าย เดินทางและมีเสน่ห์"

            ' With both pictures shown, the label starts after the second picture at x 99.
            LabelRasriXeiYabe.Location = New Point(99, 315)
        End If

        ' Each column is ticked when it equals either of the two XeiYabe results. The same
        ' either-result rule holds for the CeiYngchae, HawKi, ThxHwy, KudNung, KhngBwng, KowSing
        ' and KawSawa sections.
        If XeiYabe(LabelRaSriDDLang.Text) = LabelRaSriYYLang.Text Or XeiYabe(LabelRaSriYYLang.Text) = LabelRaSriYYLang.Text Then
            ' The YY column compares the year lower sign both with the day-based result and with
            ' its own year-based result.
            PictureBoxXeiYabeYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If XeiYabe(LabelRaSriDDLang.Text) = LabelRaSriMMLang.Text Or XeiYabe(LabelRaSriYYLang.Text) = LabelRaSriMMLang.Text Then
            PictureBoxXeiYabeMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If XeiYabe(LabelRaSriDDLang.Text) = LabelRaSriDDLang.Text Or XeiYabe(LabelRaSriYYLang.Text) = LabelRaSriDDLang.Text Then
            PictureBoxXeiYabeDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If XeiYabe(LabelRaSriDDLang.Text) = LabelRaSriTTLang.Text Or XeiYabe(LabelRaSriYYLang.Text) = LabelRaSriTTLang.Text Then
            PictureBoxXeiYabeTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If XeiYabe(LabelRaSriDDLang.Text) = LabelCurrentRasriWaiJornLang.Text Or XeiYabe(LabelRaSriYYLang.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxXeiYabeWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        ' YearJorn and MM are checked against both results, like the birth columns.
        If XeiYabe(LabelRaSriDDLang.Text) = YearJorn Or XeiYabe(LabelRaSriYYLang.Text) = YearJorn Then
            PictureBoxXeiYabeYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If XeiYabe(LabelRaSriDDLang.Text) = MM Or XeiYabe(LabelRaSriYYLang.Text) = MM Then
            PictureBoxXeiYabeMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark8 is ticked if either XeiYabe result equals any of the seven lower signs.
            PictureBoxMark8.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'เจี้ยงแช
        PictureBoxCeiYngchaeYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCeiYngchaeMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCeiYngchaeDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCeiYngchaeTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCeiYngchaeWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCeiYngchaeYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCeiYngchaeMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' The first picture always shows the CeiYngchae result for the year lower sign, whichever
        ' branch follows.
        PictureBoxRasriCeiYngchae1.Image = ImageListB.Images(CInt(CeiYngchae(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
        ' Equal results collapse to a single picture and a single "(/n)" entry in the label.
        If CeiYngchae(LabelRaSriDDLang.Text) = CeiYngchae(LabelRaSriYYLang.Text) Then
            PictureBoxRasriCeiYngchae2.Visible = False
            LabelRasriCeiYngchae.Text = "(/" & CeiYngchae(LabelRaSriYYLang.Text) & ") เทพเจี้ยงแช ดวงบู๊ บุกเบิก มีความกล้าหาญ เป็นผู้นำ"

            LabelRasriCeiYngchae.Location = New Point(72, 349)

        Else
            PictureBoxRasriCeiYngchae2.Visible = True
            ' The second picture gets the day-based result only when it differs from the
            ' year-based one.
            PictureBoxRasriCeiYngchae2.Image = ImageListB.Images(CInt(CeiYngchae(LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
            LabelRasriCeiYngchae.Text = "(/" & CeiYngchae(LabelRaSriYYLang.Text) & ", /" & CeiYngchae(LabelRaSriDDLang.Text) & ") เทพเจี้ยงแช ดวงบู๊ บุกเบิก มีความกล้าหาญ เป็นผู้นำ"

            LabelRasriCeiYngchae.Location = New Point(99, 349)
        End If

        ' Each column is ticked when its lower sign equals either CeiYngchae result.
        If CeiYngchae(LabelRaSriDDLang.Text) = LabelRaSriYYLang.Text Or CeiYngchae(LabelRaSriYYLang.Text) = LabelRaSriYYLang.Text Then
            PictureBoxCeiYngchaeYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If CeiYngchae(LabelRaSriDDLang.Text) = LabelRaSriMMLang.Text Or CeiYngchae(LabelRaSriYYLang.Text) = LabelRaSriMMLang.Text Then
            PictureBoxCeiYngchaeMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If CeiYngchae(LabelRaSriDDLang.Text) = LabelRaSriDDLang.Text Or CeiYngchae(LabelRaSriYYLang.Text) = LabelRaSriDDLang.Text Then
            PictureBoxCeiYngchaeDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If CeiYngchae(LabelRaSriDDLang.Text) = LabelRaSriTTLang.Text Or CeiYngchae(LabelRaSriYYLang.Text) = LabelRaSriTTLang.Text Then
            PictureBoxCeiYngchaeTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If CeiYngchae(LabelRaSriDDLang.Text) = LabelCurrentRasriWaiJornLang.Text Or CeiYngchae(LabelRaSriYYLang.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxCeiYngchaeWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If CeiYngchae(LabelRaSriDDLang.Text) = YearJorn Or CeiYngchae(LabelRaSriYYLang.Text) = YearJorn Then
            PictureBoxCeiYngchaeYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If CeiYngchae(LabelRaSriDDLang.Text) = MM Or CeiYngchae(LabelRaSriYYLang.Text) = MM Then
            PictureBoxCeiYngchaeMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark9 reflects only the CeiYngchae tests.
            PictureBoxMark9.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'ฮัว
        PictureBoxHawKiYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHawKiMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHawKiDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHawKiTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHawKiWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHawKiYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxHawKiMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' The first HawKi picture is drawn from the year lower sign.
        PictureBoxRasriHawKi1.Image = ImageListB.Images(CInt(HawKi(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
        ' If the day-based and year-based HawKi results are the same text, one picture and one
        ' label entry are shown.
        If HawKi(LabelRaSriDDLang.Text) = HawKi(LabelRaSriYYLang.Text) Then
            PictureBoxRasriHawKi2.Visible = False
            LabelRasriHawKi.Text = "(/" & HawKi(LabelRaSriYYLang.Text) & ") เทพฮัวไก่ เป็นดวงศิลปะ ศิลปิน รักสันโดษ มีพรสวรรค์"

            LabelRasriHawKi.Location = New Point(72, 388)

        Else
            PictureBoxRasriHawKi2.Visible = True
            PictureBoxRasriHawKi2.Image = ImageListB.Images(CInt(HawKi(LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
            ' Here both results are listed, year first, then day.
            LabelRasriHawKi.Text = "(/" & HawKi(LabelRaSriYYLang.Text) & ", /" & HawKi(LabelRaSriDDLang.Text) & ") เทพฮัวไก่ เป็นดวงศิลปะ ศิลปิน รักสันโดษ มีพรสวรรค์"

            LabelRasriHawKi.Location = New Point(99, 388)
        End If

        ' Each column's lower sign is tested against both HawKi results.
        If HawKi(LabelRaSriDDLang.Text) = LabelRaSriYYLang.Text Or HawKi(LabelRaSriYYLang.Text) = LabelRaSriYYLang.Text Then
            PictureBoxHawKiYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HawKi(LabelRaSriDDLang.Text) = LabelRaSriMMLang.Text Or HawKi(LabelRaSriYYLang.Text) = LabelRaSriMMLang.Text Then
            PictureBoxHawKiMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If HawKi(LabelRaSriDDLang.Text) = LabelRaSriDDLang.Text Or HawKi(LabelRaSriYYLang.Text) = LabelRaSriDDLang.Text Then
            PictureBoxHawKiDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HawKi(LabelRaSriDDLang.Text) = LabelRaSriTTLang.Text Or HawKi(LabelRaSriYYLang.Text) = LabelRaSriTTLang.Text Then
            PictureBoxHawKiTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HawKi(LabelRaSriDDLang.Text) = LabelCurrentRasriWaiJornLang.Text Or HawKi(LabelRaSriYYLang.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxHawKiWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HawKi(LabelRaSriDDLang.Text) = YearJorn Or HawKi(LabelRaSriYYLang.Text) = YearJorn Then
            PictureBoxHawKiYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If HawKi(LabelRaSriDDLang.Text) = MM Or HawKi(LabelRaSriYYLang.Text) = MM Then
            PictureBoxHawKiMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark10 reflects only the HawKi tests.
            PictureBoxMark10.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'ถ่อฮวย
        PictureBoxThxHwyYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxThxHwyMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxThxHwyDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxThxHwyTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxThxHwyWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxThxHwyYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxThxHwyMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' The first ThxHwy picture uses the year lower sign.
        PictureBoxRasriThxHwy1.Image = ImageListB.Images(CInt(ThxHwy(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
        If ThxHwy(LabelRaSriDDLang.Text) = ThxHwy(LabelRaSriYYLang.Text) Then
            PictureBoxRasriThxHwy2.Visible = False
            ' In the single-result case, the label shows only the year-based ThxHwy sign.
            LabelRasriThxHwy.Text = "(/" & ThxHwy(LabelRaSriYYLang.Text) & ") ราศีถ่อฮวย มีเสน่ห์ เจ้าชู้"

            LabelRasriThxHwy.Location = New Point(72, 422)

        Else
            PictureBoxRasriThxHwy2.Visible = True
            PictureBoxRasriThxHwy2.Image = ImageListB.Images(CInt(ThxHwy(LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
            LabelRasriThxHwy.Text = "(/" & ThxHwy(LabelRaSriYYLang.Text) & ", /" & ThxHwy(LabelRaSriDDLang.Text) & ") ราศีถ่อฮวย มีเสน่ห์ เจ้าชู้"

            LabelRasriThxHwy.Location = New Point(99, 422)
        End If

        ' Each column is tested against both ThxHwy results.
        If ThxHwy(LabelRaSriDDLang.Text) = LabelRaSriYYLang.Text Or ThxHwy(LabelRaSriYYLang.Text) = LabelRaSriYYLang.Text Then
            PictureBoxThxHwyYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If ThxHwy(LabelRaSriDDLang.Text) = LabelRaSriMMLang.Text Or ThxHwy(LabelRaSriYYLang.Text) = LabelRaSriMMLang.Text Then
            PictureBoxThxHwyMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If ThxHwy(LabelRaSriDDLang.Text) = LabelRaSriDDLang.Text Or ThxHwy(LabelRaSriYYLang.Text) = LabelRaSriDDLang.Text Then
            PictureBoxThxHwyDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If ThxHwy(LabelRaSriDDLang.Text) = LabelRaSriTTLang.Text Or ThxHwy(LabelRaSriYYLang.Text) = LabelRaSriTTLang.Text Then
            PictureBoxThxHwyTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If ThxHwy(LabelRaSriDDLang.Text) = LabelCurrentRasriWaiJornLang.Text Or ThxHwy(LabelRaSriYYLang.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxThxHwyWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If ThxHwy(LabelRaSriDDLang.Text) = YearJorn Or ThxHwy(LabelRaSriYYLang.Text) = YearJorn Then
            PictureBoxThxHwyYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If ThxHwy(LabelRaSriDDLang.Text) = MM Or ThxHwy(LabelRaSriYYLang.Text) = MM Then
            PictureBoxThxHwyMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark11 reflects only the ThxHwy tests.
            PictureBoxMark11.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'เทียงอิก
        PictureBoxKudNungYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKudNungMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKudNungDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKudNungTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKudNungWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKudNungYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKudNungMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' KudNung gives two signs from the day upper sign. Both pictures are always shown, and the
        ' label lists both even when they are equal.
        PictureBoxRasriKudNung1.Image = ImageListB.Images(CInt(KudNung1(LabelRaSriDDBon.Text)) + 26 + _DisplayFontB)
        PictureBoxRasriKudNung2.Image = ImageListB.Images(CInt(KudNung2(LabelRaSriDDBon.Text)) + 26 + _DisplayFontB)

        ' KudNung1 is always listed before KudNung2 in the label.
        LabelRasriKudNung.Text = "(/" & KudNung1(LabelRaSriDDBon.Text) & ", /" & KudNung2(LabelRaSriDDBon.Text) & ") เทียงอิก เป็นราศีปกป้อง คุ้มครองจากเรื่องเลวร้าย"
        ' A column is ticked when its lower sign equals either KudNung result.
        If KudNung1(LabelRaSriDDBon.Text) = LabelRaSriYYLang.Text Or KudNung2(LabelRaSriDDBon.Text) = LabelRaSriYYLang.Text Then
            PictureBoxKudNungYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KudNung1(LabelRaSriDDBon.Text) = LabelRaSriMMLang.Text Or KudNung2(LabelRaSriDDBon.Text) = LabelRaSriMMLang.Text Then
            PictureBoxKudNungMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If KudNung1(LabelRaSriDDBon.Text) = LabelRaSriDDLang.Text Or KudNung2(LabelRaSriDDBon.Text) = LabelRaSriDDLang.Text Then
            PictureBoxKudNungDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KudNung1(LabelRaSriDDBon.Text) = LabelRaSriTTLang.Text Or KudNung2(LabelRaSriDDBon.Text) = LabelRaSriTTLang.Text Then
            PictureBoxKudNungTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KudNung1(LabelRaSriDDBon.Text) = LabelCurrentRasriWaiJornLang.Text Or KudNung2(LabelRaSriDDBon.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxKudNungWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KudNung1(LabelRaSriDDBon.Text) = YearJorn Or KudNung2(LabelRaSriDDBon.Text) = YearJorn Then
            PictureBoxKudNungYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KudNung1(LabelRaSriDDBon.Text) = MM Or KudNung2(LabelRaSriDDBon.Text) = MM Then
            PictureBoxKudNungMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark12 reflects only the KudNung tests.
            PictureBoxMark12.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'คงบ้วง
        PictureBoxKhngBwngYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhngBwngMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhngBwngDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhngBwngTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhngBwngWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhngBwngYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKhngBwngMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' KhngBwng needs the day upper and lower signs together. Both results are computed the
        ' same way for every column test below.
        PictureBoxRasriKhngBwng1.Image = ImageListB.Images(CInt(KhngBwng1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
        PictureBoxRasriKhngBwng2.Image = ImageListB.Images(CInt(KhngBwng2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
        ' Both KhngBwng results are always shown in the label, first result first, with no test
        ' for equal results.
        LabelRasriKhngBwng.Text = "(/" & (KhngBwng1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text)) & ", /" & (KhngBwng2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text)) & ") คงบ้วง ว่างเปล่า หมดสภาพทั้งดีหรือไม่ดี"
        ' Each column is ticked when its lower sign matches either KhngBwng result.
        If KhngBwng1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelRaSriYYLang.Text Or KhngBwng2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelRaSriYYLang.Text Then
            PictureBoxKhngBwngYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KhngBwng1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelRaSriMMLang.Text Or KhngBwng2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelRaSriMMLang.Text Then
            PictureBoxKhngBwngMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If KhngBwng1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelRaSriDDLang.Text Or KhngBwng2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelRaSriDDLang.Text Then
            PictureBoxKhngBwngDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KhngBwng1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelRaSriTTLang.Text Or KhngBwng2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelRaSriTTLang.Text Then
            PictureBoxKhngBwngTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KhngBwng1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelCurrentRasriWaiJornLang.Text Or KhngBwng2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxKhngBwngWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KhngBwng1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = YearJorn Or KhngBwng2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = YearJorn Then
            PictureBoxKhngBwngYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KhngBwng1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = MM Or KhngBwng2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) = MM Then
            PictureBoxKhngBwngMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark13 reflects only the KhngBwng tests.
            PictureBoxMark13.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        BoolRasriKimSing = False

        'โก้วซิ้ง
        PictureBoxKowSingYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKowSingMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKowSingDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKowSingTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKowSingWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKowSingYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKowSingMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' The first KawSawa picture is set here, inside the KowSing section. The KawSawa section
        ' below only sets the second picture and its label. Moving or removing this line leaves
        ' PictureBoxRasriKawSawa1 showing an older image.
        PictureBoxRasriKowSing1.Image = ImageListB.Images(CInt(KowSing(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
        PictureBoxRasriKawSawa1.Image = ImageListB.Images(CInt(KawSawa(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
        ' As in XeiYabe, equal day and year results hide the second picture.
        If KowSing(LabelRaSriDDLang.Text) = KowSing(LabelRaSriYYLang.Text) Then
            PictureBoxRasriKowSing2.Visible = False
            ' In this branch the day and year results are equal, so showing the day result prints
            ' the same sign as the year result.
            LabelRasriKowSing.Text = "(/" & KowSing(LabelRaSriDDLang.Text) & ") โกวซิ้ง สันโดษ พลัดพราก"

            LabelRasriKowSing.Location = New Point(72, 529)

        Else
            PictureBoxRasriKowSing2.Visible = True
            ' The second KowSing picture gets its image only in this branch.
            PictureBoxRasriKowSing2.Image = ImageListB.Images(CInt(KowSing(LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
            ' Both KowSing results are listed, the year result first.
            LabelRasriKowSing.Text = "(/" & KowSing(LabelRaSriYYLang.Text) & ", /" & KowSing(LabelRaSriDDLang.Text) & ") โกวซิ้ง สันโดษ พลัดพราก"

            LabelRasriKowSing.Location = New Point(99, 529)
        End If

        ' Each column is tested against both KowSing results.
        If KowSing(LabelRaSriDDLang.Text) = LabelRaSriYYLang.Text Or KowSing(LabelRaSriYYLang.Text) = LabelRaSriYYLang.Text Then
            PictureBoxKowSingYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KowSing(LabelRaSriDDLang.Text) = LabelRaSriMMLang.Text Or KowSing(LabelRaSriYYLang.Text) = LabelRaSriMMLang.Text Then
            PictureBoxKowSingMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If KowSing(LabelRaSriDDLang.Text) = LabelRaSriDDLang.Text Or KowSing(LabelRaSriYYLang.Text) = LabelRaSriDDLang.Text Then
            PictureBoxKowSingDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KowSing(LabelRaSriDDLang.Text) = LabelRaSriTTLang.Text Or KowSing(LabelRaSriYYLang.Text) = LabelRaSriTTLang.Text Then
            PictureBoxKowSingTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KowSing(LabelRaSriDDLang.Text) = LabelCurrentRasriWaiJornLang.Text Or KowSing(LabelRaSriYYLang.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxKowSingWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KowSing(LabelRaSriDDLang.Text) = YearJorn Or KowSing(LabelRaSriYYLang.Text) = YearJorn Then
            PictureBoxKowSingYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KowSing(LabelRaSriDDLang.Text) = MM Or KowSing(LabelRaSriYYLang.Text) = MM Then
            PictureBoxKowSingMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' Mark14 reflects only the KowSing tests.
            PictureBoxMark14.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        ' The flag is cleared here but not after the KawSawa section, which is the last one to use
        ' it.
        BoolRasriKimSing = False

        'ก่าวซ่าว
        PictureBoxKawSawaYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKawSawaMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKawSawaDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKawSawaTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKawSawaWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKawSawaYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKawSawaMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' KawSawa uses the KowSing layout on row y 563. Its first picture is set in the KowSing
        ' section above.
        If KawSawa(LabelRaSriDDLang.Text) = KawSawa(LabelRaSriYYLang.Text) Then
            PictureBoxRasriKawSawa2.Visible = False
            ' In the equal case the label prints the day-based result, which here is the same text
            ' as the year-based one.
            LabelRasriKawSawa.Text = "(/" & KawSawa(LabelRaSriDDLang.Text) & ") กัวสัวะ สันโดษ พลัดพราก"

            LabelRasriKawSawa.Location = New Point(72, 563)

        Else
            PictureBoxRasriKawSawa2.Visible = True
            ' The second KawSawa picture shows the day-based result, while the first picture, set
            ' in the KowSing section, shows the year-based result.
            PictureBoxRasriKawSawa2.Image = ImageListB.Images(CInt(KawSawa(LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
            LabelRasriKawSawa.Text = "(/" & KawSawa(LabelRaSriYYLang.Text) & ", /" & KawSawa(LabelRaSriDDLang.Text) & ") กัวสัวะ สันโดษ พลัดพราก"

            LabelRasriKawSawa.Location = New Point(99, 563)
        End If
        ' Each column is tested against both KawSawa results, like the other two-result rows.
        If KawSawa(LabelRaSriDDLang.Text) = LabelRaSriYYLang.Text Or KawSawa(LabelRaSriYYLang.Text) = LabelRaSriYYLang.Text Then
            PictureBoxKawSawaYY.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KawSawa(LabelRaSriDDLang.Text) = LabelRaSriMMLang.Text Or KawSawa(LabelRaSriYYLang.Text) = LabelRaSriMMLang.Text Then
            PictureBoxKawSawaMM.Image = (ImageListKenthHoraSastrRight.Images(1))
            BoolRasriKimSing = True
        End If
        If KawSawa(LabelRaSriDDLang.Text) = LabelRaSriDDLang.Text Or KawSawa(LabelRaSriYYLang.Text) = LabelRaSriDDLang.Text Then
            PictureBoxKawSawaDD.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KawSawa(LabelRaSriDDLang.Text) = LabelRaSriTTLang.Text Or KawSawa(LabelRaSriYYLang.Text) = LabelRaSriTTLang.Text Then
            PictureBoxKawSawaTT.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KawSawa(LabelRaSriDDLang.Text) = LabelCurrentRasriWaiJornLang.Text Or KawSawa(LabelRaSriYYLang.Text) = LabelCurrentRasriWaiJornLang.Text Then
            PictureBoxKawSawaWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KawSawa(LabelRaSriDDLang.Text) = YearJorn Or KawSawa(LabelRaSriYYLang.Text) = YearJorn Then
            PictureBoxKawSawaYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If KawSawa(LabelRaSriDDLang.Text) = MM Or KawSawa(LabelRaSriYYLang.Text) = MM Then
            PictureBoxKawSawaMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
            BoolRasriKimSing = True
        End If
        If BoolRasriKimSing Then
            ' The flag is not cleared after this. The code below uses BoolFound, not this flag.
            PictureBoxMark15.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        'เทพผั่วเหงี่ยว
        If LabelGender.Text = "ชาย" Then
            ' Only the exact text "ชาย" takes the Groom lookup. Any other value, including empty
            ' text, takes the Bride lookup. Both lookups are keyed on the birth-year lower sign.
            PictureBoxRasriPhawngwy.Image = ImageListB.Images(CInt(PoyNgoyGroom(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
            ' The label gets a "P " prefix before the raw sign, for example "P 7".
            LabelRasriPhawngwy.Text = "P " & PoyNgoyGroom(LabelRaSriYYLang.Text)
        Else
            PictureBoxRasriPhawngwy.Image = ImageListB.Images(CInt(PoyNgoyBride(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
            LabelRasriPhawngwy.Text = "P " & PoyNgoyBride(LabelRaSriYYLang.Text)
        End If

        'เทพเถี่ยซี่ว
        If LabelGender.Text = "ชาย" Then
            ' The same gender rule picks between the TiZoutZie Groom and Bride lookups, again
            ' keyed on the birth-year lower sign.
            PictureBoxRasriThiseasiw.Image = ImageListB.Images(CInt(TiZoutZieGroom(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
            ' The label gets a "T " prefix before the raw sign.
            LabelRasriThiseasiw.Text = "T " & TiZoutZieGroom(LabelRaSriYYLang.Text)
        Else
            PictureBoxRasriThiseasiw.Image = ImageListB.Images(CInt(TiZoutZieBride(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
            LabelRasriThiseasiw.Text = "T " & TiZoutZieBride(LabelRaSriYYLang.Text)
        End If

        '*** ดาวประจำบ้าน จิ้งซิ้ง ตรวจสอบ ราศีจิงซิ้ง หากตรง ก็ใส่ไอค่อน ติ๊กถูก ใต้ดิถีอะไร
        LabelOtherCriterionAstrology.Text = ""

        ' LabelOtherCriterionAstrology is cleared just above. From here on it is only appended to,
        ' so the paragraphs appear in the order these sections run. Each paragraph adds its own
        ' leading and trailing vbCrLf.
        PictureBoxJingSingYY.Image = ImageListKenthHoraSastrRight.Images(0)
        ' JingSing has only four tick pictures, one for each birth pillar, so there is nothing to
        ' reset for the current-time columns.
        PictureBoxJingSingMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxJingSingDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxJingSingTT.Image = ImageListKenthHoraSastrRight.Images(0)
        ' JingSing checks each birth pillar against its own upper and lower pair. Only the year,
        ' month, day and hour pillars are tested here, not WaiJorn or the current year and month.
        If JingSing(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text) Then
            ' Each matched pillar adds a word with a leading space. The header added later then
            ' sits directly before the first word, with one space between them.
            LabelOtherCriterionAstrology.Text &= " ปีเกิด"
            PictureBoxJingSingYY.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If JingSing(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text) Then
            LabelOtherCriterionAstrology.Text &= " เดือนเกิด"
            PictureBoxJingSingMM.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If JingSing(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) Then
            LabelOtherCriterionAstrology.Text &= " วันเกิด"
            PictureBoxJingSingDD.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If JingSing(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text) Then
            LabelOtherCriterionAstrology.Text &= " เวลาเกิด"
            PictureBoxJingSingTT.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        ' The matched pillar names are appended first, and the header is added in front only when
        ' at least one matched. Example: if the year and hour pillars match, the text " ปีเกิด
        ' เวลาเกิด" becomes the ราศีจิ้งซิ้ง header line followed by those two words.
        If Len(LabelOtherCriterionAstrology.Text) > 0 Then LabelOtherCriterionAstrology.Text =
                                "" & vbCrLf & "- ราศีจิ้งซิ้ง ก้าวหน้า เด่นดัง มีชื่อเสียง อยู่ในดวงหลัก" & LabelOtherCriterionAstrology.Text & vbCrLf


        '*** เทียงเสี่ย ดิถีวันเทพฟ้าอภัย
        PictureBoxTengSiangDD.Image = ImageListKenthHoraSastrRight.Images(0)
        ' TengSiang uses the birth-month lower sign with the day pair, so only the DD column can
        ' be ticked.
        If TengSiang(LabelRaSriMMLang.Text, LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) Then
            ' The TengSiang paragraph starts on a new line and ends with vbCrLf. Its message is
            ' split into two literals that are joined back into one line of text.
            LabelOtherCriterionAstrology.Text &= vbCrLf & "- ดวงชะตามีดาวเทียงเสี่ย (ราศีฟ้าอภัย) : ได้รับการอภัยจากฟ้า สวรรค์ยินดี ม" &
                                "ีลางสังหรณ์" & vbCrLf
            ' Only the day tick can show TengSiang, since there is no other TengSiang picture.
            PictureBoxTengSiangDD.Image = ImageListKenthHoraSastrRight.Images(1)
        End If

        '*** ราศีติดกิมซิ้ง 
        PictureBoxKimSingDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxKimSingTT.Image = ImageListKenthHoraSastrRight.Images(0)
        ' KimSing is tested on the day and hour pillars only. One shared message is added if
        ' either matches.
        If KimSing(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) Then
            ' BoolFound is raised for either pillar, and the message below is added once even if
            ' both match.
            BoolFound = True
            PictureBoxKimSingDD.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If KimSing(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text) Then
            BoolFound = True
            PictureBoxKimSingTT.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        ' The KimSing paragraph is added after the TengSiang one, following the order in which the
        ' sections run.
        If BoolFound Then LabelOtherCriterionAstrology.Text &=
            vbCrLf & "- ดวงชะตามีเทพกิมซิ้ง : เป็นเกณฑ์แข็งแกร่ง เด็ดขาด เจ้าอารมณ์ หากมีธาตุ" &
            "ไฟมาคุม เป็นคนดีเด่น มีชื่อเสียง" & vbCrLf


        '*** ราศีลักซิ่ว 
        PictureBoxLakSiwDD.Image = ImageListKenthHoraSastrRight.Images(0)
        ' LakSiw is tested only on the day pillar. It adds its paragraph and ticks the day
        ' picture.
        If LakSiw(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) Then
            LabelOtherCriterionAstrology.Text &= vbCrLf & "- ดวงชะตามีเทพลักซิ่ว : มีมารยาทงาม นุ่มนวล ฉลาด ว่องไว มีเสน่ห์ มีมนุษ" &
                                "ย์สัมพันธ์" & vbCrLf
            PictureBoxLakSiwDD.Image = ImageListKenthHoraSastrRight.Images(1)
        End If

        '*** ราศีควยกัง เทพคะถาน
        PictureBoxKhwyKangDD.Image = ImageListKenthHoraSastrRight.Images(0)
        ' The tooltip is reset before the tests. If both KhwyKang1 and KhwyKang2 match, both lines
        ' are appended and the second tooltip replaces the first.
        ToolTipDestiny.SetToolTip(Me.LabelKhwyKang, "จะยากจน")
        ' Each KhwyKang test appends its own paragraph, so a chart can show two KhwyKang lines.
        If KhwyKang1(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) Then
            LabelOtherCriterionAstrology.Text &= vbCrLf & "- ดวงชะตามีดาวควยกัง : หากดิถีอ่อนแอ มีขุนนาง อสูร จะยากจน" & vbCrLf
            ' Both KhwyKang tests tick the same day picture, so the tick shows that at least one
            ' matched.
            PictureBoxKhwyKangDD.Image = ImageListKenthHoraSastrRight.Images(1)
            ToolTipDestiny.SetToolTip(Me.LabelKhwyKang, "หากดิถีอ่อนแอ มีขุนนาง อสูร จะยากจน")
        End If
        If KhwyKang2(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) Then
            ' This paragraph differs from the KhwyKang1 one only in its middle condition.
            LabelOtherCriterionAstrology.Text &= vbCrLf & "- ดวงชะตามีดาวควยกัง : หากดิถีอ่อนแอ มีโชคลาภ จะยากจน" & vbCrLf
            PictureBoxKhwyKangDD.Image = ImageListKenthHoraSastrRight.Images(1)
            ToolTipDestiny.SetToolTip(Me.LabelKhwyKang, "หากดิถีอ่อนแอ มีโชคลาภ จะยากจน")
        End If

        'จั่บเล้ง 
        BoolFound = False
        ' BoolFound is cleared just above because the KimSing check may have left it True.
        PictureBoxCabLengYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabLengMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabLengDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabLengTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabLengWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabLengYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabLengMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)

        ' CabLeng always takes the upper sign first, then the lower sign. For the current year the
        ' pair is (YY, YearJorn). For the current month it is (MonthJorn, MM).
        If CabLeng(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text) Then
            ' The birth pillars are tested with their own label pairs, upper first and lower
            ' second.
            BoolFound = True
            PictureBoxCabLengYY.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If CabLeng(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text) Then
            BoolFound = True
            PictureBoxCabLengMM.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If CabLeng(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) Then
            BoolFound = True
            PictureBoxCabLengDD.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If CabLeng(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text) Then
            BoolFound = True
            PictureBoxCabLengTT.Image = ImageListKenthHoraSastrRight.Images(1)
        End If

        ' WaiJorn is tested with its upper label and then its lower label.
        If CabLeng(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text) Then
            BoolFound = True
            PictureBoxCabLengWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
        End If

        ' For the current year, the upper sign is YY and the lower sign is YearJorn.
        If CabLeng(YY, YearJorn) Then
            BoolFound = True
            PictureBoxCabLengYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
        End If

        ' For the current month, the upper sign is MonthJorn and the lower sign is MM.
        If CabLeng(MonthJorn, MM) Then
            BoolFound = True
            PictureBoxCabLengMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        ' One shared CabLeng paragraph is added when any of the seven pairs matched.
        If BoolFound Then
            LabelOtherCriterionAstrology.Text &= vbCrLf & "- ดวงชะตามีเทพจับเล้ง : ได้รับการคุ้มครอง เป็นที่รัก ปัญญาดี คล่องแค" &
                                "ล่ว ว่องไว" & vbCrLf
        End If
        'จั๊บซักติ๊บไป่ 
        BoolFound = False
        ' Same seven pairs as CabLeng, with one shared message added below if any pair matches.
        PictureBoxCabXakTiPiYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabXakTiPiMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabXakTiPiDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabXakTiPiTT.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabXakTiPiWaiJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabXakTiPiYearJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxCabXakTiPiMonthJorn.Image = ImageListKenthHoraSastrRight.Images(0)
        ' BoolFound was cleared just above, so the CabXakTiPi message depends only on these seven
        ' tests.
        If CabXakTiPi(LabelRaSriYYBon.Text, LabelRaSriYYLang.Text) Then
            BoolFound = True
            PictureBoxCabXakTiPiYY.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If CabXakTiPi(LabelRaSriMMBon.Text, LabelRaSriMMLang.Text) Then
            BoolFound = True
            PictureBoxCabXakTiPiMM.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If CabXakTiPi(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text) Then
            BoolFound = True
            PictureBoxCabXakTiPiDD.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If CabXakTiPi(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text) Then
            BoolFound = True
            PictureBoxCabXakTiPiTT.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If CabXakTiPi(LabelCurrentRasriWaiJornBon.Text, LabelCurrentRasriWaiJornLang.Text) Then
            BoolFound = True
            PictureBoxCabXakTiPiWaiJorn.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        ' The current-time pairs keep the same upper-then-lower order used for CabLeng.
        If CabXakTiPi(YY, YearJorn) Then
            BoolFound = True
            PictureBoxCabXakTiPiYearJorn.Image = ImageListKenthHoraSastrRight.Images(1)
        End If
        If CabXakTiPi(MonthJorn, MM) Then
            BoolFound = True
            PictureBoxCabXakTiPiMonthJorn.Image = ImageListKenthHoraSastrRight.Images(1)
        End If

        ' This paragraph is appended after the CabLeng one, if that one was written.
        If BoolFound Then LabelOtherCriterionAstrology.Text &=
            vbCrLf & "- ดวงชะตามีเกณฑ์จับอั่กไต่ไป่ : เร่ร่อน ล้มลุกคลุกคลาน" & vbCrLf

        'ย่อเหลือแค่ ซำคี้  พรสวรรค์(ฟ้า,ดิน,คน)
        PictureBoxSumKeyYY.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxSumKeyMM.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxSumKeyDD.Image = ImageListKenthHoraSastrRight.Images(0)
        PictureBoxSumKeyTT.Image = ImageListKenthHoraSastrRight.Images(0)

        ' The default tooltip is restored before testing, so a suffix from an earlier chart does
        ' not stay when no SumKey form matches now.
        ToolTipDestiny.SetToolTip(LabelSumKey, "มีพรสวรรค์พิเศษ เป็นดวงประสบความสำเร็จ")

        ' SumKey takes the upper signs in the order hour, day, month, year. It is called three
        ' times with the same arguments, so at most one of these three branches can match. The
        ' people form ticks hour, day and month. The earth and heaven forms tick day, month and
        ' year.
        If SumKey(LabelRaSriTTBon.Text, LabelRaSriDDBon.Text, LabelRaSriMMBon.Text, LabelRaSriYYBon.Text) = "ซำคี้แห่งคน" Then
            ' Each SumKey form appends its own paragraph, which names the form in brackets at the
            ' end.
            LabelOtherCriterionAstrology.Text &= vbCrLf & "- ดวงชะตามีเทพซำคี้ : มีพรสวรรค์พิเศษ เป็นดวงประสบความสำเร็จ (ซ้ำคี้แห่ง" &
                "คน)" & vbCrLf
            ' The people form ticks hour, day and month, so the year tick stays at not-found.
            PictureBoxSumKeyTT.Image = ImageListKenthHoraSastrRight.Images(1)
            PictureBoxSumKeyDD.Image = ImageListKenthHoraSastrRight.Images(1)
            PictureBoxSumKeyMM.Image = ImageListKenthHoraSastrRight.Images(1)
            ToolTipDestiny.SetToolTip(LabelSumKey, "มีพรสวรรค์พิเศษ เป็นดวงประสบความสำเร็จ (ซ้ำคี้แห่งคน)")
        End If
        ' SumKey is computed again here with the same four arguments, so at most one form's text
        ' can match.
        If SumKey(LabelRaSriTTBon.Text, LabelRaSriDDBon.Text, LabelRaSriMMBon.Text, LabelRaSriYYBon.Text) = "ซำคี้แห่งดิน" Then
            LabelOtherCriterionAstrology.Text &= vbCrLf & "- ดวงชะตามีเทพซำคี้ : มีพรสวรรค์พิเศษ เป็นดวงประสบความสำเร็จ (ซำคี้แห่ง" &
                "ดิน)" & vbCrLf
            ' The earth form ticks day, month and year and leaves the hour tick at not-found.
            PictureBoxSumKeyDD.Image = ImageListKenthHoraSastrRight.Images(1)
            PictureBoxSumKeyMM.Image = ImageListKenthHoraSastrRight.Images(1)
            PictureBoxSumKeyYY.Image = ImageListKenthHoraSastrRight.Images(1)
            ToolTipDestiny.SetToolTip(LabelSumKey, "มีพรสวรรค์พิเศษ เป็นดวงประสบความสำเร็จ (ซำคี้แห่งดิน)")
        End If
        If SumKey(LabelRaSriTTBon.Text, LabelRaSriDDBon.Text, LabelRaSriMMBon.Text, LabelRaSriYYBon.Text) = "ซำคี้แห่งฟ้า" Then
            LabelOtherCriterionAstrology.Text &= vbCrLf & "- ดวงชะตามีเทพซำคี้ : มีพรสวรรค์พิเศษ เป็นดวงประสบความสำเร็จ (ซำคี้แห่ง" &
                "ฟ้า)" & vbCrLf

            ' The heaven form ticks the same three pictures as the earth form. The two forms
            ' differ only in the text they add.
            PictureBoxSumKeyDD.Image = ImageListKenthHoraSastrRight.Images(1)
            PictureBoxSumKeyMM.Image = ImageListKenthHoraSastrRight.Images(1)
            PictureBoxSumKeyYY.Image = ImageListKenthHoraSastrRight.Images(1)
            ToolTipDestiny.SetToolTip(LabelSumKey, "มีพรสวรรค์พิเศษ เป็นดวงประสบความสำเร็จ (ซำคี้แห่งฟ้า)")
        End If

        '*** ค้นหาเกณฑ์ดาว
        PictureBoxCriterionAstrologyRasriYYBon.Image = ImageListO.Images(CInt(LabelRaSriYYBon.Text) + 44 + _DisplayFontO)
        PictureBoxCriterionAstrologyRasriYYLang.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + 52 + _DisplayFontB)
        PictureBoxCriterionAstrologyRasriMMBon.Image = ImageListO.Images(CInt(LabelRaSriMMBon.Text) + 44 + _DisplayFontO)
        PictureBoxCriterionAstrologyRasriMMLang.Image = ImageListB.Images(CInt(LabelRaSriMMLang.Text) + 52 + _DisplayFontB)
        PictureBoxCriterionAstrologyRasriDDBon.Image = ImageListO.Images(CInt(LabelRaSriDDBon.Text) + 44 + _DisplayFontO)
        PictureBoxCriterionAstrologyRasriDDLang.Image = ImageListB.Images(CInt(LabelRaSriDDLang.Text) + 52 + _DisplayFontB)
        PictureBoxCriterionAstrologyRasriTTBon.Image = ImageListO.Images(CInt(LabelRaSriTTBon.Text) + 44 + _DisplayFontO)
        PictureBoxCriterionAstrologyRasriTTLang.Image = ImageListB.Images(CInt(LabelRaSriTTLang.Text) + 52 + _DisplayFontB)
        ' The WaiJorn column uses the WaiJorn labels here, like the birth columns.
        PictureBoxCriterionAstrologyRasriWaiJornBon.Image = ImageListO.Images(CInt(LabelCurrentRasriWaiJornBon.Text) + 44 + _DisplayFontO)
        PictureBoxCriterionAstrologyRasriWaiJornLang.Image = ImageListB.Images(CInt(LabelCurrentRasriWaiJornLang.Text) + 52 + _DisplayFontB)
        ' The current-year column takes YY for its upper picture and YearJorn for its lower
        ' picture.
        PictureBoxCriterionAstrologyRasriYearJornBon.Image = ImageListO.Images(CInt(YY) + 44 + _DisplayFontO)
        PictureBoxCriterionAstrologyRasriYearJornLang.Image = ImageListB.Images(CInt(YearJorn) + 52 + _DisplayFontB)
        ' The current-month column takes MonthJorn for its upper picture and MM for its lower
        ' picture.
        PictureBoxCriterionAstrologyRasriMonthJornBon.Image = ImageListO.Images(CInt(MonthJorn) + 44 + _DisplayFontO)
        PictureBoxCriterionAstrologyRasriMonthJornLang.Image = ImageListB.Images(CInt(MM) + 52 + _DisplayFontB)

        ' Heng, Phaw and Hi are each found from the lower sign of all seven columns and drawn at
        ' +26 in ImageListB.
        PictureBoxHengRasriYYLang.Image = ImageListB.Images(CInt(Heng(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
        PictureBoxHengRasriMMLang.Image = ImageListB.Images(CInt(Heng(LabelRaSriMMLang.Text)) + 26 + _DisplayFontB)
        PictureBoxHengRasriDDLang.Image = ImageListB.Images(CInt(Heng(LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
        PictureBoxHengRasriTTLang.Image = ImageListB.Images(CInt(Heng(LabelRaSriTTLang.Text)) + 26 + _DisplayFontB)
        PictureBoxHengRasriWaiJornLang.Image = ImageListB.Images(CInt(Heng(LabelCurrentRasriWaiJornLang.Text)) + 26 + _DisplayFontB)
        ' YearJorn is the current-year lower sign, so the current-year Heng picture uses it.
        PictureBoxHengRasriYearJornLang.Image = ImageListB.Images(CInt(Heng((YearJorn))) + 26 + _DisplayFontB)
        PictureBoxHengRasriMonthJornLang.Image = ImageListB.Images(CInt(Heng(MM)) + 26 + _DisplayFontB)

        ' The Phaw row repeats the Heng pattern for the seven lower signs.
        PictureBoxPhawRasriYYLang.Image = ImageListB.Images(CInt(Phaw(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
        PictureBoxPhawRasriMMLang.Image = ImageListB.Images(CInt(Phaw(LabelRaSriMMLang.Text)) + 26 + _DisplayFontB)
        PictureBoxPhawRasriDDLang.Image = ImageListB.Images(CInt(Phaw(LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
        PictureBoxPhawRasriTTLang.Image = ImageListB.Images(CInt(Phaw(LabelRaSriTTLang.Text)) + 26 + _DisplayFontB)
        PictureBoxPhawRasriWaiJornLang.Image = ImageListB.Images(CInt(Phaw(LabelCurrentRasriWaiJornLang.Text)) + 26 + _DisplayFontB)
        PictureBoxPhawRasriYearJornLang.Image = ImageListB.Images(CInt(Phaw((YearJorn))) + 26 + _DisplayFontB)
        PictureBoxPhawRasriMonthJornLang.Image = ImageListB.Images(CInt(Phaw(MM)) + 26 + _DisplayFontB)

        ' The Hi row repeats the Heng pattern once more.
        PictureBoxHiRasriYYLang.Image = ImageListB.Images(CInt(Hi(LabelRaSriYYLang.Text)) + 26 + _DisplayFontB)
        PictureBoxHiRasriMMLang.Image = ImageListB.Images(CInt(Hi(LabelRaSriMMLang.Text)) + 26 + _DisplayFontB)
        PictureBoxHiRasriDDLang.Image = ImageListB.Images(CInt(Hi(LabelRaSriDDLang.Text)) + 26 + _DisplayFontB)
        PictureBoxHiRasriTTLang.Image = ImageListB.Images(CInt(Hi(LabelRaSriTTLang.Text)) + 26 + _DisplayFontB)
        PictureBoxHiRasriWaiJornLang.Image = ImageListB.Images(CInt(Hi(LabelCurrentRasriWaiJornLang.Text)) + 26 + _DisplayFontB)
        PictureBoxHiRasriYearJornLang.Image = ImageListB.Images(CInt(Hi((YearJorn))) + 26 + _DisplayFontB)
        PictureBoxHiRasriMonthJornLang.Image = ImageListB.Images(CInt(Hi(MM)) + 26 + _DisplayFontB)

        ' ตรวจสอบราศีลูก (บน)  คือราศีดาวแม่ อยู่ใต้ดิถีไหน? 

        ' ****************************
        'มีลูกยาก
        ' ****************************

        BoolFound = False
        ' The child-sign text is cleared first, so a chart that takes the male branch below shows
        ' no text left from an earlier chart.
        LabelPredictedToHaveChildrenFromRasriLook2.Text = ""
        'เช็คถ้าเป็นผู้ชายไม่ต้องเช็ค
        If LabelGender.Text = "หญิง" Or LabelGender.Text = "Female" Then

            ' The female layout is chosen by either of two exact texts. The deity and groom/bride
            ' tests elsewhere in the sub test only for "ชาย".
            LabelShowRasriLuk1.Visible = True
            LabelShowRasriLuk2.Visible = True
            PictureBoxShowRasriLuk.Visible = True
            ' The child sign comes from the year upper sign. It is shown twice: without an offset
            ' in the summary box, and at +26 in the plaque row.
            LabelShowRasriLuk2.Text = RaSriLook(LabelRaSriYYBon.Text)
            PictureBoxShowRasriLuk.Image = ImageListB.Images(CInt(RaSriLook(LabelRaSriYYBon.Text)) + _DisplayFontB)
            ' The rectangle and the labels shown here are the same ones hidden in the male branch,
            ' so each call sets their visibility again.
            RectangleShapeShowRasriLuk.Visible = True
            LabelRasriLuk.Visible = True
            PictureBoxRasriLuk.Visible = True
            PictureBoxRasriLuk.Image = ImageListB.Images(CInt(RaSriLook(LabelRaSriYYBon.Text)) + 26 + _DisplayFontB)
            LabelPredictedToHaveChildrenFromRasriLook1.Text = "โอกาสในการมีบุตร"
            LabelPredictedToHaveChildrenFromRasriLook1.Location = New Point(34, 643)
            LabelPredictedToHaveChildrenFromRasriLook2.Location = New Point(46, 671)

            ' An empty LabelXupnisay2 moves the whole children block up by 32 pixels. Every row
            ' keeps the same spacing, for example 539 against 571 for the heading and 611 against
            ' 643 for the first child-sign row.
            If LabelXupnisay2.Text = "" Then
                ' In the compact layout, the heading row is at y 539 and the rows below it follow
                ' in steps of 28 to 33 pixels.
                LabelPredictedToHaveChildren.Location = New Point(34, 539)
                LabelPredictedToHaveChildrenRemark.Location = New Point(183, 543)
                PictureBoxPredictedToHaveChildren.Location = New Point(460, 538)

                PictureBoxRasriLuk.Location = New Point(39, 572)
                LabelRasriLuk.Location = New Point(71, 576)

                LabelPredictedToHaveChildrenFromRasriLook1.Location = New Point(34, 611)
                LabelPredictedToHaveChildrenFromRasriLook2.Location = New Point(46, 639)

                LabelPredictedToHaveChildrenFromPhph1.Location = New Point(34, 667)
                LabelPredictedToHaveChildrenFromPhph2.Location = New Point(46, 695)

                LabelPredictedToHaveChildrenFromFatherMother1.Location = New Point(34, 723)
                LabelPredictedToHaveChildrenFromFatherMother2.Location = New Point(46, 751)


            Else
                ' In the spaced layout, each control's y value is exactly 32 more than in the
                ' compact layout above.
                LabelPredictedToHaveChildren.Location = New Point(34, 571)
                LabelPredictedToHaveChildrenRemark.Location = New Point(183, 575)
                PictureBoxPredictedToHaveChildren.Location = New Point(460, 570)

                PictureBoxRasriLuk.Location = New Point(39, 604)
                LabelRasriLuk.Location = New Point(71, 608)

                LabelPredictedToHaveChildrenFromRasriLook1.Location = New Point(34, 643)
                LabelPredictedToHaveChildrenFromRasriLook2.Location = New Point(46, 671)

                LabelPredictedToHaveChildrenFromPhph1.Location = New Point(34, 699)
                LabelPredictedToHaveChildrenFromPhph2.Location = New Point(46, 727)

                LabelPredictedToHaveChildrenFromFatherMother1.Location = New Point(34, 755)
                LabelPredictedToHaveChildrenFromFatherMother2.Location = New Point(46, 783)

            End If
            '###################
            'เช็คลูก "บน ล่าง" ถ้าเป็นราศี "เพื่อน 3, ทับ 12,แม่ 4, ลุก 8, ผลไม้ 16, สี่ 5, แสดง 6" ราศีนี้อยู่เหนือดิถีไหน

            Dim strRasri As String = Pakey("ล่าง", RaSriLook(LabelRaSriYYBon.Text))

            ' Select Case stops at the first matching Case, but every Case only raises the flag.
            ' The result is the same as asking whether the sign equals any of the seven lower
            ' signs.
            Select Case strRasri
                ' The lower sign from Pakey is compared with the four birth lower signs and with
                ' the LN, PT and LS lower signs. WaiJorn and the current-time signs are not part
                ' of this test.
                Case LabelRaSriYYLang.Text
                    BoolFound = True
                Case LabelRaSriMMLang.Text
                    BoolFound = True
                Case LabelRaSriDDLang.Text
                    BoolFound = True
                Case LabelRaSriTTLang.Text
                    BoolFound = True
                Case LabelRaSriLNLang.Text
                    BoolFound = True
                Case LabelRaSriPTLang.Text
                    BoolFound = True
                Case LabelRaSriLSLang.Text
                    BoolFound = True
            End Select
            ' When the sign is found, this line sets the child-sign prediction. The later checks
            ' only write text if nothing is set yet, or if the mother check matches.
            If BoolFound Then LabelPredictedToHaveChildrenFromRasriLook2.Text = "- มีลูกยาก มีลูกน้อย หรือมีแต่บุตรี"
            '###################
            'เช็คแม่ใต้ดิถีไหน
            If LabelPredictedToHaveChildren.Text = "" Then

                '########## ไม่มีลูก เสี่ยง ... ###########
                Dim strRasriForMother As String = Chong(RaSriLook(LabelRaSriYYBon.Text))

                ' Chong of the child sign is compared with the same seven lower signs as the Pakey
                ' test.
                Select Case strRasriForMother
                    Case LabelRaSriYYLang.Text
                        BoolFound = True
                    Case LabelRaSriMMLang.Text
                        BoolFound = True
                    Case LabelRaSriDDLang.Text
                        BoolFound = True
                    Case LabelRaSriTTLang.Text
                        BoolFound = True
                    Case LabelRaSriLNLang.Text
                        BoolFound = True
                    Case LabelRaSriPTLang.Text
                        BoolFound = True
                    Case LabelRaSriLSLang.Text
                        BoolFound = True
                End Select

                ' This message uses the same label as the Pakey message, so a later assignment
                ' replaces an earlier one rather than adding to it.
                If BoolFound Then LabelPredictedToHaveChildrenFromRasriLook2.Text = "- ไม่มีลูก มีความเสี่ยงสูง มีลูกยาก หรือมีแต่บุตรี"
            End If

            ' This default appears only when neither check above wrote a prediction.
            If LabelPredictedToHaveChildrenFromRasriLook2.Text = "" Then LabelPredictedToHaveChildrenFromRasriLook2.Text = "- ปกติ (แต่ต้องดูดวงคู่ครองประกอบ)"
        Else  'ถ้าเป็นชาย ซ่อนราศีลูก
            ' With the child-sign box hidden, the KhumKhlang summary box is moved to x 543 to 554
            ' on the same rows, so its position on screen depends on the branch taken.
            LabelShowRasriLuk1.Visible = False
            LabelShowRasriLuk2.Visible = False
            PictureBoxShowRasriLuk.Visible = False
            RectangleShapeShowRasriLuk.Visible = False

            ' The KhumKhlang controls are moved only in this branch. The female branch does not
            ' set their Location, so they stay where the designer or an earlier call placed them.
            LabelShowRasriKhumKhlang1.Location = New Point(546, 4)
            LabelShowRasriKhumKhlang2.Location = New Point(543, 22)
            LabelShowRasriKhumKhlang3.Location = New Point(551, 125)
            PictureBoxShowRasriKhumKhlang.Location = New Point(554, 75)
            RectangleShapeKhumKhlang.Location = New Point(545, 40)

            LabelRasriLuk.Visible = False
            PictureBoxRasriLuk.Visible = False
            ' The hidden plaque is given the image at 26 + _DisplayFontB, so it no longer shows
            ' the sign of an earlier female chart.
            PictureBoxRasriLuk.Image = ImageListB.Images(26 + _DisplayFontB)

            ' The child-sign heading is emptied. Its second label was already emptied before the
            ' gender test.
            LabelPredictedToHaveChildrenFromRasriLook1.Text = ""

            ' Without the child-sign rows, the Phph rows start where the female layout puts
            ' LabelRasriLuk (576 or 608). The same 32-pixel shift follows LabelXupnisay2 as in the
            ' female layout.
            If LabelXupnisay2.Text = "" Then

                ' These are the same heading positions as in the female compact layout. Only the
                ' rows after the heading move up.
                LabelPredictedToHaveChildren.Location = New Point(34, 539)
                LabelPredictedToHaveChildrenRemark.Location = New Point(183, 543)
                PictureBoxPredictedToHaveChildren.Location = New Point(460, 538)

                LabelPredictedToHaveChildrenFromPhph1.Location = New Point(34, 576)
                LabelPredictedToHaveChildrenFromPhph2.Location = New Point(46, 604)

                LabelPredictedToHaveChildrenFromFatherMother1.Location = New Point(34, 632)
                LabelPredictedToHaveChildrenFromFatherMother2.Location = New Point(46, 660)


            Else

                ' In the spaced male layout, every y value is again 32 more than in the compact
                ' male layout.
                LabelPredictedToHaveChildren.Location = New Point(34, 571)
                LabelPredictedToHaveChildrenRemark.Location = New Point(183, 575)
                PictureBoxPredictedToHaveChildren.Location = New Point(460, 570)

                LabelPredictedToHaveChildrenFromPhph1.Location = New Point(34, 608)
                LabelPredictedToHaveChildrenFromPhph2.Location = New Point(46, 636)

                LabelPredictedToHaveChildrenFromFatherMother1.Location = New Point(34, 664)
                LabelPredictedToHaveChildrenFromFatherMother2.Location = New Point(46, 692)

            End If
        End If

        '**** Check ป ผ ห
        LabelPredictedToHaveChildrenFromPhph2.Text = "- " & WikheraahLuk(LabelRaSriDDBon.Text, LabelRaSriTTBon.Text)

        ' The Phph line set just above is written for every chart. Here an hour lower sign of 1,
        ' 4, 7 or 10 adds the line about a charming child.
        BoolFound = False

        ' The match is on exact text, so the hour lower sign must read "1", "4", "7" or "10" with
        ' no padding.
        Select Case LabelRaSriTTLang.Text
            Case "1"
                BoolFound = True
            Case "4"
                BoolFound = True
            Case "7"
                BoolFound = True
            Case "10"
                BoolFound = True
        End Select

        ' Up to three lines are appended after this clear: hour lower sign 1, 4, 7 or 10, JingSing
        ' on the hour pillar, and the ลาภผล element test.
        LabelPredictedToHaveChildrenFromFatherMother2.Text = ""
        ' Each line written to this label ends with vbCrLf, except the last one below.
        If BoolFound Then LabelPredictedToHaveChildrenFromFatherMother2.Text &= "- บุตรมีเสน่ห์ หรือเป็นเด็กหน้าตาดี" & vbCrLf
        'ถ้าดาวประจำบ้าน (จิ้งซิ้ง) ตรงกับลูกก็จะดี
        If JingSing(LabelRaSriTTBon.Text, LabelRaSriTTLang.Text) Then LabelPredictedToHaveChildrenFromFatherMother2.Text &= "- ลูกหลานโดดเด่น มีชื่อเสียง" & vbCrLf

        'ลาภผลส่งเสริม = ดาว 9
        BoolFound = False
        ' The ลาภผล element of the day upper sign is compared with the element of the hour upper
        ' sign and of the hour lower sign. Either match raises the flag. The two lines below can
        ' then clear it again.
        If ElementMeaning("ลาภผล", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriTTBon.Text, "BON")) Or ElementMeaning("ลาภผล", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) = ElementName(Element(LabelRaSriTTLang.Text, "LANG")) Then
            ' A match on the ลาภผล element only raises the flag. The two tests below can still
            ' lower it before the message is written.
            BoolFound = True
            ' This test reads the Visible state of PictureBoxChngDDTT and
            ' LineShapeDestinyDDTTLang. Whatever sets those must run before this sub, or the
            ' result follows the previous chart.
            If PictureBoxChngDDTT.Visible Then BoolFound = False
            ' This uses And, not AndAlso, so the element lookup on the right runs even when the
            ' line shape is hidden. Only the combined result decides whether the flag is cleared.
            If LineShapeDestinyDDTTLang.Visible And ElementMeaning("ลาภผล", ElementName(Element(LabelRaSriDDLang.Text, "LANG"))) = ElementName(Element(LabelRaSriTTBon.Text, "BON")) Then BoolFound = False

        End If
        ' This line has no trailing vbCrLf, so it ends the label text.
        If BoolFound Then LabelPredictedToHaveChildrenFromFatherMother2.Text &= "- ได้บุตรหลานดี มีโชคลาภ"
        ' The heading appears only when at least one father-mother line was written.
        If Len(LabelPredictedToHaveChildrenFromFatherMother2.Text) = 0 Then
            ' An empty heading keeps the father-mother block from showing a title with no lines
            ' under it.
            LabelPredictedToHaveChildrenFromFatherMother1.Text = ""
        Else
            LabelPredictedToHaveChildrenFromFatherMother1.Text = "ทำนายจากดวงพ่อแม่"
        End If
        '==============จบการวิเคราะห์ดวงชะตา=====================

        '==============เริ่มคำนวณลัคนา=====================================

        LabelLakChingYY.Text = LakChing(LabelRaSriDDBon.Text, LabelRaSriYYBon.Text)
        ' Every ascendant relation pairs the day upper sign with another upper sign. The year
        ' relation is set on the line just above. The current year uses YY and the current month
        ' uses MonthJorn.
        LabelLakChingMM.Text = LakChing(LabelRaSriDDBon.Text, LabelRaSriMMBon.Text)
        ' The hour relation pairs the day upper sign with the hour upper sign.
        LabelLakChingTT.Text = LakChing(LabelRaSriDDBon.Text, LabelRaSriTTBon.Text)
        ' The WaiJorn relation uses the WaiJorn upper label.
        LabelLakChingWaiJorn.Text = LakChing(LabelRaSriDDBon.Text, LabelCurrentRasriWaiJornBon.Text)
        ' YY, the current-year upper sign, is set at the top of the sub with the January rule.
        LabelLakChingYearJorn.Text = LakChing(LabelRaSriDDBon.Text, YY)
        LabelLakChingMonthJorn.Text = LakChing(LabelRaSriDDBon.Text, MonthJorn)

        ' Each line reads "<pillar> เป็น <relation> : <meaning>", with MeaningLakChing given the
        ' same relation shown before the colon.
        LabelLakChing1.Text = "หลักปีเป็น " & LakChing(LabelRaSriDDBon.Text, LabelRaSriYYBon.Text) & " : " & MeaningLakChing(LakChing(LabelRaSriDDBon.Text, LabelRaSriYYBon.Text))
        LabelLakChing2.Text = "หลักเดือนเป็น " & LakChing(LabelRaSriDDBon.Text, LabelRaSriMMBon.Text) & " : " & MeaningLakChing(LakChing(LabelRaSriDDBon.Text, LabelRaSriMMBon.Text))
        LabelLakChing3.Text = "หลักยามเป็น " & LakChing(LabelRaSriDDBon.Text, LabelRaSriTTBon.Text) & " : " & MeaningLakChing(LakChing(LabelRaSriDDBon.Text, LabelRaSriTTBon.Text))
        ' The WaiJorn line uses the same pair as LabelLakChingWaiJorn above, so the two always
        ' agree.
        LabelLakChing4.Text = "วัยจรเป็น " & LakChing(LabelRaSriDDBon.Text, LabelCurrentRasriWaiJornBon.Text) & " : " & MeaningLakChing(LakChing(LabelRaSriDDBon.Text, LabelCurrentRasriWaiJornBon.Text))
        LabelLakChing5.Text = "ปีจรเป็น " & LakChing(LabelRaSriDDBon.Text, YY) & " : " & MeaningLakChing(LakChing(LabelRaSriDDBon.Text, YY))
        ' The current-month line uses MonthJorn, the upper sign, in keeping with the other
        ' relations, which compare upper signs only.
        LabelLakChing6.Text = "เดือนจรเป็น " & LakChing(LabelRaSriDDBon.Text, MonthJorn) & " : " & MeaningLakChing(LakChing(LabelRaSriDDBon.Text, MonthJorn))

        'จบคำนวณลัคนา----------------------------------------------------------


        LabelCabYiThiSwy1.Text = "เทพเจ้าคุ้มครอง ปี " & YYYYEra(Now.Year.ToString, "TH")

        ' The heading set just above always shows the Thai-era year of Now.Year. In January,
        ' YearJorn used below still comes from the previous year.
        LabelCabYiThiSwy2.Text = ""
        ' The deity name comes from the current-year lower sign together with the LN lower sign. A
        ' name that matches no Case leaves LabelCabYiThiSwy2 empty. For ไท้เอี้ยง and ไท้อิม, only
        ' the exact text "ชาย" in LabelGender picks the male wording.
        Select Case CabYiThiSwy(YearJorn, LabelRaSriLNLang.Text)
            Case ("ไท้ส่วย")
                ' The first line is written with &= onto a label that was just emptied, so it
                ' starts the text.
                LabelCabYiThiSwy2.Text &= "ไหว้ไท้ส่วยเอี้ย แก้เคล็ดอึดอัด เดือดร้อน ไม่สบายใจ"
            Case ("ไท้เอี้ยง")
                ' Only this Case and ไท้อิม have male and female wording. The other deities give
                ' the same text for every gender value.
                If LabelGender.Text = "ชาย" Then
                    LabelCabYiThiSwy2.Text &= "ไหว้ไท้เอี้ยง ไท้อิม เสริมดวงให้ก้าวหน้า มีเรื่องใหม่"
                Else
                    LabelCabYiThiSwy2.Text &= "ไหว้ไท้เอี้ยง ไท้อิม แก้วุ่นวายกับเพศตรงข้าม"
                End If
            Case ("ซึงมึ้ง")
                LabelCabYiThiSwy2.Text &= "ไหว้ไต่ฮงกง แก้ปัญหาคนในครอบครัวนำทุกข์มาให้"
            Case ("ไท้อิม")
                If LabelGender.Text = "ชาย" Then
                    LabelCabYiThiSwy2.Text &= "ไหว้เจ้าแม่กวนอิม แก้วุ่นวายกับเพศตรงข้าม"
                Else
                    LabelCabYiThiSwy2.Text &= "ไหว้เจ้าแม่กวนอิม เสริมเรื่องมงคล"
                End If
            ' The first-line texts share deity names: ไท้ส่วยเอี้ย for ไท้ส่วย, ส่วยผั่ว and ฮกแช,
            ' "ไท้เอี้ยง ไท้อิม" for ไท้เอี้ยง and เล่งเต็ก, ไต่ฮงกง for ซึงมึ้ง and ซี้ฮู้,
            ' เจ้าพ่อเสือ for โหงวกุ้ย and แปะโฮ้ว, and เจ้าแม่กวนอิม for ไท้อิม, เทียนเก้า and
            ' แป่ฮู้. The second line's InStr checks search for these shared names.
            Case ("โหงวกุ้ย")
                LabelCabYiThiSwy2.Text &= "ไหว้เจ้าพ่อเสือ แก้เรื่องราว ขัดแย้ง วุ่นวาย"
            Case ("ซี้ฮู้")
                LabelCabYiThiSwy2.Text &= "ไหว้ไต่ฮงกง แก้เหตุไม่คาดฝัน ปัญหารุมเร้า สูญเสีย"
            Case "ส่วยผั่ว"
                LabelCabYiThiSwy2.Text &= "ไหว้ไท้ส่วยเอี้ย แก้เรื่องเสียหาย"
            Case "เล่งเต็ก"
                LabelCabYiThiSwy2.Text &= "ไหว้ไท้เอี้ยง ไท้อิม เสริมสิริมงคล"
            Case "แปะโฮ้ว"
                LabelCabYiThiSwy2.Text &= "ไหว้เจ้าพ่อเสือ แก้เคล็ดเรื่องชวนวิวาท หรือไม่สงบสุขในครอบครัว"
            Case "ฮกแช"
                LabelCabYiThiSwy2.Text &= "ไหว้ไท้ส่วยเอี้ย ส่งเสริมความรุ่งเรือง"
            Case "เทียนเก้า"
                LabelCabYiThiSwy2.Text &= "ไหว้ขอพรจากเจ้าแม่กวนอิม แก้เรื่องเจ็บตัว เจ็บใจ"
            Case "แป่ฮู้"
                LabelCabYiThiSwy2.Text &= "ไหว้ขอความเมตตาจากเจ้าแม่กวนอิม แก้ทุกขเวทนา"
        End Select
        'เพิ่มข้อมูล ยามจร ถ้าไม่ซ้ำเดือน
        If CabYiThiSwy(YearJorn, LabelRaSriLNLang.Text) <> CabYiThiSwy(YearJorn, LabelRaSriLNJornLang.Text) Then
            ' The second line starts with a line break and "และ". Each Case below then adds
            ' directly after "และ".
            LabelCabYiThiSwy2.Text &= vbCrLf & "และ"
            ' CabYiThiSwy is called here a third time with the LN Jorn pair, and it must return
            ' the same name it gave in the test above.
            Select Case CabYiThiSwy(YearJorn, LabelRaSriLNJornLang.Text)
                Case ("ไท้ส่วย")
                    ' If the first line already names this deity, only the purpose is appended, so
                    ' the deity is not repeated. Example: with ไท้ส่วย first and ฮกแช second, the
                    ' text reads "ไหว้ไท้ส่วยเอี้ย แก้เคล็ดอึดอัด เดือดร้อน ไม่สบายใจ", a line
                    ' break, then "และส่งเสริมความรุ่งเรือง".
                    If InStr(LabelCabYiThiSwy2.Text, "ไท้ส่วยเอี้ย") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้ไท้ส่วยเอี้ย แก้เคล็ดอึดอัด เดือดร้อน ไม่สบายใจ"
                    Else
                        LabelCabYiThiSwy2.Text &= "แก้เคล็ดเรื่องไม่สบายใจ"
                    End If
                Case ("ไท้เอี้ยง")
                    If LabelGender.Text = "ชาย" Then
                        ' InStr returns 0 when the text is absent. The search runs before this
                        ' Case appends anything, so the only possible match is from the first
                        ' line.
                        If InStr(LabelCabYiThiSwy2.Text, "ไท้เอี้ยง ไท้อิม") = 0 Then
                            LabelCabYiThiSwy2.Text &= "ไหว้ไท้เอี้ยง ไท้อิม เสริมดวงให้ก้าวหน้า มีเรื่องใหม่"
                        Else
                            LabelCabYiThiSwy2.Text &= "เสริมดวงให้ก้าวหน้า มีเรื่องใหม่"
                        End If
                    Else
                        ' The female side uses the same "ไท้เอี้ยง ไท้อิม" search, so a first line
                        ' from เล่งเต็ก also shortens this text.
                        If InStr(LabelCabYiThiSwy2.Text, "ไท้เอี้ยง ไท้อิม") = 0 Then
                            LabelCabYiThiSwy2.Text &= "ไหว้ไท้เอี้ยง ไท้อิม แก้วุ่นวายกับเพศตรงข้าม"
                        Else
                            LabelCabYiThiSwy2.Text &= "แก้วุ่นวายกับเพศตรงข้าม"
                        End If
                    End If
                Case ("ซึงมึ้ง")
                    ' "ไต่ฮงกง" is present when the first line came from ซึงมึ้ง or ซี้ฮู้. In
                    ' that case only the purpose is appended.
                    If InStr(LabelCabYiThiSwy2.Text, "ไต่ฮงกง") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้ไต่ฮงกง แก้ปัญหาคนในครอบครัวนำทุกข์มาให้"
                    Else
                        LabelCabYiThiSwy2.Text &= "แก้ปัญหาคนในครอบครัวนำทุกข์มาให้"
                    End If
                Case ("ไท้อิม")
                    If LabelGender.Text = "ชาย" Then
                        ' "เจ้าแม่กวนอิม" is also present in the first-line texts for เทียนเก้า
                        ' and แป่ฮู้. A first line from either of them shortens this text too.
                        If InStr(LabelCabYiThiSwy2.Text, "เจ้าแม่กวนอิม") = 0 Then
                            LabelCabYiThiSwy2.Text &= "ไหว้เจ้าแม่กวนอิม แก้วุ่นวายกับเพศตรงข้าม"
                        Else
                            LabelCabYiThiSwy2.Text &= "แก้วุ่นวายกับเพศตรงข้าม"
                        End If
                    Else
                        If InStr(LabelCabYiThiSwy2.Text, "เจ้าแม่กวนอิม") = 0 Then
                            LabelCabYiThiSwy2.Text &= "ไหว้เจ้าแม่กวนอิม เสริมเรื่องมงคล"
                        Else
                            LabelCabYiThiSwy2.Text &= "เสริมเรื่องมงคล"
                        End If
                    End If
                Case ("โหงวกุ้ย")
                    ' "เจ้าพ่อเสือ" is present when the first line came from โหงวกุ้ย or แปะโฮ้ว.
                    If InStr(LabelCabYiThiSwy2.Text, "เจ้าพ่อเสือ") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้เจ้าพ่อเสือ แก้เรื่องราว ขัดแย้ง วุ่นวาย"
                    Else
                        LabelCabYiThiSwy2.Text &= "แก้เรื่องราว ขัดแย้ง วุ่นวาย"
                    End If
                Case ("ซี้ฮู้")
                    ' This check uses the same "ไต่ฮงกง" search as ซึงมึ้ง, so a first line from
                    ' either one shortens this text.
                    If InStr(LabelCabYiThiSwy2.Text, "ไต่ฮงกง") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้ไต่ฮงกง แก้เหตุไม่คาดฝัน ปัญหารุมเร้า สูญเสีย"
                    Else
                        LabelCabYiThiSwy2.Text &= "แก้เหตุไม่คาดฝัน ปัญหารุมเร้า สูญเสีย"
                    End If
                Case "ส่วยผั่ว"
                    ' "ไท้ส่วยเอี้ย" is present when the first line came from ไท้ส่วย, ส่วยผั่ว or
                    ' ฮกแช.
                    If InStr(LabelCabYiThiSwy2.Text, "ไท้ส่วยเอี้ย") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้ไท้ส่วยเอี้ย แก้เรื่องเสียหาย"
                    Else
                        LabelCabYiThiSwy2.Text &= "แก้เรื่องเสียหาย"
                    End If
                Case "เล่งเต็ก"
                    ' A first line from ไท้เอี้ยง contains "ไท้เอี้ยง ไท้อิม" for both genders, so
                    ' only "เสริมสิริมงคล" is appended after it.
                    If InStr(LabelCabYiThiSwy2.Text, "ไท้เอี้ยง ไท้อิม") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้ไท้เอี้ยง ไท้อิม เสริมสิริมงคล"
                    Else
                        LabelCabYiThiSwy2.Text &= "เสริมสิริมงคล"
                    End If
                Case "แปะโฮ้ว"
                    ' This uses the same "เจ้าพ่อเสือ" search as โหงวกุ้ย.
                    If InStr(LabelCabYiThiSwy2.Text, "เจ้าพ่อเสือ") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้เจ้าพ่อเสือ แก้เคล็ดเรื่องชวนวิวาท หรือไม่สงบสุขในครอบครัว"
                    Else
                        LabelCabYiThiSwy2.Text &= "แก้เคล็ดเรื่องชวนวิวาท หรือไม่สงบสุขในครอบครัว"
                    End If
                Case "ฮกแช"
                    ' With ไท้ส่วย first, this appends only "ส่งเสริมความรุ่งเรือง", which matches
                    ' the example given for the ไท้ส่วย Case.
                    If InStr(LabelCabYiThiSwy2.Text, "ไท้ส่วยเอี้ย") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้ไท้ส่วยเอี้ย ส่งเสริมความรุ่งเรือง"
                    Else
                        LabelCabYiThiSwy2.Text &= "ส่งเสริมความรุ่งเรือง"
                    End If
                Case "เทียนเก้า"
                    ' "เจ้าแม่กวนอิม" is found inside the longer first-line wording of ไท้อิม or
                    ' แป่ฮู้, because InStr looks for a substring.
                    If InStr(LabelCabYiThiSwy2.Text, "เจ้าแม่กวนอิม") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้ขอพรจากเจ้าแม่กวนอิม แก้เรื่องเจ็บตัว เจ็บใจ"
                    Else
                        LabelCabYiThiSwy2.Text &= "แก้เรื่องเจ็บตัว เจ็บใจ"
                    End If
                Case "แป่ฮู้"
                    ' A name that matches none of these Cases still leaves "และ" appended after
                    ' the line break, with nothing after it.
                    If InStr(LabelCabYiThiSwy2.Text, "เจ้าแม่กวนอิม") = 0 Then
                        LabelCabYiThiSwy2.Text &= "ไหว้ขอความเมตตาจากเจ้าแม่กวนอิม แก้ทุกขเวทนา"
                    Else
                        LabelCabYiThiSwy2.Text &= "แก้ทุกขเวทนา"
                    End If

            End Select
        End If

    End Sub
End Class
