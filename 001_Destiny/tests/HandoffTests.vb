Imports System.Text

' Jobs that hand the chart on to other programs, started from the buttons of the chart view:
' the print program (forms, quick print), the Viewer (capture), the browser (online pages) and a
' second Destiny. Needs run.sh's run folder, with the print stand-in and bin/ first on PATH.
Public Class HandoffTests
    Implements IDisposable

    Private ReadOnly Form As FormDestiny = Started()

    ' ชาย 15 ม.ค. 2530 11.00 น., ปฏิสนธิ 9 (the chart of HoroscopeTests), named สมชาย.
    Public Sub New()
        Enter(Form, "15", "มกราคม", "2530", 6, "9", True)
        Form.TextBoxName.Text = "สมชาย"
        Form.ButtonToHoroscope.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ' Clicks a print button and waits for the print program to write its page into the form's folder.
    Private Function Printed(button As Control, folder As String) As String()
        Dim page As String = "Destiny/" & folder & "\/page.txt"
        File.Delete(page)
        Click(button)
        Dim t As Date = Now.AddSeconds(20)
        Do Until File.Exists(page) AndAlso File.ReadAllText(page).Contains("analysis: ") OrElse Now > t
            Pump(100)
        Loop
        Return File.ReadAllLines(page)
    End Function

    ' This test process's child whose command line holds the program's name.
    Private Shared Function Child(exe As String) As Process
        Dim pgrep As Process = Process.Start(New ProcessStartInfo("pgrep", "-P " & Process.GetCurrentProcess().Id & " -f " & exe) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim id As String = pgrep.StandardOutput.ReadLine()
        pgrep.WaitForExit()
        Return If(id Is Nothing, Nothing, Process.GetProcessById(CInt(id)))
    End Function

    <Fact>
    Public Sub PrintsFormsInPreviewAndPrintMode()
        Dim buttons As New Dictionary(Of Integer, Button) From {{1, Form.ButtonForm1}, {2, Form.ButtonForm2}, {3, Form.ButtonForm3}, {4, Form.ButtonForm4}, {6, Form.ButtonForm6}}
        ' The month transit starts at January's pillar: 丑 (2) under the stem that follows 2s + 1
        ' (five tigers) for the stem s of the year before spring.
        Dim january As String = ((((Now.Year - 5) Mod 10) * 2 + 2) Mod 10 + 2).ToString("00") & "02"
        Dim name = Encoding.Default.GetBytes("สมชาย").Select(Function(b) b.ToString)
        Form.TabControlDisplayDestiny.SelectedTab = Form.TabPagePrint
        For Each mode As String In {"preview", "print"}
            Click(If(mode = "preview", Form.Button_Preview, Form.Button_Print))
            For Each n As Integer In buttons.Keys
                Dim page() As String = Printed(buttons(n), "Form" & n)
                Assert.Equal({"PROFORM" & n, "15", "01", "2530", "11", "09", "0", If(mode = "preview", "prev", "print"), january, (Now.Year + 543).ToString, Now.Year.ToString}.Concat(name),
                             File.ReadAllLines("C:\DestinyPrint.dat"))
                Assert.Equal({"form: PROFORM" & n, "birth date: 15/01/2530", "output: " & mode, "name: สมชาย"}, {page(0), page(1), page(5), page(9)})
                Assert.False(buttons.Values.Any(Function(b) b.Enabled))
                Assert.True(Form.TimerEnablePrint.Enabled And Form.TimerEnablePrint.Interval = 8000)
                GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form.TimerEnablePrint, {EventArgs.Empty})
                Assert.True(buttons.Values.All(Function(b) b.Enabled))
            Next
        Next
        ' Analysis 1 (ดิถี/บริวาร, temperature, thermometer), the 14 relation lines and 3 change
        ' flags, the element counts with the day element, then the analysis text as bytes.
        Assert.Equal({"34", "66", "B", "H56%", "C44%", "TS0", "TS0", "F", "F", "TS0", "F", "F", "F", "TS0", "TS0", "F", "F", "TS0", "F", "F", "F", "T", "0190190100240273"}.Concat(
                     Encoding.Default.GetBytes("ดิถีอ่อน (ธาตุให้คุณ คือ ธาตุในกลุ่มดิถี)").Select(Function(b) b.ToString)),
                     File.ReadAllLines("C:\DestinyPrintAnalyze.dat"))
    End Sub

    <Fact>
    Public Sub QuickPrintPrintsForm2ThroughTheOtherProgram()
        Click(Form.Button_Preview)
        File.Move("SINSAE.EXE", "SINSAE.EXE.off")
        Try
            Dim page() As String = Printed(Form.ButtonQuickPrintx2, "Form2")
            Assert.Equal({"form: PROFORM2", "output: print", "name: สมชาย"}, {page(0), page(5), page(9)})
        Finally
            File.Move("SINSAE.EXE.off", "SINSAE.EXE")
        End Try
    End Sub

    <Fact>
    Public Sub CapturesTheChartAndOpensItInTheViewer()
        Click(Form.PanelDestinyDisplay1)
        Assert.True(Form.ButtonPrintImageDestiny.Visible)
        ' Destiny waits for the Viewer; close it from outside once it has started.
        Dim closed As Boolean = False
        Dim closer As New Threading.Thread(Sub()
                                               Dim viewer As Process = Nothing
                                               Do Until viewer IsNot Nothing
                                                   Threading.Thread.Sleep(200)
                                                   viewer = Child("Viewer.exe")
                                               Loop
                                               viewer.Kill()
                                               closed = True
                                           End Sub) With {.IsBackground = True}
        closer.Start()
        Click(Form.ButtonPrintImageDestiny)
        Dim t As Date = Now.AddSeconds(20)
        Do Until closed OrElse Now > t
            Pump(100)
        Loop
        Assert.True(closed)
        Assert.False(Form.ButtonPrintImageDestiny.Visible)
        Using image As New Bitmap("C:\RALSAVOOffice\Image.bmp")
            Assert.Equal(Form.PanelMainDestinyDisplay.ClientSize, image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub OnlineButtonsGiveTheBrowserThePageOfTheInput()
        File.Delete("browser.txt")
        Click(Form.ButtonDestinyOnline)
        Click(Form.ButtonQimenOnline)
        Dim t As Date = Now.AddSeconds(10)
        Do Until File.Exists("browser.txt") AndAlso File.ReadAllLines("browser.txt").Length = 2 OrElse Now > t
            Pump(100)
        Loop
        Assert.Equal({"https://horoscope.example/destiny/destiny.aspx?dd=15&mm=1&yyyy=2530&tt=11&conception=9&gender=ชาย&display=%E0%B9%81%E0%B8%AA%E0%B8%94%E0%B8%87%E0%B8%9C%E0%B8%A5%E0%B9%80%E0%B8%9B%E0%B9%87%E0%B8%99%E0%B8%AD%E0%B8%B1%E0%B8%81%E0%B8%A9%E0%B8%A3%E0%B8%88%E0%B8%B5%E0%B8%99",
                      "https://horoscope.example/preview/destiny/bazi.aspx?dd=15&mm=1&yyyy=2530&tt=11&conception=9&gender=ชาย"},
                     File.ReadAllLines("browser.txt"))
    End Sub

    <Fact>
    Public Sub QimenZoomButtonsKeepDestinyRunning()
        Click(Form.ButtonQmZoomin)
        Click(Form.ButtonQmZoomout)
        Assert.True(Form.Visible)
    End Sub

    <Fact>
    Public Sub NewChartStartsASecondDestiny()
        Click(Form.ButtonNewProgramDestiny)
        Dim second As Process = Child("DestinyPRO.exe")
        Assert.NotNull(second)
        Pump(3000)
        Assert.False(second.HasExited)
        second.Kill()
    End Sub
End Class
