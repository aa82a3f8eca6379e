' Starts Destiny's main form as the program does, in the run folder that run.sh lays out, and
' answers its message boxes.
Public Module Program
    ''' <summary>
    ''' Leaves the run folder without names, settings, memos or print files, then shows a new main
    ''' form (its Load runs).
    ''' </summary>
    Public Function Started(Optional clean As Boolean = True) As FormDestiny
        Directory.SetCurrentDirectory(Environment.GetEnvironmentVariable("RUN_FOLDER"))
        If clean Then
            For Each f As String In Directory.GetFiles(".")
                If Path.GetFileName(f).StartsWith("C:\") Then File.Delete(f)
            Next
        End If
        ' The program's own instance, the one its other forms refer to.
        Dim form As FormDestiny = My.MyProject.Forms.FormDestiny
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>
    ''' Enters birth data in the classic fields; slot is the index of the time range.
    ''' </summary>
    Public Sub Enter(form As FormDestiny, day As String, month As String, year As String, slot As Integer, conception As String, male As Boolean)
        form.ComboBoxBirthDay.Text = day
        form.ComboBoxBirthMonth.Text = month
        form.ComboBoxBirthYear.Text = year
        form.ComboBoxBirthTime.SelectedIndex = slot
        form.ComboBoxBirthConception.Text = conception
        form.RadioButtonGenderMale.Checked = male
        form.RadioButtonGenderFemale.Checked = Not male
    End Sub

    Public Sub Pump(Optional ms As Integer = 0)
        Dim t As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < t
    End Sub

    ''' <summary>
    ''' Clicks a control that has no PerformClick (labels, pictures, radio buttons).
    ''' </summary>
    Public Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Answers the next message box with the given button, and keeps its text in Said.
    ''' </summary>
    Public Said As String = ""
    Public Sub Answer(result As DialogResult)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If box.Modal Then
                                           timer.Stop()
                                           ' Mono's message box keeps its text in a field of its own.
                                           Said = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                           box.DialogResult = result
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub
End Module
