' Builds two line-by-line text files from the form's birth-data controls, analysis labels,
' line-shape states and element counters, then starts an external program from the work directory.
' _Print writes the print file first and closes it: form type, padded date parts, gender, preview
' flag, years and name bytes. It then writes the analyze file as a fixed sequence of sections, and
' each section falls back to "blank" lines when its check box is off. The fields declared here are
' only read by _Print. After both files are closed the process starts, the seven form buttons are
' disabled and TimerEnablePrint is switched on.
Imports System.IO
Imports System.Text
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Management

Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Written unchanged as the tenth line of the print file. This method only reads it and never
    ''' assigns it.
    ''' </summary>
    Private _StartMonthJorn As String
    ''' <summary>
    ''' These three flags are the last three of the seventeen lines in the analyze file's line-shape
    ''' section. Each is written as "T" when True and "F" otherwise, and as Boolean fields they
    ''' start False.
    ''' </summary>
    Private _ChngYYMM As Boolean
    Private _ChngMMDD As Boolean
    Private _ChngDDTT As Boolean

    'PRINT FORMS
    Public Sub _Print(ByVal _WorkDirectory As String, ByVal _Filename As String, ByVal _Form As String, _
                      ByVal _PreviewPrint As String)
        ' The file names are joined directly to the directory string, so the directory must
        ' already end with a separator. For example "C:\App\" gives "C:\App\DestinyPrint.dat".
        ' Only the exact value "preview" in _PreviewPrint writes "prev"; any other value writes
        ' "print".
        Dim _FirnamePrint As String
        Dim _FirnameEncode As String
        ' When _RunOnRemoveable is True, both files go under _RunAsDrive. The launched process
        ' still uses _WorkDirectory as its working directory either way.
        If _RunOnRemoveable = True Then
            _FirnamePrint = _RunAsDrive & "DestinyPrint.dat"
            _FirnameEncode = _RunAsDrive & "DestinyPrintAnalyze.dat"
        Else
            _FirnamePrint = _WorkDirectory & "DestinyPrint.dat"
            _FirnameEncode = _WorkDirectory & "DestinyPrintAnalyze.dat"
        End If
        ' FileMode.Create replaces any earlier file. FileShare.None keeps other handles from
        ' opening it until the stream is closed.
        Dim _FileReadPrint As New FileStream(_FirnamePrint, FileMode.Create, FileAccess.Write, FileShare.None)
        Dim _WriterPrint As New StreamWriter(_FileReadPrint)

        ' The first line is "PRO" plus _Form when "PRO" occurs in the window title at position 2
        ' or later (InStr is 1-based). Otherwise it is "BASIC".
        _WriterPrint.WriteLine(IIf(InStr(Me.Text, "PRO") > 1, "PRO" & _Form, "BASIC"))
        ' A single-digit day gains a leading zero, so "5" becomes "05" and "12" is unchanged. IIf
        ' returns Object, and ToString turns the result back into text.
        _WriterPrint.WriteLine(IIf(Len(Me.ComboBoxBirthDay.Text) = 1, "0" & Me.ComboBoxBirthDay.Text, _
                                   Me.ComboBoxBirthDay.Text).ToString)
        ' The radio button picks how month and year are written. Unchecked converts the month name
        ' with "EN" and passes the year through YYYYEra with "TH". Checked converts the month with
        ' "TH" and writes the year text as typed. Either way a one-character month number is
        ' padded, so 3 becomes "03".
        If Me.RadioButtonYearPH.Checked = False Then
            _WriterPrint.WriteLine(IIf(Len(MonthToMM(Me.ComboBoxBirthMonth.Text, "EN")) = 1, _
                                   "0" & MonthToMM(Me.ComboBoxBirthMonth.Text, "EN"), _
                                   MonthToMM(Me.ComboBoxBirthMonth.Text, "EN")).ToString)
            _WriterPrint.WriteLine(YYYYEra(Me.ComboBoxBirthYear.Text, "TH"))
        Else
            _WriterPrint.WriteLine(IIf(Len(MonthToMM(Me.ComboBoxBirthMonth.Text, "TH")) = 1, _
                                   "0" & MonthToMM(Me.ComboBoxBirthMonth.Text, "TH"), _
                                   MonthToMM(Me.ComboBoxBirthMonth.Text, "TH")).ToString)
            _WriterPrint.WriteLine(Me.ComboBoxBirthYear.Text)
        End If
        ' Only the first two characters of the time text are kept, so "08:30" yields "08".
        _WriterPrint.WriteLine(Strings.Left(Me.ComboBoxBirthTime.Text, 2))
        ' The conception value gets the same one-character padding as the day: "7" becomes "07".
        _WriterPrint.WriteLine(IIf(Len(Me.ComboBoxBirthConception.Text) = 1, _
                                   "0" & Me.ComboBoxBirthConception.Text, _
                                   Me.ComboBoxBirthConception.Text))
        ' Gender is "0" when the male button is checked and "1" otherwise, including when neither
        ' button is checked.
        _WriterPrint.WriteLine(IIf(Me.RadioButtonGenderMale.Checked = True, "0", "1").ToString)

        'FOR PERIOD
        _WriterPrint.WriteLine(IIf(_PreviewPrint = "preview", "prev", "print"))
        'MONTH JORN
        _WriterPrint.WriteLine(_StartMonthJorn)
        ' Lines eleven and twelve hold the current year, run through YYYYEra with "TH" and then
        ' with "EN".
        _WriterPrint.WriteLine(YYYYEra(Now.Year.ToString, "TH"))
        _WriterPrint.WriteLine(YYYYEra(Now.Year.ToString, "EN"))
        'NAME
        Dim _Name() As Byte
        ' Encoding.Default gives bytes in the system's ANSI code page, and each byte is written as
        ' a decimal number on its own line. For example "AB" becomes the two lines "65" and "66".
        ' The line count therefore varies with the name's length, and the name comes last in the
        ' file.
        _Name = System.Text.Encoding.Default.GetBytes(Me.TextBoxName.Text)
        ' A name that is empty or only spaces writes the single word "blank" instead of any bytes.
        If Trim(Me.TextBoxName.Text) = "" Then
            _WriterPrint.WriteLine("blank")
        Else
            For i As Integer = 0 To _Name.Length - 1
                _WriterPrint.WriteLine(_Name(i).ToString)
            Next
        End If

        ' Closing flushes the print file to disk before the analyze file is created.
        _WriterPrint.Close()
        _FileReadPrint.Close()

        ' The analyze file uses the same create-and-lock pattern. Its sections follow this order:
        ' analysis 1, analysis 3, the power line, then analysis 2.
        Dim _FileReadEncode As New FileStream(_FirnameEncode, FileMode.Create, FileAccess.Write, FileShare.None)
        Dim _WriterEncode As New StreamWriter(_FileReadEncode)

        ' When checked, analysis 1 writes up to five lines. The unchecked branch fills the same
        ' five slots with "blank".
        If Me.CheckBoxPrintAnalyze1.Checked = True Then
            ' Right with length Len-6 drops the first six characters and keeps the rest. If
            ' exactly one character remains it is padded, so a seven-character label ending in "4"
            ' gives "04". A remainder of two or more characters is written as is.
            _WriterEncode.WriteLine(IIf(Len(Me.LabelDiThi2.Text) - 6 = 1, "0" & Strings.Right(Me.LabelDiThi2.Text, (Len(Me.LabelDiThi2.Text) - 6)), Strings.Right(Me.LabelDiThi2.Text, (Len(Me.LabelDiThi2.Text) - 6))).ToString)
            ' LabelBriWar2 gets the same six-character strip and one-digit padding as the line
            ' above.
            _WriterEncode.WriteLine(IIf(Len(Me.LabelBriWar2.Text) - 6 = 1, "0" & Strings.Right(Me.LabelBriWar2.Text, (Len(Me.LabelBriWar2.Text) - 6)), Strings.Right(Me.LabelBriWar2.Text, (Len(Me.LabelBriWar2.Text) - 6))).ToString)
            ' The overall thermometer label is matched against five fixed texts and written as VH,
            ' H, B, C or VC. Any other text writes no line in this slot.
            Select Case Me.LabelThermometerTotal.Text
                Case "ร้อนมาก"
                    _WriterEncode.WriteLine("VH")
                Case "กลุ่มร้อน"
                    _WriterEncode.WriteLine("H")
                Case "สมดุล"
                    _WriterEncode.WriteLine("B")
                Case "กลุ่มเย็น"
                    _WriterEncode.WriteLine("C")
                Case "เย็นมาก"
                    _WriterEncode.WriteLine("VC")
            End Select
            ' The first eleven characters of the percent label choose the "H" or "C" prefix. The
            ' prefix is joined to the last four characters with spaces trimmed, so a label ending
            ' in "  35" gives "H35" or "C35". A label matching neither prefix writes nothing.
            Select Case Strings.Left(Me.LabelThermometerPercent1.Text, 11)
                Case "- กลุ่มร้อน"
                    _WriterEncode.WriteLine("H" & Trim(Strings.Right(Me.LabelThermometerPercent1.Text, 4)))
                Case "- กลุ่มเย็น"
                    _WriterEncode.WriteLine("C" & Trim(Strings.Right(Me.LabelThermometerPercent1.Text, 4)))
            End Select
            ' The second percent label is encoded the same way, on its own line after the first.
            Select Case Strings.Left(Me.LabelThermometerPercent2.Text, 11)
                Case "- กลุ่มร้อน"
                    _WriterEncode.WriteLine("H" & Trim(Strings.Right(Me.LabelThermometerPercent2.Text, 4)))
                Case "- กลุ่มเย็น"
                    _WriterEncode.WriteLine("C" & Trim(Strings.Right(Me.LabelThermometerPercent2.Text, 4)))
            End Select
        Else
            ' These five "blank" lines stand in for the two label lines, the thermometer total and
            ' the two percent lines.
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
        End If
        ' Analysis 3 writes fourteen line-shape codes: the Bon shapes first, then the Lang shapes,
        ' each in YY, MM, DD, TT, YYMM, MMDD, DDTT order. The three change flags follow, giving
        ' seventeen lines that match the seventeen "blank" lines of the unchecked branch.
        If Me.CheckBoxPrintAnalyze3.Checked = True Then
            ' Each code is built the same way. A hidden shape gives "F". Otherwise the code is
            ' "T", then "D" for a dashed border or "S" for any other style, then a colour digit:
            ' Brown 1, Goldenrod 2, Blue 3, Green 4, Red 5, Gray 0. A visible dashed red shape
            ' gives "TD5"; a visible solid shape in an unlisted colour gives just "TS".
            Dim LineBorderStyle As String
            'LARA
            If Me.LineShapeDestinyYYBon.Visible = True Then
                LineBorderStyle = "T"
                ' Only DashStyle.Dash counts as dashed. Dot, DashDot and every other style produce
                ' "S".
                If Me.LineShapeDestinyYYBon.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                ' Color equality compares the stored value together with its named-colour state. A
                ' colour built from the same ARGB numbers, but not as the named colour, therefore
                ' matches no case and adds no digit.
                Select Case Me.LineShapeDestinyYYBon.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'LAMON
            If Me.LineShapeDestinyMMBon.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyMMBon.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyMMBon.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'LAWAN
            If Me.LineShapeDestinyDDBon.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyDDBon.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyDDBon.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'LATA
            If Me.LineShapeDestinyTTBon.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyTTBon.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyTTBon.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'LABUN
            If Me.LineShapeDestinyYYMMBon.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyYYMMBon.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyYYMMBon.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'LALUK
            If Me.LineShapeDestinyMMDDBon.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyMMDDBon.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyMMDDBon.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'LABATA
            If Me.LineShapeDestinyDDTTBon.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyDDTTBon.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyDDTTBon.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'YAM
            If Me.LineShapeDestinyYYLang.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyYYLang.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyYYLang.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'PALAI
            If Me.LineShapeDestinyMMLang.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyMMLang.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyMMLang.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'JORN
            If Me.LineShapeDestinyDDLang.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyDDLang.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyDDLang.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'RANG
            If Me.LineShapeDestinyTTLang.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyTTLang.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyTTLang.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'PEE
            If Me.LineShapeDestinyYYMMLang.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyYYMMLang.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyYYMMLang.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'BEE
            If Me.LineShapeDestinyMMDDLang.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyMMDDLang.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyMMDDLang.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            'MODJUN
            If Me.LineShapeDestinyDDTTLang.Visible = True Then
                LineBorderStyle = "T"
                If Me.LineShapeDestinyDDTTLang.BorderStyle = DashStyle.Dash Then
                    LineBorderStyle = LineBorderStyle & "D"
                Else
                    LineBorderStyle = LineBorderStyle & "S"
                End If
                Select Case Me.LineShapeDestinyDDTTLang.BorderColor
                    Case Brown
                        LineBorderStyle = LineBorderStyle & "1"
                    Case Goldenrod
                        LineBorderStyle = LineBorderStyle & "2"
                    Case Blue
                        LineBorderStyle = LineBorderStyle & "3"
                    Case Green
                        LineBorderStyle = LineBorderStyle & "4"
                    Case Red
                        LineBorderStyle = LineBorderStyle & "5"
                    Case Gray
                        LineBorderStyle = LineBorderStyle & "0"
                End Select
            Else
                LineBorderStyle = "F"
            End If
            _WriterEncode.WriteLine(LineBorderStyle)
            ' The three change flags close the section in YYMM, MMDD, DDTT order, directly after
            ' the fourteenth shape code.
            If _ChngYYMM = True Then
                _WriterEncode.WriteLine("T")
            Else
                _WriterEncode.WriteLine("F")
            End If
            If _ChngMMDD = True Then
                _WriterEncode.WriteLine("T")
            Else
                _WriterEncode.WriteLine("F")
            End If
            If _ChngDDTT = True Then
                _WriterEncode.WriteLine("T")
            Else
                _WriterEncode.WriteLine("F")
            End If
        Else
            ' Seventeen "blank" lines, one for each of the fourteen shape codes and three flags
            ' written when the box is checked.
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
            _WriterEncode.WriteLine("blank")
        End If

        ' The power line joins five counters, each zero-padded to three digits, in Ground, Gold,
        ' Water, Wood, Fire order, then appends the Element result for LabelRaSriDDBon. For counts
        ' 7, 42, 0, 115, 3 the digits read "007042000115003". A counter of 1000 or more keeps all
        ' its digits, so the later fields no longer sit at fixed three-character positions. This
        ' line is written whatever the check boxes say.
        Dim _PowerCount As String
        _PowerCount = IIf(Len(_PowerGround.ToString) = 1, "00" & _PowerGround.ToString,
            IIf(Len(_PowerGround.ToString) = 2, "0" & _PowerGround.ToString, _PowerGround.ToString)).ToString
        _PowerCount = _PowerCount & IIf(Len(_PowerGold.ToString) = 1, "00" & _PowerGold.ToString,
            IIf(Len(_PowerGold.ToString) = 2, "0" & _PowerGold.ToString, _PowerGold.ToString)).ToString
        _PowerCount = _PowerCount & IIf(Len(_PowerWater.ToString) = 1, "00" & _PowerWater.ToString,
            IIf(Len(_PowerWater.ToString) = 2, "0" & _PowerWater.ToString, _PowerWater.ToString)).ToString
        _PowerCount = _PowerCount & IIf(Len(_PowerWood.ToString) = 1, "00" & _PowerWood.ToString,
            IIf(Len(_PowerWood.ToString) = 2, "0" & _PowerWood.ToString, _PowerWood.ToString)).ToString
        _PowerCount = _PowerCount & IIf(Len(_PowerFire.ToString) = 1, "00" & _PowerFire.ToString,
            IIf(Len(_PowerFire.ToString) = 2, "0" & _PowerFire.ToString, _PowerFire.ToString)).ToString
        _PowerCount = _PowerCount & (Element(Me.LabelRaSriDDBon.Text, "BON"))
        _WriterEncode.WriteLine(_PowerCount)

        ' Analysis 2 reuses the _Name array for the bytes of LabelAnalyzeDestiny, one decimal
        ' value per line, as the last section. When unchecked, a single "blank" is written.
        If Me.CheckBoxPrintAnalyze2.Checked = True Then
            'ANALYZE Have only GOOD
            _Name = System.Text.Encoding.Default.GetBytes(Me.LabelAnalyzeDestiny.Text)
            For i As Integer = 0 To _Name.Length - 1
                _WriterEncode.WriteLine(_Name(i).ToString)
            Next
        Else
            _WriterEncode.WriteLine("blank")
        End If


        ' Both files are closed here, so they are complete on disk before the external program is
        ' started below.
        _WriterEncode.Close()
        _FileReadEncode.Close()


        ' Starts _Filename with _WorkDirectory as its working directory. Start returns without
        ' waiting for the program to exit.
        Dim _RunPrint As New Process
        _RunPrint.StartInfo.WorkingDirectory = _WorkDirectory
        _RunPrint.StartInfo.FileName = _Filename
        _RunPrint.Start()
        ' The seven form buttons are disabled and TimerEnablePrint is started. This method does
        ' not re-enable the buttons itself.
        Me.ButtonForm1.Enabled = False
        Me.ButtonForm2.Enabled = False
        Me.ButtonForm3.Enabled = False
        Me.ButtonForm4.Enabled = False
        Me.ButtonForm5.Enabled = False
        Me.ButtonForm6.Enabled = False
        Me.ButtonForm7.Enabled = False
        Me.TimerEnablePrint.Enabled = True

    End Sub


End Class
