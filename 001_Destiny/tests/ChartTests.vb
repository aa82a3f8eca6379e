' Computing and showing the chart, the chart view, the floating window, memo lines and events.
Public Class ChartTests
    Implements IDisposable

    ''' <summary>
    ''' Started() is a shared helper that is not shown here. xUnit builds a new instance of this
    ''' class for each test, so every test gets its own form, and Dispose frees it afterwards.
    ''' </summary>
    Private ReadOnly Form As FormDestiny = Started()

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ' The first chart of the known charts: male, 15 January 2530, 11.00, conception 9.
    Private Sub Compute()
        ' Day, Thai month name, Buddhist year 2530, slot 6, conception "9", male, as given in the
        ' summary above; the click then moves the form from input to the chart view.
        Enter(Form, "15", "มกราคม", "2530", 6, "9", True)
        Form.ButtonToHoroscope.PerformClick()
    End Sub

    ' The grey of a picture: each placeholder image of a list has a grey of its own.
    Private Shared Function Grey(image As Image) As Color
        ' Reads one pixel at (5, 5), so the image must be a Bitmap at least six pixels square, or
        ' the cast or the read throws. Equal colours mean the same list image was assigned.
        Return CType(image, Bitmap).GetPixel(5, 5)
    End Function

    ''' <summary>
    ''' If no page has this text, the selection stays as it was. If several match, the last one
    ''' wins.
    ''' </summary>
    Private Sub SelectTab(text As String)
        For Each page As TabPage In Form.TabControlDisplayDestiny.TabPages
            If page.Text = text Then Form.TabControlDisplayDestiny.SelectedTab = page
        Next
    End Sub

    <Fact>
    Public Sub ComputesAndShowsTheChartFromClassicInput()
        Compute()
        Assert.True(Form.PanelDestinyDisplay.Visible And Not Form.PanelInput.Visible)
        ' The tail of the heading is the four pillars of this fixed birth as upper/lower pairs.
        Assert.EndsWith("(3/3)(8/2)(1/1)(7/7)", Form.LabelToHoroscope1.Text)
        Assert.Contains(" อายุ " & Form.LabelAge.Text & " ปี (นับจีน)", Form.LabelToHoroscope2.Text)
        Assert.Equal(Grey(Form.ImageListO.Images(3)), Grey(Form.PictureBoxRasriYYBon.Image))
        Assert.Equal(Grey(Form.ImageListB.Images(11)), Grey(Form.PictureBoxRasriLNLang.Image))
        Assert.Equal(Form.ComboBoxDisplayFont.Text, Form.LabelDisplayMonth_DayJorn.Text)
        Assert.StartsWith("ชี่ (ปราณ)", Form.LabelBreath1.Text)
        Assert.NotEqual("", Form.LabelBreath2.Text)
        Assert.Equal("9", Form.LabelRaSriWaiJornBon1.Text)

        ' The code glyphs are the second run of each image list.
        Form.ButtonToInputHoroscope.PerformClick()
        ' Font index 1 switches the sign pictures to the second run of each list. The expected
        ' indices below add 11 for ImageListO and 13 for ImageListB, so the same sign falls in its
        ' second-run image.
        Form.ComboBoxDisplayFont.SelectedIndex = 1
        Form.ButtonToHoroscope.PerformClick()
        Assert.Equal(Grey(Form.ImageListO.Images(3 + 11)), Grey(Form.PictureBoxRasriYYBon.Image))
        Assert.Equal(Grey(Form.ImageListB.Images(11 + 13)), Grey(Form.PictureBoxRasriLNLang.Image))
    End Sub

    <Fact>
    Public Sub ComputesFromTheTouchPadInChristianEra()
        ' The era and mode clicks come first, so the touch boxes are read as a Christian-era date.
        Click(Form.RadioButtonYearKH)
        Click(Form.LabelRichMode)
        Form.TextBoxDayTouch.Text = "20"
        Form.TextBoxMonthTouch.Text = "8"
        Form.TextBoxYearTouch.Text = "1990"
        Form.TextBoxTimeTouch.Text = "7"
        Form.TextBoxConceptionTouch.Text = "9"
        Form.ButtonGenderGirl.PerformClick()
        Form.ButtonToHoroscope.PerformClick()
        Assert.EndsWith("(7/7)(1/9)(4/6)(1/5)", Form.LabelToHoroscope1.Text)
        Assert.Equal("หญิง", Form.LabelGender.Text)
        ' The input goes back to the era it was entered in.
        Assert.Equal({"1990", "August"}, {Form.ComboBoxBirthYear.Text, Form.ComboBoxBirthMonth.Text})
    End Sub

    <Fact>
    Public Sub ChartViewPanelsTabsAndBackToInput()
        Compute()
        ' Showing all panels disables the button until a panel is closed again.
        Form.ButtonDestinyDisplayAll.PerformClick()
        Assert.True(Form.PanelDestinyDisplay5.Visible And Form.PanelDestinyDisplay7.Visible)
        Assert.False(Form.ButtonDestinyDisplayAll.Enabled)
        ' Clicking a panel reveals its close picture. Closing the panel hides it and re-enables
        ' show-all, which then brings a closed panel back.
        Click(Form.PanelDestinyDisplay3)
        Assert.True(Form.PictureBoxDestinyDisplay3Close.Visible)
        Click(Form.PictureBoxDestinyDisplay3Close)
        Assert.False(Form.PanelDestinyDisplay3.Visible)
        Assert.True(Form.ButtonDestinyDisplayAll.Enabled)
        Form.ButtonDestinyDisplayAll.PerformClick()
        Click(Form.PictureBoxDestinyDisplay2Close)
        Form.ButtonDestinyDisplayAll.PerformClick()
        Assert.True(Form.PanelDestinyDisplay2.Visible)

        ' Selecting the restart tab acts like the back button and returns to input.
        SelectTab("เริ่มใหม่")
        Assert.True(Form.PanelInput.Visible And Not Form.PanelDestinyDisplay.Visible)
        Form.ButtonToHoroscope.PerformClick()
        Form.ButtonToInputHoroscope.PerformClick()
        Assert.True(Form.PanelInput.Visible)
        ' Going back to input after a chart leaves the memo disabled.
        Assert.False(Form.TextBoxMemo.Enabled)
    End Sub

    <Fact>
    Public Sub FloatingWindowShowsReopensAndHides()
        Compute()
        ' The project's default instance, the same floating window the main form shows and hides.
        Dim floating As FormDisplayDestiny = My.MyProject.Forms.FormDisplayDestiny
        ' The floating window hides while the input view is open. It reappears on the next chart
        ' because the show flag stays set until its own close picture is clicked.
        Click(Form.PictureBoxElementRasriMMLang)
        Assert.True(floating.Visible)
        SelectTab("เริ่มใหม่")
        Assert.False(floating.Visible)
        Form.ButtonToHoroscope.PerformClick()
        Assert.True(floating.Visible)
        SelectTab("ดวงจีน")
        Assert.True(floating.Visible)
        Click(floating.PictureBoxDisplayDestinyClose)
        Assert.False(floating.Visible)
        Assert.False(Form._ShowFormDisplayDestiny)
    End Sub

    <Fact>
    Public Sub PakeyButtonsAddTheirMemoLines()
        Compute()
        ' Memo lines carry the current Buddhist year, which is the Christian year plus 543.
        Dim year As String = (Now.Year + 543).ToString
        Click(Form.ButtonPakeyYY)
        Click(Form.ButtonPakeyLNJorn)
        ' Splitting on CRLF or LF keeps the check independent of the line ending the memo uses.
        Dim lines As String() = Form.TextBoxMemo.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Assert.Equal("พ.ศ. " & year & " ... รับเหรียญ 8/12 ภาคีปีเกิด", lines(0))
        ' The ascendant-transit line is built with Pakey from the live labels, so it follows
        ' whatever transit the chart holds.
        Assert.Equal("พ.ศ. " & year & " ... รับเหรียญ " & Pakey("บน", Form.LabelRaSriLNJornBon.Text) & "/" & Pakey("ล่าง", Form.LabelRaSriLNJornLang.Text) & " ภาคีลัคนาจร", lines(1))
    End Sub

    <Fact>
    Public Sub EventSpinnersStepTheYearAndMonth()
        Compute()
        Dim year As Integer = CInt(Form.LabelEventYear.Text)
        Dim age As Integer = CInt(Form.LabelEventAge.Text)
        Dim yy As String = Form.LabelEventRasriYYJornBon.Text & "/" & Form.LabelEventRasriYYJornLang.Text
        ' One year forward raises the shown age by one and steps the year transit one place on
        ' both the upper and lower cycles.
        Form.NumericUpDownYearEvent.Value = year + 1
        Assert.Equal({(year + 1).ToString, (age + 1).ToString}, {Form.LabelEventYear.Text, Form.LabelEventAge.Text})
        Assert.Equal(RaSriBonIncrease(Split(yy, "/")(0), 1) & "/" & RaSriLangIncrease(Split(yy, "/")(1), 1),
                     Form.LabelEventRasriYYJornBon.Text & "/" & Form.LabelEventRasriYYJornLang.Text)
        ' The ascendant transit is the compute-time rule for the new age, and stepping back
        ' returns to the start.
        Assert.Equal(RaSriBonDecrease(Form.LabelRaSriLNBon.Text, age) & "/" & RaSriLangDecrease(Form.LabelRaSriLNLang.Text, age),
                     Form.LabelEventRasriLNJornBon.Text & "/" & Form.LabelEventRasriLNJornLang.Text)
        ' The ascendant transit is the birth ascendant stepped back by one less than the age. For
        ' example, an age of 40 steps it back 39 places, and stepping the year back restores that.
        Form.NumericUpDownYearEvent.Value = year
        Assert.Equal(RaSriBonDecrease(Form.LabelRaSriLNBon.Text, age - 1) & "/" & RaSriLangDecrease(Form.LabelRaSriLNLang.Text, age - 1),
                     Form.LabelEventRasriLNJornBon.Text & "/" & Form.LabelEventRasriLNJornLang.Text)
        ' The month transit is read against next year's year transit, so the year is set before
        ' the month.
        Form.NumericUpDownYearEvent.Value = year + 1
        ' March is the month of the rabbit, 4.
        Form.NumericUpDownMonthEvent.Value = 3
        Assert.Equal("4", Form.LabelEventRasriMMJornLang.Text)
        ' The month lower is fixed at 4 for March, and the upper is derived from the year transit
        ' upper.
        Assert.Equal(RaSriMMBon(Form.LabelEventRasriYYJornBon.Text, "4"), Form.LabelEventRasriMMJornBon.Text)
        ' The memo is cleared so the appended line can be compared whole.
        Form.TextBoxMemo.Text = ""
        Click(Form.ButtonMonthJornMemo)
        ' The expected text keeps the double spaces and the trailing space the memo button writes.
        Assert.Equal("พ.ศ. " & (year + 1) & "  อายุจีน " & (age + 1) & " ปี  เดือนจร รหัส " & Form.LabelEventRasriMMJornBon.Text & "/4 ... เหตุการณ์ ", Form.TextBoxMemo.Text)
    End Sub
End Class
