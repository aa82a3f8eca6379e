' Stand-in for the outside print program that Destiny's _Print starts: SINSAE.EXE for forms 1-6
' and quick print, RALSAVO.EXE for form 7 and quick print x2. The real program is not in the
' repository; this one build is copied under both names. It is a plain stand-in: started with no
' arguments in Destiny\FormN\, it reads the two files _Print wrote under _RunAsDrive ("C:\", which
' here is Destiny's run folder, two levels above the working folder, where "C:\DestinyPrint.dat"
' and "C:\DestinyPrintAnalyze.dat" are literal file names), decodes them by line position as
' _Print lays them out, and writes the decoded page as UTF-8 text to page.txt in its working
' folder, one "label: value" line per field.
Imports System.IO
Imports System.Text

Module PrintProgram

    Sub Main()
        Dim _Print() As String = File.ReadAllLines("../../C:\DestinyPrint.dat")
        Dim _Analyze() As String = File.ReadAllLines("../../C:\DestinyPrintAnalyze.dat")
        Dim _Page As New List(Of String)

        'DestinyPrint.dat
        _Page.Add("form: " & _Print(0))
        _Page.Add("birth date: " & _Print(1) & "/" & _Print(2) & "/" & _Print(3))
        _Page.Add("birth time: " & _Print(4))
        _Page.Add("conception: " & _Print(5))
        _Page.Add("gender: " & IIf(_Print(6) = "0", "male", "female").ToString)
        _Page.Add("output: " & IIf(_Print(7) = "prev", "preview", "print").ToString)
        _Page.Add("month transit start: " & _Print(8))
        _Page.Add("current year TH: " & _Print(9))
        _Page.Add("current year EN: " & _Print(10))
        _Page.Add("name: " & BytesToText(_Print, 11))

        'DestinyPrintAnalyze.dat: analysis 1 (five lines or five "blank")
        _Page.Add("DiThi group: " & _Analyze(0))
        _Page.Add("BriWar group: " & _Analyze(1))
        _Page.Add("temperature: " & _Analyze(2))
        _Page.Add("thermometer 1: " & _Analyze(3))
        _Page.Add("thermometer 2: " & _Analyze(4))
        'analysis 3: 14 line-shape codes (F hidden, or T + S/D + colour digit) and three change flags
        Dim _Lines() As String = {"LARA", "LAMON", "LAWAN", "LATA", "LABUN", "LALUK", "LABATA", _
                                  "YAM", "PALAI", "JORN", "RANG", "PEE", "BEE", "MODJUN"}
        For i As Integer = 0 To 13
            _Page.Add("line " & _Lines(i) & ": " & _Analyze(5 + i))
        Next
        _Page.Add("change YYMM: " & _Analyze(19))
        _Page.Add("change MMDD: " & _Analyze(20))
        _Page.Add("change DDTT: " & _Analyze(21))
        'five element counts, three digits each, then the day element
        Dim _Elements() As String = {"ground", "gold", "water", "wood", "fire"}
        For i As Integer = 0 To 4
            _Page.Add("power " & _Elements(i) & ": " & Mid(_Analyze(22), i * 3 + 1, 3))
        Next
        _Page.Add("day element: " & Mid(_Analyze(22), 16))
        'analysis 2: the analysis text
        _Page.Add("analysis: " & BytesToText(_Analyze, 23))

        File.WriteAllLines("page.txt", _Page)
    End Sub

    ' Text written as one decimal Encoding.Default byte per line from _Start to the end of the
    ' file, or the single line "blank" (empty text).
    Function BytesToText(ByVal _Lines() As String, ByVal _Start As Integer) As String
        If _Lines(_Start) = "blank" Then Return ""
        Dim _Bytes(_Lines.Length - _Start - 1) As Byte
        For i As Integer = _Start To _Lines.Length - 1
            _Bytes(i - _Start) = CByte(_Lines(i))
        Next
        Return Encoding.Default.GetString(_Bytes)
    End Function

End Module
