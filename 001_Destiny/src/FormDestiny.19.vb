' Adds memo entries, saves and deletes memo files, captures panels as images and steps the
' event-year and month transit values on the main form. Each memo button builds a line from the
' current Thai-era year (YYYYEra with "TH") and two Pakey lookups of an upper ("บน") and lower
' ("ล่าง") sign value, then appends it to TextBoxMemo; TimerSaveMemo writes that text to a
' per-name .MEM file under _RunAsDrive. Each capture button hides itself, fills the shared me_gr
' and bm fields from its panel and enables TimerSavePrintImageDestiny, whose tick saves the image
' from GetFormImage and opens a viewer. Clicking a panel shows its capture button again.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Pakey button uses the same pattern: a separating newline, then the Thai-era year of
    ''' today, the Pakey text for the upper and lower values read from one pair of labels joined by
    ''' a slash, and a fixed suffix naming the chart point. Only the label pair and the suffix
    ''' change between these handlers.
    ''' </summary>
    Private Sub ButtonPakeyDD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPakeyDD.Click
        ' Trimming before Len means a memo holding only spaces or line breaks counts as empty, so
        ' the first entry never starts with a blank line.
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "พ.ศ. " & YYYYEra(Now.Year.ToString, "TH") & " ... รับเหรียญ " & Pakey("บน", LabelRaSriDDBon.Text) & "/" & Pakey("ล่าง", LabelRaSriDDLang.Text) & " ภาคีวันเกิด"
    End Sub

    ''' <summary>
    ''' Same pattern as above; here the values come from the LabelRaSriTT pair.
    ''' </summary>
    Private Sub ButtonTT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTT.Click
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "พ.ศ. " & YYYYEra(Now.Year.ToString, "TH") & " ... รับเหรียญ " & Pakey("บน", LabelRaSriTTBon.Text) & "/" & Pakey("ล่าง", LabelRaSriTTLang.Text) & " ภาคียามเกิด"
    End Sub

    Private Sub ButtonPakeyLN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPakeyLN.Click
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "พ.ศ. " & YYYYEra(Now.Year.ToString, "TH") & " ... รับเหรียญ " & Pakey("บน", LabelRaSriLNBon.Text) & "/" & Pakey("ล่าง", LabelRaSriLNLang.Text) & " ภาคีลัคนา"
    End Sub

    Private Sub ButtonPakeyPT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPakeyPT.Click
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "พ.ศ. " & YYYYEra(Now.Year.ToString, "TH") & " ... รับเหรียญ " & Pakey("บน", LabelRaSriPTBon.Text) & "/" & Pakey("ล่าง", LabelRaSriPTLang.Text) & " ภาคีปฏิสนธิ"
    End Sub

    Private Sub ButtonPakeyLS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPakeyLS.Click
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "พ.ศ. " & YYYYEra(Now.Year.ToString, "TH") & " ... รับเหรียญ " & Pakey("บน", LabelRaSriLSBon.Text) & "/" & Pakey("ล่าง", LabelRaSriLSLang.Text) & " ภาคีลัคนาสมบูรณ์"
    End Sub

    ''' <summary>
    ''' Reads the current age-transit pair rather than a birth-chart pair, so the entry reflects
    ''' whatever those labels show at click time.
    ''' </summary>
    Private Sub ButtonPakeyWaiJorn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPakeyWaiJorn.Click
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "พ.ศ. " & YYYYEra(Now.Year.ToString, "TH") & " ... รับเหรียญ " & Pakey("บน", LabelCurrentRasriWaiJornBon.Text) & "/" & Pakey("ล่าง", LabelCurrentRasriWaiJornLang.Text) & " ภาคีวัยจร"
    End Sub

    Private Sub ButtonPakeyYearJorn_Click(sender As Object, e As EventArgs) Handles ButtonPakeyYearJorn.Click
        Dim LabelRasriYYBonLocal As String
        Dim LabelRasriYYLangLocal As String
        If Now.Month = 1 Then
            LabelRasriYYBonLocal = RaSriYYBon(YYYYEra((Now.Year - 1).ToString, "TH"))
            LabelRasriYYLangLocal = RaSriYYLang(YYYYEra((Now.Year - 1).ToString, "TH"))
        Else
            LabelRasriYYBonLocal = RaSriYYBon(YYYYEra(Now.Year.ToString, "TH"))
            LabelRasriYYLangLocal = RaSriYYLang(YYYYEra(Now.Year.ToString, "TH"))
        End If
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "พ.ศ. " & YYYYEra(Now.Year.ToString, "TH") & " ... รับเหรียญ " & Pakey("บน", LabelRasriYYBonLocal) & "/" & Pakey("ล่าง", LabelRasriYYLangLocal) & " ภาคีปีจร"
    End Sub

    Private Sub ButtonPakeyLNJorn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPakeyLNJorn.Click
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "พ.ศ. " & YYYYEra(Now.Year.ToString, "TH") & " ... รับเหรียญ " & Pakey("บน", LabelRaSriLNJornBon.Text) & "/" & Pakey("ล่าง", LabelRaSriLNJornLang.Text) & " ภาคีลัคนาจร"
    End Sub

    ''' <summary>
    ''' Month-transit entry: the year values are chosen by the same January rule as the year-transit
    ''' button, because the upper month value is derived from the upper year value.
    ''' </summary>
    Private Sub ButtonPakeyMonthJorn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPakeyMonthJorn.Click
        Dim LabelRasriYYBonLocal As String
        Dim LabelRasriYYLangLocal As String
        Dim LabelRasriMMLangLocal As String
        Dim LabelRasriMMBonLocal As String
        If Now.Month = 1 Then
            LabelRasriYYBonLocal = RaSriYYBon(YYYYEra((Now.Year - 1).ToString, "TH"))
            LabelRasriYYLangLocal = RaSriYYLang(YYYYEra((Now.Year - 1).ToString, "TH"))
        Else
            LabelRasriYYBonLocal = RaSriYYBon(YYYYEra(Now.Year.ToString, "TH"))
            LabelRasriYYLangLocal = RaSriYYLang(YYYYEra(Now.Year.ToString, "TH"))
        End If
        ' Now.Month gives 1 to 12, passed as text; RaSriMMLang turns it into the lower month
        ' value.
        LabelRasriMMLangLocal = RaSriMMLang(Now.Month.ToString)
        ' Must run after the year value and lower month value are set, since RaSriMMBon takes both
        ' as inputs.
        LabelRasriMMBonLocal = RaSriMMBon(LabelRasriYYBonLocal, LabelRasriMMLangLocal)
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "พ.ศ. " & YYYYEra(Now.Year.ToString, "TH") & " ... รับเหรียญ " & Pakey("บน", LabelRasriMMBonLocal) & "/" & Pakey("ล่าง", LabelRasriMMLangLocal) & " ภาคีเดือนจร"
    End Sub

    ''' <summary>
    ''' The timer is switched off first so one enable gives one save. FileMode.Create replaces any
    ''' existing memo for this name, FileShare.None blocks other opens during the write, and the
    ''' file name is the text of TextBoxName with a .MEM extension.
    ''' </summary>
    Private Sub TimerSaveMemo_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerSaveMemo.Tick
        Dim MyFileStream As System.IO.FileStream
        Dim MyStreamWriter As System.IO.StreamWriter
        TimerSaveMemo.Enabled = False
        MyFileStream = New FileStream(_RunAsDrive & "RALSAVOOffice\" & TextBoxName.Text & ".MEM", FileMode.Create, FileAccess.Write, FileShare.None)
        MyStreamWriter = New StreamWriter(MyFileStream)
        Try
            ' WriteLine appends a trailing newline after the memo text.
            MyStreamWriter.WriteLine(TextBoxMemo.Text)
            MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            MessageBox.Show("ไม่สามารถบันทึกข้อมูลได้", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Closing the writer flushes its buffered text into the stream before the stream
            ' itself is closed, so this order matters.
            MyStreamWriter.Close()
            MyFileStream.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Appends a dashed separator line, with the same blank-memo rule as the Pakey buttons.
    ''' </summary>
    Private Sub ButtonLineMemo_Click(sender As Object, e As EventArgs) Handles ButtonLineMemo.Click
        If Len(Trim(TextBoxMemo.Text)) > 0 Then TextBoxMemo.Text += vbNewLine
        TextBoxMemo.Text += "--------------------------------------------------------------"
    End Sub

    ''' <summary>
    ''' The tab is found by its caption text, so changing that caption in the designer silently
    ''' stops this check. It only warns; the tab still opens while the memo box is disabled.
    ''' </summary>
    Private Sub TabControlMainDestinyDisplay_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlMainDestinyDisplay.SelectedIndexChanged
        If TabControlMainDestinyDisplay.SelectedTab.Text = "บันทึก" Then
            If TextBoxMemo.Enabled = False Then MessageBox.Show("การใช้งานหน้า Memo ต้อง Save รายชื่อก่อน", "การใช้งาน Memo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' The capture runs on a timer tick, not in the click handler, so the form can repaint after
    ''' the capture button is hidden and the button does not appear in the image. The timer disables
    ''' itself so each click gives one capture.
    ''' </summary>
    Private Sub TimerSavePrintImageDestiny_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerSavePrintImageDestiny.Tick
        TimerSavePrintImageDestiny.Enabled = False
        m_PrintBitmap = GetFormImage()
        PictureBoxSavePrintImage.Image = m_PrintBitmap
        ' The file name is fixed, so each capture overwrites the previous Image.bmp in the same
        ' folder.
        PictureBoxSavePrintImage.Image.Save(_RunAsDrive & "RALSAVOOffice\Image.bmp")
        ' With Wait set to True, Shell blocks this UI thread until the viewer process exits.
        Shell("Viewer.exe", AppWinStyle.NormalFocus, True)
    End Sub

    ''' <summary>
    ''' Both the close picture and this button are hidden before capture. The bitmap takes the
    ''' panel's client size, and this Bitmap constructor takes its resolution from the panel's
    ''' Graphics.
    ''' </summary>
    Private Sub ButtonPrintImageDestiny_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageDestiny.Click
        PictureBoxDestinyDisplay1Close.Visible = False
        ButtonPrintImageDestiny.Visible = False
        me_gr = PanelMainDestinyDisplay.CreateGraphics()
        bm = New Bitmap(PanelMainDestinyDisplay.ClientSize.Width, PanelMainDestinyDisplay.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub
    ''' <summary>
    ''' Same capture pattern for the five-element panel; only the button is hidden, and the panel's
    ''' click handler shows it again.
    ''' </summary>
    Private Sub ButtonPrintImageKalang5Thatu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageKalang5Thatu.Click
        ButtonPrintImageKalang5Thatu.Visible = False
        me_gr = PanelKalang5Thatu.CreateGraphics()
        bm = New Bitmap(PanelKalang5Thatu.ClientSize.Width, PanelKalang5Thatu.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub

    Private Sub ButtonPrintImageWikheraahDwngBeuxngtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageWikheraahDwngBeuxngtn.Click
        ButtonPrintImageWikheraahDwngBeuxngtn.Visible = False
        me_gr = PanelWikheraahDwngBeuxngtn.CreateGraphics()
        bm = New Bitmap(PanelWikheraahDwngBeuxngtn.ClientSize.Width, PanelWikheraahDwngBeuxngtn.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub
    ''' <summary>
    ''' This capture uses the whole tab page's client area, and clicks on either of two table panels
    ''' bring the button back.
    ''' </summary>
    Private Sub ButtonPrintImageKenthHoraSastrTable1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageKenthHoraSastrTable.Click
        ButtonPrintImageKenthHoraSastrTable.Visible = False
        me_gr = TabPageKenthHoraSastrTable.CreateGraphics()
        bm = New Bitmap(TabPageKenthHoraSastrTable.ClientSize.Width, TabPageKenthHoraSastrTable.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub
    Private Sub ButtonPrintImageKenthHoraSastrList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageKenthHoraSastrList.Click
        ButtonPrintImageKenthHoraSastrList.Visible = False
        me_gr = PanelKenthHoraSastrList.CreateGraphics()
        bm = New Bitmap(PanelKenthHoraSastrList.ClientSize.Width, PanelKenthHoraSastrList.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub
    Private Sub ButtonPrintImageCheiyngSae_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageCheiyngSae.Click
        ButtonPrintImageCheiyngSae.Visible = False
        me_gr = PanelCheiyngSae.CreateGraphics()
        bm = New Bitmap(PanelCheiyngSae.ClientSize.Width, PanelCheiyngSae.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub

    Private Sub ButtonPrintImageKhwamHmayKhxngThatu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageKhwamHmayKhxngThatu.Click
        ButtonPrintImageKhwamHmayKhxngThatu.Visible = False
        me_gr = PanelKhwamHmayKhxngThatu.CreateGraphics()
        bm = New Bitmap(PanelKhwamHmayKhxngThatu.ClientSize.Width, PanelKhwamHmayKhxngThatu.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub

    Private Sub ButtonPrintImageNabXim_Khwy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageNabXim_Khwy.Click
        ButtonPrintImageNabXim_Khwy.Visible = False
        me_gr = PanelNabXim_Khwy.CreateGraphics()
        bm = New Bitmap(PanelNabXim_Khwy.ClientSize.Width, PanelNabXim_Khwy.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub
    ''' <summary>
    ''' Captures the memo text box's own client area, sized to the visible part of the box.
    ''' </summary>
    Private Sub ButtonPrintImageMemo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageMemo.Click
        ButtonPrintImageMemo.Visible = False
        me_gr = TextBoxMemo.CreateGraphics()
        bm = New Bitmap(TextBoxMemo.ClientSize.Width, TextBoxMemo.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub

    ''' <summary>
    ''' Each change moves the event year by exactly one step in the direction shown by comparing the
    ''' spinner with LabelEventYear. Going up, year and age rise by one, the year transit moves
    ''' forward one sign and the ascendant transit moves back one; going down reverses all four.
    ''' </summary>
    Private Sub NumericUpDownYearEvent_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownYearEvent.ValueChanged
        If NumericUpDownYearEvent.Value > CInt(LabelEventYear.Text) Then
            LabelEventYear.Text = CInt(LabelEventYear.Text) + 1
            LabelEventAge.Text = CInt(LabelEventAge.Text) + 1
            LabelEventRasriYYJornBon.Text = RaSriBonIncrease(LabelEventRasriYYJornBon.Text, 1)
            LabelEventRasriYYJornLang.Text = RaSriLangIncrease(LabelEventRasriYYJornLang.Text, 1)
            ' The ascendant transit steps back one sign a year, as at compute time.
            LabelEventRasriLNJornBon.Text = RaSriBonDecrease(LabelEventRasriLNJornBon.Text, 1)
            LabelEventRasriLNJornLang.Text = RaSriLangDecrease(LabelEventRasriLNJornLang.Text, 1)
        Else
            ' A step down is allowed only while the age stays above zero: from age 2 it goes to 1,
            ' but at age 1 the test is 1 - 1 = 0, so nothing changes.
            If CInt(LabelEventAge.Text) - 1 > 0 Then
                LabelEventYear.Text = CInt(LabelEventYear.Text) - 1
                LabelEventAge.Text = CInt(LabelEventAge.Text) - 1
                LabelEventRasriYYJornBon.Text = RaSriBonDecrease(LabelEventRasriYYJornBon.Text, 1)
                LabelEventRasriYYJornLang.Text = RaSriLangDecrease(LabelEventRasriYYJornLang.Text, 1)
                ' Mirrors the step-up branch: the ascendant transit moves forward when the year
                ' moves back.
                LabelEventRasriLNJornBon.Text = RaSriBonIncrease(LabelEventRasriLNJornBon.Text, 1)
                LabelEventRasriLNJornLang.Text = RaSriLangIncrease(LabelEventRasriLNJornLang.Text, 1)
            Else
                ' Setting Value raises ValueChanged again; NumericUpDown raises no event when the
                ' new value equals the old one, so this does not loop once the spinner already
                ' holds the birth year.
                NumericUpDownYearEvent.Value = CInt(ComboBoxBirthYear.Text)
            End If
        End If
        ' Month values are refreshed after every year step because the upper month value depends
        ' on the upper year-transit label just changed.
        LabelEventRasriMMJornLang.Text = RaSriMMLang(NumericUpDownMonthEvent.Value.ToString)
        LabelEventRasriMMJornBon.Text = RaSriMMBon(LabelEventRasriYYJornBon.Text, LabelEventRasriMMJornLang.Text)
        MemoWaiJorn()
        ' Enables the age-transit memo button once the event age reaches LabelStartWaiJorn: with a
        ' start of 10, age 10 enables it and age 9 disables it.
        If CInt(LabelEventAge.Text) >= CInt(LabelStartWaiJorn.Text) Then
            ButtonWaiJornMemo.Enabled = True
        Else
            ButtonWaiJornMemo.Enabled = False
        End If
    End Sub

    Private Sub NumericUpDownMonthEvent_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownMonthEvent.ValueChanged
        ' Until the year-transit label holds a value there is nothing to derive the upper month
        ' value from, so month changes are ignored until then.
        If LabelEventRasriYYJornBon.Text <> "" Then
            LabelEventRasriMMJornLang.Text = RaSriMMLang(NumericUpDownMonthEvent.Value.ToString)
            LabelEventRasriMMJornBon.Text = RaSriMMBon(LabelEventRasriYYJornBon.Text, LabelEventRasriMMJornLang.Text)
        End If
    End Sub
    ''' <summary>
    ''' Panel clicks undo the hiding done by the capture buttons: each shows the matching capture
    ''' button again and enables TimerHideDestinyDisplayClose.
    ''' </summary>
    Private Sub PanelKalang5Thatu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelKalang5Thatu.Click
        ButtonPrintImageKalang5Thatu.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub

    Private Sub PanelWikheraahDwngBeuxngtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelWikheraahDwngBeuxngtn.Click
        ButtonPrintImageWikheraahDwngBeuxngtn.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub

    Private Sub PanelKenthHoraSastrTable1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelKenthHoraSastrTable1.Click
        ButtonPrintImageKenthHoraSastrTable.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub
    Private Sub PanelKenthHoraSastrTable2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelKenthHoraSastrTable2.Click
        ButtonPrintImageKenthHoraSastrTable.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub
    Private Sub PanelCheiyngSae_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelCheiyngSae.Click
        ButtonPrintImageCheiyngSae.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub
    Private Sub PanelKhwamHmayKhxngThatu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelKhwamHmayKhxngThatu.Click
        ButtonPrintImageKhwamHmayKhxngThatu.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub
    Private Sub PanelNabXim_Khwy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelNabXim_Khwy.Click
        ButtonPrintImageNabXim_Khwy.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub

    ''' <summary>
    ''' Both memo control panels bring back the same memo capture button.
    ''' </summary>
    Private Sub PanelControlMemo1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelControlMemo1.Click
        ButtonPrintImageMemo.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub
    Private Sub PanelControlMemo2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelControlMemo2.Click
        ButtonPrintImageMemo.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub
    Private Sub PanelKenthHoraSastrList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelKenthHoraSastrList.Click
        ButtonPrintImageKenthHoraSastrList.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub

    Private Sub ButtonDeleteFileName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDeleteFileName.Click
        ' One confirmation covers the whole list. Each listed name's .MEM file is deleted if
        ' present, then the _DriveDATA file, and the list is cleared only after the loop, since
        ' the loop reads names from its items.
        If MessageBox.Show("กรุณายืนยันการลบรายชื่อทั้งหมด?", "ลบรายชื่อทั้งหมด", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            For I As Integer = 0 To ListViewName.Items.Count - 1
                If File.Exists(_RunAsDrive & "RALSAVOOffice\" & ListViewName.Items.Item(I).Text & ".MEM") Then
                    File.Delete(_RunAsDrive & "RALSAVOOffice\" & ListViewName.Items.Item(I).Text & ".MEM")
                End If
            Next
            ' File.Delete raises no error when the file is missing, but it does throw when the
            ' folder in the path is missing.
            File.Delete(_DriveDATA)
            ListViewName.Items.Clear()
            ' Runs the cancel button's handler as if it had been clicked, so that code runs after
            ' the list is emptied.
            ButtonCencelName.PerformClick()
        End If
    End Sub

    Private Sub ButtonMemoDelete_Click(sender As Object, e As EventArgs) Handles ButtonMemoDelete.Click
        ' The prompt appears only when a memo file exists for the current name; the memo text on
        ' screen is left as it is.
        If File.Exists(_RunAsDrive & "RALSAVOOffice\" & TextBoxName.Text & ".MEM") Then
            If MessageBox.Show("กรุณายืนยันการลบบันทึก?", "ลบบันทึกข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                File.Delete(_RunAsDrive & "RALSAVOOffice\" & TextBoxName.Text & ".MEM")
            End If
        End If
    End Sub

    ''' <summary>
    ''' FormDisplayDestiny is hidden on every tab change and shown again only for the third caption
    ''' when _ShowFormDisplayDestiny is set. The first two captions both run the input-screen
    ''' handler; the second also enables TimerClose, which runs later from its own tick.
    ''' </summary>
    Private Sub TabControlDisplayDestiny_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlDisplayDestiny.SelectedIndexChanged
        FormDisplayDestiny.Hide()
        Select Case TabControlDisplayDestiny.SelectedTab.Text
            Case "เริ่มใหม่"
                ButtonToInputHoroscope_Click(sender, e)
            Case "ออก"
                ButtonToInputHoroscope_Click(sender, e)
                TimerClose.Enabled = True
            Case "ดวงจีน"
                If _ShowFormDisplayDestiny Then FormDisplayDestiny.Show()
        End Select
    End Sub
    ''' <summary>
    ''' These two handlers set both buttons so exactly one of the pair is checked after any click.
    ''' </summary>
    Private Sub RadioButtonCalcRowPower4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonCalcRowPower4.Click
        RadioButtonCalcRowPower4.Checked = True
        RadioButtonCalcRowPower7.Checked = False
    End Sub
    Private Sub RadioButtonCalcRowPower7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonCalcRowPower7.Click
        RadioButtonCalcRowPower4.Checked = False
        RadioButtonCalcRowPower7.Checked = True
    End Sub

    ''' <summary>
    ''' Captures the panel holding the web browser, using the same timer as the other capture
    ''' buttons.
    ''' </summary>
    Private Sub ButtonPrintImageQimenDunjia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrintImageQimenDunjia.Click
        ButtonPrintImageQimenDunjia.Visible = False
        me_gr = PanelWebBrowserQimenDunjia.CreateGraphics()
        bm = New Bitmap(PanelWebBrowserQimenDunjia.ClientSize.Width, PanelWebBrowserQimenDunjia.ClientSize.Height, me_gr)
        TimerSavePrintImageDestiny.Enabled = True
    End Sub

    Private Sub PanelQimenDunJia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelQimenDunJia.Click
        ButtonPrintImageQimenDunjia.Visible = True
        TimerHideDestinyDisplayClose.Enabled = True
    End Sub

    Private Sub ButtonQmZoomin_Click(sender As Object, e As EventArgs) Handles ButtonQmZoomin.Click
        ' SendKeys goes to the control with focus, so the browser is focused first. Ctrl and plus
        ' zoom in one step.
        WebBrowserQimenDunjia.Focus()
        SendKeys.Send("^{+}")
    End Sub

    Private Sub ButtonQmZoomout_Click(sender As Object, e As EventArgs) Handles ButtonQmZoomout.Click
        WebBrowserQimenDunjia.Focus()
        ' Ctrl and minus is sent twice, so one zoom-out click moves two steps while zoom-in moves
        ' one.
        SendKeys.Send("^-")
        SendKeys.Send("^-")
    End Sub

    Private Sub ButtonDestinyOnline_Click(sender As Object, e As EventArgs) Handles ButtonDestinyOnline.Click
        ' The query takes day, year and conception straight from the combo boxes, the month as a
        ' number from MonthToMM with "TH", the hour as the first two characters of the time text
        ' and a Thai gender word picked by the radio button. The display parameter is a fixed,
        ' already percent-encoded value.
        OpenPage("https://horoscope.example/destiny/destiny.aspx?dd=" & ComboBoxBirthDay.Text & "&mm=" & MonthToMM(ComboBoxBirthMonth.Text, "TH") & "&yyyy=" & ComboBoxBirthYear.Text & "&tt=" & Microsoft.VisualBasic.Left(ComboBoxBirthTime.Text, 2) & "&conception=" & ComboBoxBirthConception.Text & "&gender=" & IIf(RadioButtonGenderMale.Checked, "ชาย", "หญิง").ToString & "&display=%E0%B9%81%E0%B8%AA%E0%B8%94%E0%B8%87%E0%B8%9C%E0%B8%A5%E0%B9%80%E0%B8%9B%E0%B9%87%E0%B8%99%E0%B8%AD%E0%B8%B1%E0%B8%81%E0%B8%A9%E0%B8%A3%E0%B8%88%E0%B8%B5%E0%B8%99")
    End Sub

    ' Opens a page in the system browser; where the shell cannot open a URL itself, as under
    ' Mono, the page goes to xdg-open.
    Private Sub OpenPage(ByVal url As String)
        ' Process.Start with a bare URL depends on the shell opening it. Only Win32Exception leads
        ' to the fallback, and any other exception reaches the caller.
        Try
            System.Diagnostics.Process.Start(url)
        Catch ex As System.ComponentModel.Win32Exception
            ' The URL is wrapped in quotes so it reaches the opener as one argument.
            System.Diagnostics.Process.Start("xdg-open", """" & url & """")
        End Try
    End Sub

    Private Sub ButtonQimenOnline_Click(sender As Object, e As EventArgs) Handles ButtonQimenOnline.Click
        ' Same birth-data query as the online destiny button, without the display parameter.
        OpenPage("https://horoscope.example/preview/destiny/bazi.aspx?dd=" & ComboBoxBirthDay.Text & "&mm=" & MonthToMM(ComboBoxBirthMonth.Text, "TH") & "&yyyy=" & ComboBoxBirthYear.Text & "&tt=" & Microsoft.VisualBasic.Left(ComboBoxBirthTime.Text, 2) & "&conception=" & ComboBoxBirthConception.Text & "&gender=" & IIf(RadioButtonGenderMale.Checked, "ชาย", "หญิง").ToString)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is disposed only when disposing is True, and only if it exists.
        ' MyBase.Dispose sits in Finally so the base form is still disposed if components.Dispose
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
