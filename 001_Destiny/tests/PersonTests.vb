' Saving people, the person list and memos (names file C:\RALSAVOOffice\RALSAVODestiny.DAT).
Public Class PersonTests
    Implements IDisposable

    ''' <summary>
    ''' Each line is ddMMyyyyHHCCg;name: day, month, Buddhist-era year, the start hour of the time
    ''' range, conception and 0 for male or 1 for female, so "0512254313071;สมศรี" is 5 December
    ''' 2543, 13.00, conception 07, female.
    ''' </summary>
    Const Names As String = "C:\RALSAVOOffice\RALSAVODestiny.DAT"
    Private ReadOnly Form As FormDestiny = Started()

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Every save uses conception 7 and arms an OK answer for whatever message the save shows,
    ''' success or refusal.
    ''' </summary>
    Private Sub Save(name As String, day As String, month As String, year As String, time As Integer, male As Boolean)
        Enter(Form, day, month, year, time, "7", male)
        Form.TextBoxName.Text = name
        Answer(DialogResult.OK)
        Form.ButtonSave.PerformClick()
    End Sub

    Private Sub Pick(name As String)
        ' Clears first and then sets Selected for every item, so exactly the items named name stay
        ' selected.
        Form.ListViewName.SelectedItems.Clear()
        For Each item As ListViewItem In Form.ListViewName.Items
            item.Selected = item.Text = name
        Next
    End Sub

    <Fact>
    Public Sub SavesAPersonAndUnlocksTheMemo()
        Save("สมศรี", "5", "ธันวาคม", "2543", 7, False)
        Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", Said)
        Assert.Equal({"0512254313071;สมศรี"}, File.ReadAllLines(Names))
        Assert.True(Form.PanelControlMemo1.Enabled And Form.TextBoxMemo.Enabled)
        ' A person saved with the time left empty is listed, and so is everyone saved after.
        Enter(Form, "6", "ธันวาคม", "2543", 0, "7", True)
        Form.ComboBoxBirthTime.Text = ""
        Form.TextBoxName.Text = "สมหมาย"
        Answer(DialogResult.OK)
        Form.ButtonSave.PerformClick()
        Save("สมปอง", "7", "ธันวาคม", "2543", 7, True)
        Form.ButtonName.PerformClick()
        ' The list comes back in name order, not in the order the people were saved.
        Assert.Equal({"สมปอง", "สมศรี", "สมหมาย"}, From i As ListViewItem In Form.ListViewName.Items Select i.Text)
    End Sub

    <Fact>
    Public Sub RefusesBadAndRepeatedNames()
        Save("สมชาย", "1", "มกราคม", "2530", 0, True)
        ' Empty names and names with the separator ";" or characters a file name cannot hold are
        ' refused; the name is also the memo's file name, as B.MEM belongs to B.
        For Each bad As String In {"", "a;b", "a\b", "a/b", "a:b", "a*b", "a?b", "a""b", "a<b", "a>b", "a|b"}
            Save(bad, "2", "มกราคม", "2530", 0, True)
            Assert.StartsWith("กรุณาป้อนข้อมูลให้ถูกต้อง", Said)
        Next
        Save("สมชาย", "3", "มกราคม", "2530", 0, True)
        Assert.Equal("รายชื่อซ้ำ", Said)
        ' Neither the refusals nor the duplicate add a line to the file.
        Assert.Equal(1, File.ReadAllLines(Names).Length)
    End Sub

    <Fact>
    Public Sub ListsSearchesAndDeletesPeople()
        Answer(DialogResult.OK)
        Form.ButtonName.PerformClick()
        Assert.Equal("ไม่มีข้อมูล", Said)
        Save("A", "1", "มกราคม", "2530", 1, True)
        Save("B", "2", "กุมภาพันธ์", "2531", 2, False)
        Save("C", "3", "มีนาคม", "2532", 3, True)
        File.WriteAllText("C:\RALSAVOOffice\B.MEM", "memo")
        Form.ButtonName.PerformClick()
        Assert.True(Form.PanelName.Visible)
        Assert.Equal({"A", "B", "C"}, From i As ListViewItem In Form.ListViewName.Items Select i.Text)
        ' B has a memo file, so its item gets image 1.
        Assert.Equal(1, Form.ListViewName.Items(1).ImageIndex)
        Dim view As View = Form.ListViewName.View
        Click(Form.PictureBoxListViewNameView)
        Assert.NotEqual(view, Form.ListViewName.View)

        Form.TextBoxSearchName.Text = "B"
        Form.ButtonSearchName.PerformClick()
        Assert.False(Form.PanelName.Visible)
        ' A search hit fills the classic fields with zero-padded day and conception, the time
        ' range and the gender, and closes the list.
        Assert.Equal({"02", "กุมภาพันธ์", "2531", "03.00 - 04.59 น.", "07"},
                     {Form.ComboBoxBirthDay.Text, Form.ComboBoxBirthMonth.Text, Form.ComboBoxBirthYear.Text, Form.ComboBoxBirthTime.Text, Form.ComboBoxBirthConception.Text})
        Assert.True(Form.RadioButtonGenderFemale.Checked)
        Form.ButtonName.PerformClick()
        Form.TextBoxSearchName.Text = "D"
        Answer(DialogResult.OK)
        Form.ButtonSearchName.PerformClick()
        Assert.Equal("ไม่มีข้อมูล", Said)

        ' A longer temporary file left by an earlier delete adds nothing to the names file.
        File.WriteAllText("C:\RALSAVOOffice\TEMP.DAT", New String("x"c, 100))
        Pick("B")
        Answer(DialogResult.Yes)
        Form.ButtonDeleteName.PerformClick()
        ' Only B's line goes; A and C keep their lines and their order.
        Assert.Equal({"0101253001070;A", "0303253205070;C"}, File.ReadAllLines(Names))
        ' Deleting a person also deletes that person's memo file.
        Assert.False(File.Exists("C:\RALSAVOOffice\B.MEM"))
        Assert.Equal(2, Form.ListViewName.Items.Count)

        Answer(DialogResult.Yes)
        ' Deleting the whole names file empties the list and returns to the input panel.
        Form.ButtonDeleteFileName.PerformClick()
        Assert.False(File.Exists(Names))
        Assert.Equal(0, Form.ListViewName.Items.Count)
        Assert.True(Form.PanelInput.Visible)
    End Sub

    <Fact>
    Public Sub KeepsAndSelectsBuddhistEraYearsWhileChristianEraIsChosen()
        Click(Form.RadioButtonYearKH)
        Save("E", "4", "June", "1990", 6, True)
        ' June 1990 is stored as month 06 of 2533, the Buddhist-era year, even though KH is
        ' chosen.
        Assert.Equal({"0406253311070;E"}, File.ReadAllLines(Names))
        Click(Form.LabelRichMode)
        Form.ButtonNameTouch.PerformClick()
        Pick("E")
        Form.ButtonSelectName.PerformClick()
        ' The chosen person is shown with the Buddhist-era year whichever era the input uses.
        Assert.Contains("4 มิถุนายน พ.ศ. 2533 ", Form.LabelToHoroscope1.Text)
        ' Found by a search while ค.ศ. is chosen.
        Form.ButtonToInputHoroscope.PerformClick()
        Click(Form.RadioButtonYearKH)
        Form.ButtonNameTouch.PerformClick()
        Form.TextBoxSearchName.Text = "E"
        Form.ButtonSearchName.PerformClick()
        Form.ButtonToHoroscope.PerformClick()
        Assert.Contains("4 มิถุนายน พ.ศ. 2533 ", Form.LabelToHoroscope1.Text)
    End Sub

    <Fact>
    Public Sub KeepsAMemoAndBringsItBackWithThePerson()
        Save("D", "4", "เมษายน", "2534", 4, True)
        Form.TextBoxMemo.Text = "นัดหมาย"
        ' The line button adds a row of 62 dashes under the memo text.
        Click(Form.ButtonLineMemo)
        Answer(DialogResult.OK)
        Click(Form.ButtonMemoSave)
        ' Waits 2.5 s with the message loop running before the memo file is read.
        Pump(2500)
        Assert.Equal("นัดหมาย" & vbCrLf & New String("-"c, 62), File.ReadAllText("C:\RALSAVOOffice\D.MEM").TrimEnd())

        Form.TextBoxMemo.Text = ""
        Form.ButtonName.PerformClick()
        Pick("D")
        Form.ButtonSelectName.PerformClick()
        Assert.Equal("นัดหมาย" & vbCrLf & New String("-"c, 62), Form.TextBoxMemo.Text)
        ' TrimStart allows for the day coming back zero-padded, as a search hit does.
        Assert.Equal("4", Form.ComboBoxBirthDay.Text.TrimStart("0"c))
        Assert.True(Form.PanelDestinyDisplay.Visible)

        Answer(DialogResult.Yes)
        ' Answering Yes to the question deletes the memo file.
        Click(Form.ButtonMemoDelete)
        Assert.False(File.Exists("C:\RALSAVOOffice\D.MEM"))
    End Sub
End Class
