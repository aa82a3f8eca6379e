Imports System.Reflection

' The input screen: start-up presets, settings file, Classic and touch-pad entry, display
' options, the CPU-ID message and closing.
Public Class InputTests
    Implements IDisposable

    ''' <summary>
    ''' The backslashes are part of one file name in the run folder, the kind of file Started(True)
    ''' deletes before each test.
    ''' </summary>
    Const Ini As String = "C:\RALSAVOOffice\RALSAVODestiny.INI"
    Private ReadOnly Form As FormDestiny = Started()

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ' Raises a protected event method (OnKeyPress, OnLeave) as typing or leaving a field does.
    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        ' The event args object is passed through, so after a key press the caller can read
        ' whether the form's handler set Handled.
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' Reads a private instance field of the form by name; GetField gives Nothing for an unknown
    ''' name, so a wrong name fails on GetValue.
    ''' </summary>
    Private Function Field(name As String) As Object
        Return GetType(FormDestiny).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form)
    End Function

    Private Sub Touch(digits As String)
        Dim pad() As Button = {Form.ButtonNumber0, Form.ButtonNumber1, Form.ButtonNumber2, Form.ButtonNumber3, Form.ButtonNumber4,
                               Form.ButtonNumber5, Form.ButtonNumber6, Form.ButtonNumber7, Form.ButtonNumber8, Form.ButtonNumber9}
        For Each d As Char In digits
            ' A digit's character code minus 48 is its index on the pad; any other character would
            ' fall outside the array.
            pad(AscW(d) - 48).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub StartsAtTodayWithTheCalendarYears()
        Dim t As Date = Now
        Dim months() As String = {"มกราคม", "กุมภาพันธ์", "มีนาคม", "เมษายน", "พฤษภาคม", "มิถุนายน", "กรกฎาคม", "สิงหาคม", "กันยายน", "ตุลาคม", "พฤศจิกายน", "ธันวาคม"}
        Assert.Equal({t.Day.ToString, months(t.Month - 1), (t.Year + 543).ToString, "9"},
                     {Form.ComboBoxBirthDay.Text, Form.ComboBoxBirthMonth.Text, Form.ComboBoxBirthYear.Text, Form.ComboBoxBirthConception.Text})
        ' Hours 3 and 4 give slot 2, the "03.00 - 04.59 น." item; hour 23 gives 12, the last of
        ' the 13 items.
        Assert.Equal(If(t.Hour = 23, 12, (t.Hour + 1) \ 2), Form.ComboBoxBirthTime.SelectedIndex)
        Assert.Equal(months, Form.ComboBoxBirthMonth.Items.Cast(Of String))
        Assert.Equal(13, Form.ComboBoxBirthTime.Items.Count)
        Assert.Equal("03.00 - 04.59 น.", Form.ComboBoxBirthTime.Items(2))
        ' 199 Buddhist-era years, 2444 to 2642, the same bounds the event-year box gets; they are
        ' 1901 to 2099 in the Christian era.
        Assert.Equal(Enumerable.Range(2444, 199).Select(Function(y) y.ToString), Form.ComboBoxBirthYear.Items.Cast(Of String))
        Assert.Equal({2444D, 2642D}, {Form.NumericUpDownYearEvent.Minimum, Form.NumericUpDownYearEvent.Maximum})
    End Sub

    ' Settings: saved as 8 lines, applied by the next start, deleted; unticking an analysis option
    ' asks first and Cancel keeps the tick.
    <Fact>
    Public Sub SettingsAreSavedAppliedAtTheNextStartAndDeleted()
        Form.RadioButtonSetRichMode.Checked = True
        Form.RadioButtonSetDisplay2.Checked = True
        Form.RadioButtonSetLayout2.Checked = True
        Form.RadioButtonSetQuickPrint2.Checked = True
        Form.ComboBoxTabControlMainDestinyDisplayOpenTab.Text = "สุขภาพ"
        ' Set through the property rather than a click, so no question is asked for this option.
        Form.CheckBoxOptionPrintAnalyze2.Checked = False
        ' Answer has to be armed before the click, because the modal message box keeps Click from
        ' returning until the timer closes it.
        Answer(DialogResult.Cancel)
        Click(Form.CheckBoxOptionPrintAnalyze3)
        Assert.StartsWith("ออฟชั่นเฉพาะรุ่นโปร", Said)
        Assert.True(Form.CheckBoxOptionPrintAnalyze3.Checked)
        Answer(DialogResult.OK)
        Click(Form.ButtonDestinyCustomizeSave)
        ' Eight lines: the chosen mode, display, layout and quick print, the text of the opening
        ' tab, then Yes/No/Yes for the three analysis options.
        Assert.Equal({"RichMode", "Code", "Vertical", "Form2", "สุขภาพ", "Yes", "No", "Yes"}, File.ReadAllLines(Ini))

        ' The next start of the program.
        Form.Dispose()
        ' Started(False) skips the clean-up, so the settings file written above is still there for
        ' the new form's Load to apply.
        Using f As FormDestiny = Started(False)
            Pump(300)
            Assert.True(f.PanelRichMode.Visible And Not f.PanelClassicMode.Visible)
            Assert.Equal(f.ComboBoxBirthDay.Text, f.TextBoxDayTouch.Text)
            Assert.Equal(1, f.ComboBoxDisplayFont.SelectedIndex)
            Assert.True(f.RadioButtonDisplay2.Checked And f.RadioButtonSetLayout2.Checked And f.RadioButtonSetQuickPrint2.Checked)
            Assert.Equal("Form2", GetType(FormDestiny).GetField("_QuickPrint", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
            ' The saved tab text "สุขภาพ" opens tab index 5 of the chart view.
            Assert.Equal(5, f.TabControlMainDestinyDisplay.SelectedIndex)
            ' The three analysis options saved in the settings tick the matching boxes on the
            ' print side.
            Assert.Equal({True, False, True}, {f.CheckBoxPrintAnalyze1.Checked, f.CheckBoxPrintAnalyze2.Checked, f.CheckBoxPrintAnalyze3.Checked})

            Answer(DialogResult.OK)
            ' This time the question is answered OK, so unticking goes through.
            Click(f.CheckBoxOptionPrintAnalyze3)
            Assert.False(f.CheckBoxOptionPrintAnalyze3.Checked)
            Answer(DialogResult.OK)
            Click(f.ButtonDestinyCustomizeDelete)
            Assert.False(File.Exists(Ini))
        End Using
    End Sub

    <Fact>
    Public Sub RichModeTakesTheClassicFieldsAndClassicComesBack()
        ' Slot 7 is the 13.00 - 14.59 range, shown in the touch field as "13-14.59 น.", and the
        ' month is carried over as its number, 12.
        Enter(Form, "5", "ธันวาคม", "2543", 7, "7", False)
        Click(Form.LabelRichMode)
        Assert.True(Form.PanelRichMode.Visible And Not Form.PanelClassicMode.Visible And Form.LabelRichMode.Font.Bold)
        Assert.Equal({"5", "12", "2543", "13-14.59 น.", "7", "หญิง"},
                     {Form.TextBoxDayTouch.Text, Form.TextBoxMonthTouch.Text, Form.TextBoxYearTouch.Text, Form.TextBoxTimeTouch.Text, Form.TextBoxConceptionTouch.Text, Form.TextBoxGenderTouch.Text})
        Click(Form.LabelClassicMode)
        Assert.True(Form.PanelClassicMode.Visible And Not Form.PanelRichMode.Visible And Not Form.LabelRichMode.Font.Bold)
    End Sub

    <Fact>
    Public Sub ClassicFieldsTakeDigitsOnlyAndAreNormalisedWhenLeft()
        For Each c As ComboBox In {Form.ComboBoxBirthDay, Form.ComboBoxBirthYear, Form.ComboBoxBirthConception}
            For Each k As Char In {"A"c, " "c, "5"c, ChrW(8)}
                Dim e As New KeyPressEventArgs(k)
                Raise(c, "OnKeyPress", e)
                ' Letters and spaces are refused; digits and backspace (character 8) pass. Month
                ' and time are not in this loop.
                Assert.Equal(Not Char.IsDigit(k) And k <> ChrW(8), e.Handled)
            Next
        Next
        ' Sets the text, raises Leave, and returns the text the form leaves behind after
        ' normalising it.
        Dim leave = Function(c As ComboBox, text As String)
                        c.Text = text
                        Raise(c, "OnLeave", EventArgs.Empty)
                        Return c.Text
                    End Function
        Assert.Equal("5", leave(Form.ComboBoxBirthDay, "05"))
        Assert.Equal("มีนาคม", leave(Form.ComboBoxBirthMonth, "03"))
        ' An hour typed on its own picks the range that holds it: 14 falls in 13.00 - 14.59.
        Assert.Equal("13.00 - 14.59 น.", leave(Form.ComboBoxBirthTime, "14"))
        Assert.Equal("7", leave(Form.ComboBoxBirthConception, "07"))
        leave(Form.ComboBoxBirthConception, "13")
        ' Conception 13 is refused by keeping the focus in the field; Focused can only be true
        ' because Started showed the form.
        Assert.True(Form.ComboBoxBirthConception.Focused)
        leave(Form.ComboBoxBirthYear, "")
        Assert.True(Form.ComboBoxBirthYear.Focused)
        Click(Form.RadioButtonYearKH)
        Assert.Equal("January", Form.ComboBoxBirthMonth.Items(0))
    End Sub

    ' A year below 2400 switches to the Christian era (KH) with English months, and back.
    <Fact>
    Public Sub EraSwitchConvertsYearsAndMonthNames()
        Form.ComboBoxBirthMonth.Text = "ธันวาคม"
        ' Below 2400 the year is read as Christian era, so the form switches to KH without a
        ' radio-button click.
        Form.ComboBoxBirthYear.Text = "2000"
        Raise(Form.ComboBoxBirthYear, "OnLeave", EventArgs.Empty)
        Assert.True(Form.RadioButtonYearKH.Checked)
        Assert.Equal({"December", "2000", "January", "1901", "2099"},
                     {Form.ComboBoxBirthMonth.Text, Form.ComboBoxBirthYear.Text, Form.ComboBoxBirthMonth.Items(0), Form.ComboBoxBirthYear.Items(0), Form.ComboBoxBirthYear.Items(198)})
        ' Going back to PH adds 543 to the year (2000 to 2543) and restores the Thai months and
        ' the list from 2444.
        Form.RadioButtonYearPH.PerformClick()
        Assert.True(Form.RadioButtonYearPH.Checked)
        Assert.Equal({"ธันวาคม", "2543", "มกราคม", "2444"},
                     {Form.ComboBoxBirthMonth.Text, Form.ComboBoxBirthYear.Text, Form.ComboBoxBirthMonth.Items(0), Form.ComboBoxBirthYear.Items(0)})
    End Sub

    ' Digits fill day, month, year, time and conception in turn, each clamped, then day again.
    <Fact>
    Public Sub TouchPadFillsTheFieldsInTurn()
        Click(Form.LabelRichMode)
        ' Each field takes its digits and is clamped: 45 days becomes 31, month 00 becomes 1, 1234
        ' becomes 2444, hour 14 picks the 13-14.59 range, and 05 ends as 7.
        Touch("45" & "00" & "1234" & "14" & "05")
        Assert.Equal({"31", "1", "2444", "13-14.59 น.", "7"},
                     {Form.TextBoxDayTouch.Text, Form.TextBoxMonthTouch.Text, Form.TextBoxYearTouch.Text, Form.TextBoxTimeTouch.Text, Form.TextBoxConceptionTouch.Text})
        Assert.Equal({"31", "มกราคม", "2444", "13.00 - 14.59 น."},
                     {Form.ComboBoxBirthDay.Text, Form.ComboBoxBirthMonth.Text, Form.ComboBoxBirthYear.Text, Form.ComboBoxBirthTime.Text})
        Assert.Equal("1", Form.LabelTouchLine.Text)

        ' Backspace drops the last digit of the day, "31" to "3"; typing 0 then completes "30" and
        ' entry moves on to the month, which Del clears.
        Form.ButtonBackspace.PerformClick()
        Assert.Equal("3", Form.TextBoxDayTouch.Text)
        Touch("0")
        Assert.Equal("30", Form.ComboBoxBirthDay.Text)
        Form.ButtonDel.PerformClick()
        Assert.Equal("", Form.TextBoxMonthTouch.Text)
        ' Month 99 is clamped to 12, December.
        Touch("99")
        Assert.Equal("ธันวาคม", Form.ComboBoxBirthMonth.Text)

        Click(Form.LabelTimeTouch)
        Assert.Equal({"4", ""}, {Form.LabelTouchLine.Text, Form.TextBoxTimeTouch.Text})
        Assert.True(Form.PictureBoxTimeTouchAction.Visible And Not Form.PictureBoxYearTouchAction.Visible)
        Assert.Equal(Color.Yellow, Form.LabelTimeTouch.BackColor)

        Form.ButtonGenderGirl.PerformClick()
        Assert.True(Form.TextBoxGenderTouch.Text = "หญิง" And Form.RadioButtonGenderFemale.Checked And Not Form.RadioButtonGenderMale.Checked)
        Form.ButtonGenderBoy.PerformClick()
        Assert.True(Form.TextBoxGenderTouch.Text = "ชาย" And Form.RadioButtonGenderMale.Checked)
    End Sub

    ' Glyph offsets, 4 or 7 power columns, and the layout read when the chart is computed.
    <Fact>
    Public Sub DisplayOptions()
        Pump(300)
        Form.ComboBoxDisplayFont.SelectedIndex = 1
        ' Display font 1 sets the private glyph offsets to 11 and 13; font 0 puts both back to 0.
        Assert.Equal({11, 13}, {CInt(Field("_DisplayFontO")), CInt(Field("_DisplayFontB"))})
        Form.ComboBoxDisplayFont.SelectedIndex = 0
        Assert.Equal({0, 0}, {CInt(Field("_DisplayFontO")), CInt(Field("_DisplayFontB"))})

        Click(Form.RadioButtonCalcRowPower7)
        Assert.True(Form.RadioButtonCalcRowPower7.Checked And Not Form.RadioButtonCalcRowPower4.Checked)
        Click(Form.RadioButtonCalcRowPower4)
        Assert.True(Form.RadioButtonCalcRowPower4.Checked And Not Form.RadioButtonCalcRowPower7.Checked)

        ' The display choice is applied only when the chart is computed: Display1 docks the chart
        ' panel left with tabs on top, Display2 docks it on top with tabs on the left.
        Form.RadioButtonDisplay1.Checked = True
        Form.ButtonToHoroscope.PerformClick()
        Assert.Equal(DockStyle.Left, Form.PanelMainDestinyDisplay.Dock)
        Assert.Equal(TabAlignment.Top, Form.TabControlMainDestinyDisplay.Alignment)
        Form.ButtonToInputHoroscope.PerformClick()
        Form.RadioButtonDisplay2.Checked = True
        Form.ButtonToHoroscope.PerformClick()
        Assert.Equal(DockStyle.Top, Form.PanelMainDestinyDisplay.Dock)
        Assert.Equal(TabAlignment.Left, Form.TabControlMainDestinyDisplay.Alignment)
    End Sub

    <Fact>
    Public Sub CpuIdMessageShowsAnEmptyId()
        Answer(DialogResult.OK)
        Click(Form.PictureBoxLeaHeaPhak)
        ' The message shows the label with nothing after it here.
        Assert.Equal("CPU ID : ", Said)
    End Sub

    <Fact>
    Public Sub CloseButtonEndsTheFormAndDeletesTheImages()
        ' Empty files are enough to check that closing deletes them.
        File.WriteAllText("C:\balance.bmp", "")
        File.WriteAllText("C:\thermometer.bmp", "")
        Form.ButtonClose.PerformClick()
        Assert.True(Form.IsDisposed)
        Assert.False(File.Exists("C:\balance.bmp") Or File.Exists("C:\thermometer.bmp"))
    End Sub

    <Fact>
    Public Sub ExitTabClosesThroughTheTimer()
        Form.ButtonToHoroscope.PerformClick()
        Form.TabControlDisplayDestiny.SelectedTab = Form.TabPageClose
        ' Choosing the close tab shows the input panel and starts TimerClose; the form is disposed
        ' only once the timer ticks, which needs the message loop pumped.
        Assert.True(Form.PanelInput.Visible And Form.TimerClose.Enabled)
        Pump(500)
        Assert.True(Form.IsDisposed)
    End Sub
End Class
