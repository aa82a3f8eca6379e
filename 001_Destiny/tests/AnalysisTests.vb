Imports System.Reflection

' The analysis of a computed chart: กำลัง 5 ธาตุ from the value-adjust panel's boxes, the
' thermometer, the favourable-element text, the month window of the calendar file, the transit
' counts, and the analysis tabs as ButtonToHoroscope fills them. Needs RUN_FOLDER (run.sh).
Public Class AnalysisTests

    Public Sub New()
        Directory.SetCurrentDirectory(Environment.GetEnvironmentVariable("RUN_FOLDER"))
    End Sub

    ' Shows the form and computes a birth chart (ชาย 15 ม.ค. 2527 09.00) as a user would.
    Private Shared Function Open() As FormDestiny
        Dim f As FormDestiny = Started()
        Compute(f, "15", "มกราคม", "2527", 5, True)
        Return f
    End Function

    Private Shared Sub Compute(f As FormDestiny, day As String, month As String, year As String, slot As Integer, male As Boolean)
        If f.PanelDestinyDisplay.Visible Then f.ButtonToInputHoroscope.PerformClick()
        Enter(f, day, month, year, slot, "9", male)
        f.ButtonToHoroscope.PerformClick()
    End Sub

    ' Pillars as "upper/lower" for hour, day, month, year; then the power count runs.
    Private Shared Sub Chart(f As FormDestiny, tt As String, dd As String, mm As String, yy As String)
        Dim p() As String = (tt & "/" & dd & "/" & mm & "/" & yy).Split("/"c)
        f.LabelRaSriTTBon.Text = p(0) : f.LabelRaSriTTLang.Text = p(1)
        f.LabelRaSriDDBon.Text = p(2) : f.LabelRaSriDDLang.Text = p(3)
        f.LabelRaSriMMBon.Text = p(4) : f.LabelRaSriMMLang.Text = p(5)
        f.LabelRaSriYYBon.Text = p(6) : f.LabelRaSriYYLang.Text = p(7)
        f.Power5Elements()
    End Sub

    ' The pentagon, from the day element on around the generating cycle.
    Private Shared Function Powers(f As FormDestiny) As String
        Return String.Join(",", f.Label5e1.Text, f.Label5e2.Text, f.Label5e3.Text, f.Label5e4.Text, f.Label5e5.Text)
    End Function

    ' Warm month /3 with water: no table applies. Day 丙 (fire): fire 1, earth 4, gold 0, water 1,
    ' wood 3 (month sign counts 2) of 9. Cold month /12 without fire: table 4 multiplies 7/ /9 by
    ' 1.25, 8/ /10 by 1.3, 9/ /12 by 1.4: gold 5.1, water 4.2, wood 0, fire 0, earth 2 of 11.3.
    ' With 7 columns and neutral boxes the three transit pillars add one unit per sign.
    <Fact>
    Public Sub PowerCountsTheColumnsWeightedByThePanel()
        Using f As FormDestiny = Open()
            Chart(f, "6/5", "3/1", "1/3", "5/11")
            Assert.Equal("11,44,0,11,33", Powers(f))
            Chart(f, "5/8", "8/10", "9/12", "7/9")
            Assert.Equal("45,37,0,0,18", Powers(f))

            For Each c As Control In f.PanelValueAdj.Controls
                If TypeOf c Is TextBox Then c.Text = "1"
            Next
            f.LabelCurrentRasriWaiJornBon.Text = "7" : f.LabelCurrentRasriWaiJornLang.Text = "9"
            Dim count() As Integer = {4, 0, 1, 3, 1}
            For Each s As String In {f.LabelCurrentRasriWaiJornBon.Text, f.LabelEventRasriYYJornBon.Text, f.LabelEventRasriMMJornBon.Text}
                count(CInt(Utils.Element(s, "BON"))) += 1
            Next
            For Each s As String In {f.LabelCurrentRasriWaiJornLang.Text, f.LabelEventRasriYYJornLang.Text, f.LabelEventRasriMMJornLang.Text}
                count(CInt(Utils.Element(s, "LANG"))) += 1
            Next
            Dim expected As String = ""
            For Each e As Integer In {4, 0, 1, 2, 3}
                expected &= IIf(e = 4, "", ",").ToString & Math.Round(count(e) * 100 / 15)
            Next
            f.RadioButtonCalcRowPower7.Checked = True
            Chart(f, "6/5", "3/1", "1/3", "5/11")
            Assert.Equal(expected, Powers(f))
            f.RadioButtonCalcRowPower4.Checked = True
            Chart(f, "6/5", "3/1", "1/3", "5/11")
            Assert.Equal("11,44,0,11,33", Powers(f))
        End Using
    End Sub

    ' Warm points 3.15 against cold 0.66 (ratio 4.77); cold 4.65 against warm 0.9 (5.17).
    <Fact>
    Public Sub ThermometerAndWeightFollowTheResultBoxes()
        Using f As FormDestiny = Open()
            Chart(f, "6/5", "3/1", "1/3", "5/11")
            Assert.Equal("กลุ่มร้อน", f.LabelThermometerTotal.Text)
            Assert.Equal("- กลุ่มร้อน  83%", f.LabelThermometerPercent1.Text)
            Assert.Equal("- กลุ่มเย็น  17%", f.LabelThermometerPercent2.Text)
            Assert.Equal("ร้อยละ44", f.LabelDiThi2.Text)
            Assert.Equal("ร้อยละ56", f.LabelBriWar2.Text)
            f.TextBoxValueWarm1.Text = "4.5"
            Chart(f, "6/5", "3/1", "1/3", "5/11")
            Assert.Equal("ร้อนมาก", f.LabelThermometerTotal.Text)
            f.TextBoxValueWarm1.Text = "6" : f.TextBoxValueWarm2.Text = "5"
            Chart(f, "6/5", "3/1", "1/3", "5/11")
            Assert.Equal("สมดุล", f.LabelThermometerTotal.Text)

            Chart(f, "3/8", "8/10", "9/12", "7/9")
            Assert.Equal("เย็นมาก", f.LabelThermometerTotal.Text)
            f.TextBoxValueCold1.Text = "6"
            Chart(f, "3/8", "8/10", "9/12", "7/9")
            Assert.Equal("กลุ่มเย็น", f.LabelThermometerTotal.Text)
        End Using
    End Sub

    ' A weak ดิถี is left open for the closing to name its group; a strong one names the
    ' บริวาร elements; a cold month without fire gets fire added before the bracket.
    <Fact>
    Public Sub FavourableElementTextIsClosed()
        Using f As FormDestiny = Open()
            Chart(f, "6/5", "3/1", "1/3", "5/11")
            Assert.Equal("ดิถีค่อนข้างอ่อน (ธาตุให้คุณ คือ ธาตุในกลุ่มดิถี)", f.LabelAnalyzeDestiny.Text)
            Chart(f, "3/8", "8/10", "9/12", "7/9")
            Assert.Equal("ดิถีค่อนข้างแข็ง (ธาตุให้คุณ คือ น้ำ, ไม้, ไฟ)", f.LabelAnalyzeDestiny.Text)
            Chart(f, "5/8", "8/10", "9/12", "7/9")
            Assert.Equal("ดิถีค่อนข้างแข็ง (ธาตุให้คุณ คือ น้ำ, ไม้, ไฟ, ธาตุให้คุณ คือ ไฟ)", f.LabelAnalyzeDestiny.Text)
        End Using
    End Sub

    ' The calendar file's terms: 2026-12-07 09:53, 2027-01-05 21:10, 2027-02-04 08:46.
    <Theory>
    <InlineData("2569", "12", "31", "2026-12-07", "2027-01-05")>
    <InlineData("2570", "1", "4", "2026-12-07", "2027-01-05")>
    <InlineData("2570", "1", "5", "2027-01-05", "2027-02-04")>
    Public Sub ShowFestivalAcrossTheYearEnd(year As String, month As String, day As String, start As String, [next] As String)
        Using f As New FormDestiny()
            f.ShowFestival(year, month, day)
            Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
            Assert.Equal(CDate(start), CDate(GetType(FormDestiny).GetField("_MonthBirthLargeFestival", flags).GetValue(f)))
            Assert.Equal(CDate([next]), CDate(GetType(FormDestiny).GetField("_NextMonthBirthLargeFestival", flags).GetValue(f)))
        End Using
    End Sub

    <Fact>
    Public Sub AmountsCountPartnersClashesAndTrinities()
        Using f As New FormDestiny()
            Dim bon() As Label = {f.LabelRaSriYYBon, f.LabelRaSriMMBon, f.LabelRaSriDDBon, f.LabelRaSriTTBon, f.LabelRaSriLNBon, f.LabelRaSriPTBon, f.LabelRaSriLSBon}
            Dim lang() As Label = {f.LabelRaSriYYLang, f.LabelRaSriMMLang, f.LabelRaSriDDLang, f.LabelRaSriTTLang, f.LabelRaSriLNLang, f.LabelRaSriPTLang, f.LabelRaSriLSLang}
            Dim b() As String = {"1", "6", "6", "2", "3", "4", "6"}
            Dim l() As String = {"1", "7", "7", "2", "2", "5", "9"}
            For i As Integer = 0 To 6
                bon(i).Text = b(i) : lang(i).Text = l(i)
            Next
            f.LabelRaSriLNJornBon.Text = "6" : f.LabelCurrentRasriWaiJornBon.Text = "6"
            f.LabelRaSriLNJornLang.Text = "8" : f.LabelCurrentRasriWaiJornLang.Text = "9"
            ' 甲 "1" pairs with 己 "6"; ชวด "1" clashes มะเมีย "7", whose partner is มะแม "8".
            Assert.Equal(3, f.AmountRasriBonDuangPakey("1"))
            Assert.Equal(3, f.AmountRasriMMBonJornPakey("1", "6", "บน"))
            Assert.Equal(2, f.AmountRasriMMBonJornPakey("1", "6", "ล่าง"))
            Assert.Equal(4, f.AmountRasriYYBonJornPakey("1", "ล่าง"))
            Assert.Equal(2, f.AmountRasriMMLangChongDuang("1"))
            Assert.Equal(1, f.AmountRasriYearJornLangPakeyChong("1", "8"))
            Assert.Equal(0, f.AmountRasriYearJornLangPakeyChong("1", "2"))
            Assert.Equal(1, f.AmountRasriLNJornLangPakeyChong("1"))
            Assert.Equal(2, f.AmountRasriMMLangJornTriPakey("5", "1", "ล่าง"))
            Assert.Equal(1, f.AmountRasriMMLangJornTriPakey("5", "1", "บน"))
            Assert.Equal(2, f.HongTaeTub("3", "7", "3", "7"))
            Assert.Equal(1, f.HongTaeTub("3", "7", "3", "1"))
        End Using
    End Sub

    Private Shared Function Texts(c As Control) As String
        Dim s As String = ""
        For Each k As Control In c.Controls
            If TypeOf k Is Label Then s &= k.Text & vbLf
            s &= Texts(k)
        Next
        Return s
    End Function

    ' Each analysis tab shows what the chart computes: a second birth (หญิง 4 ส.ค. 2543 13.00)
    ' changes its text.
    <Theory>
    <InlineData("วิเคราะห์ดวง")>
    <InlineData("พยากรณ์ดวง")>
    <InlineData("เกณฑ์โหราศาสตร์")>
    <InlineData("ทำนายเฉี่ยงแซ")>
    <InlineData("สุขภาพ")>
    <InlineData("หลักเกณฑ์เพิ่มเติม")>
    Public Sub AnalysisTabShowsTheChart(tab As String)
        Using f As FormDestiny = Open()
            Dim page As TabPage = Nothing
            For Each p As TabPage In f.TabControlMainDestinyDisplay.TabPages
                If p.Text = tab Then page = p
            Next
            Dim first As String = Texts(page)
            Compute(f, "4", "สิงหาคม", "2543", 7, False)
            Assert.NotEqual(first, Texts(page))
        End Using
    End Sub

End Class
