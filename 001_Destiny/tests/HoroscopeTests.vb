' CashToHoroscope on known charts, read back from the labels it writes (Bon/Lang pairs).
Public Class HoroscopeTests
    Implements IDisposable

    Private ReadOnly Form As FormDestiny

    ''' <summary>
    ''' Unlike the other test classes, this one builds its own FormDestiny instead of calling
    ''' Started, so the form is never shown and the run folder is not cleaned; only the working
    ''' directory moves to RUN_FOLDER first.
    ''' </summary>
    Public Sub New()
        Directory.SetCurrentDirectory(Environment.GetEnvironmentVariable("RUN_FOLDER"))
        Form = New FormDestiny()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Joins the Bon and Lang label texts, searching all nested controls: Pair("PT") reads
    ''' LabelRaSriPTBon and LabelRaSriPTLang, Pair("WaiJorn", "1") reads LabelRaSriWaiJornBon1. A
    ''' name with no match makes the (0) index throw.
    ''' </summary>
    Private Function Pair(pillar As String, Optional n As String = "", Optional prefix As String = "LabelRaSri") As String
        Return Form.Controls.Find(prefix & pillar & "Bon" & n, True)(0).Text & "/" & Form.Controls.Find(prefix & pillar & "Lang" & n, True)(0).Text
    End Function

    ''' <summary>
    ''' Each row gives gender, day, month number, Buddhist-era year, hour and conception, then the
    ''' expected code label, the PT, LN and LS pairs, the luck start age and the first three luck
    ''' pillars.
    ''' </summary>
    <Theory>
    <InlineData("ชาย", "15", "1", "2530", "11", "9", "(3/3)(8/2)(1/1)(7/7)", "9/5", "5/11", "3/9", "8", "9/3 10/4 1/5")>
    <InlineData("หญิง", "20", "8", "2533", "07", "9", "(7/7)(1/9)(4/6)(1/5)", "2/12", "8/6", "6/2", "5", "10/8 9/7 8/6")>
    <InlineData("ชาย", "3", "2", "2543", "23", "9", "(6/4)(4/2)(9/5)(7/1)", "5/5", "5/5", "3/3", "11", "3/1 2/12 1/11")>
    <InlineData("หญิง", "4", "2", "2567", "15", "7", "(10/4)(2/2)(5/11)(7/9)", "5/7", "7/9", "9/11", "2", "3/3 4/4 5/5")>
    Public Sub ComputesTheWholeChart(gender As String, d As String, m As String, y As String, hh As String, conception As String,
                                     code As String, pt As String, ln As String, ls As String, start As String, luck As String)
        Form.CashToHoroscope(gender, d, m, y, hh, "00", conception, "YES")
        Assert.Equal(code, Form.LabelCodeRaSri.Text)
        Assert.Equal(pt, Pair("PT"))
        Assert.Equal(ln, Pair("LN"))
        Assert.Equal(ls, Pair("LS"))
        Assert.Equal(start, Form.LabelStartWaiJorn.Text)
        Assert.Equal((CInt(start) + 95).ToString, Form.LabelStartWaiJorn95.Text)
        ' Luck pillars step one stem and one branch at a time, forward in the first row (9/3,
        ' 10/4, 1/5) and backward in the second (10/8, 9/7, 8/6).
        Assert.Equal(luck, Pair("WaiJorn", "1") & " " & Pair("WaiJorn", "2") & " " & Pair("WaiJorn", "3"))
        Assert.Equal(gender, Form.LabelGender.Text)
    End Sub

    <Fact>
    Public Sub AgeCurrentLuckAndYearTableFollowTheChineseYear()
        Form.CashToHoroscope("ชาย", "15", "1", "2530", "11", "00", "9", "YES")
        Dim yearNow As Integer = Now.Year - If(Now.Month = 1, 1, 0)
        ' This January 2530 birth counts under 1986, so with yearNow 2024 the age is 2024 - 1986 +
        ' 1 = 39.
        Dim age As Integer = yearNow - 1986 + 1
        Assert.Equal(age.ToString, Form.LabelAge.Text)
        Assert.Equal((yearNow + 543).ToString, Form.LabelYearJorn.Text)
        ' Luck pillar n covers ages 8 + 10(n-1) .. 17 + 10(n-1), stepping forward from 8/2.
        Dim n As Integer = (age - 8) \ 10 + 1
        ' With age 39, n = (39 - 8) \ 10 + 1 = 4, giving stem (7 + 4) Mod 10 + 1 = 2 and branch (1
        ' + 4) Mod 12 + 1 = 6, so 2/6.
        Assert.Equal(((7 + n) Mod 10 + 1) & "/" & ((1 + n) Mod 12 + 1), Pair("WaiJorn", "", "LabelCurrentRasri"))
        Assert.Equal((8 + 10 * (n - 1)).ToString, Form.LabelCurrentWaiJorn.Text)
        ' The ascendant transit steps back age - 1 from 5/11.
        Assert.Equal(RaSriBonDecrease("5", age - 1) & "/" & RaSriLangDecrease("11", age - 1), Pair("LNJorn"))
        Assert.Equal((yearNow - 5 + 543).ToString, Form.LabelYearJorn1.Text)
        Assert.Equal((age - 5).ToString, Form.LabelYearJornAge1.Text)
        Assert.Equal((age + 9).ToString, Form.LabelYearJornAge15.Text)
        Assert.Equal("เพศ ชาย", Form.LabelToHoroscope2.Text)
    End Sub

    ' The year turns at the start of spring (4 Feb 2024 15:27 Thai time), the day at 23.00.
    <Theory>
    <InlineData("4", "2", "2567", "15", "10/4", "5/11")>
    <InlineData("4", "2", "2567", "17", "1/5", "5/11")>
    <InlineData("3", "2", "2543", "21", "6/4", "8/4")>
    <InlineData("3", "2", "2543", "23", "6/4", "9/5")>
    Public Sub YearAndDayBoundaries(d As String, m As String, y As String, hh As String, year As String, day As String)
        Form.CashToHoroscope("หญิง", d, m, y, hh, "00", "9", "YES")
        Assert.Equal(year, Pair("YY"))
        Assert.Equal(day, Pair("DD"))
    End Sub

    <Fact>
    Public Sub NoModeWritesOnlyTheFourPillars()
        Form.CashToHoroscope("ชาย", "15", "6", "2568", "12", "00", "9", "NO")
        Assert.Equal("9/7", Pair("MM"))
        Assert.Equal("2/4", Pair("DD"))
        ' 15 January 2568 is before spring, so its year pillar 1/5 matches the 17.00 row of 4
        ' February 2567.
        Form.CashToHoroscope("ชาย", "15", "1", "2568", "12", "00", "9", "NO")
        Assert.Equal("1/5", Pair("YY"))
        Assert.Equal("4/2", Pair("MM"))
        Assert.Equal("1/9", Pair("DD"))
        Assert.Equal("0/0", Pair("LN"))
        Assert.Equal("0", Form.LabelAge.Text)
    End Sub
End Class
