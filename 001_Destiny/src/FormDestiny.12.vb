' Turns two month-like codes into a one-symbol result, then turns that symbol into a fixed integer
' weight. BreathSecondaryMonth's output can be passed straight to BreathValue. For example, ("5",
' "9") gives "ด", and "ด" gives 126. Neither function keeps any state.
Imports System.Math
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Drawing2D
Imports System.Management
Partial Public Class FormDestiny
    Inherits Form
#Region "Property"
    'การคำนวณการทำงานของฤกษ์
    Public Function BreathSecondaryMonth(ByVal _RasriLang As String, ByVal _RasriLangYear As String) As String
        ' Stays empty when either code is not one of the exact strings "1" to "12"; for example,
        ' "01" or "13" matches no branch.
        Dim Result As String = ""
        ' The first code is read in pairs (1–2, 3–4 and so on), and each pair selects one row.
        ' Within a row, year codes n and n+6 give the same result, so each row has six distinct
        ' entries.
        Select Case _RasriLang
            ' This row follows the cycle น, ม, ฟ, ด, ฟ+, ท. Each later pair starts one step
            ' further along the same cycle.
            Case "3", "4"
                Select Case _RasriLangYear
                    Case "1", "7"
                        Result = "น"
                    Case "2", "8"
                        Result = "ม"
                    Case "3", "9"
                        Result = "ฟ"
                    Case "4", "10"
                        Result = "ด"
                    Case "5", "11"
                        Result = "ฟ+"
                    Case "6", "12"
                        Result = "ท"
                End Select
            ' Worked case: pair 5–6 with year "9" uses the "3","9" entry. That entry is "ด", the
            ' third step from ม.
            Case "5", "6"
                Select Case _RasriLangYear
                    Case "1", "7"
                        Result = "ม"
                    Case "2", "8"
                        Result = "ฟ"
                    Case "3", "9"
                        Result = "ด"
                    Case "4", "10"
                        Result = "ฟ+"
                    Case "5", "11"
                        Result = "ท"
                    Case "6", "12"
                        Result = "น"
                End Select
            Case "7", "8"
                Select Case _RasriLangYear
                    Case "1", "7"
                        Result = "ฟ"
                    Case "2", "8"
                        Result = "ด"
                    Case "3", "9"
                        Result = "ฟ+"
                    Case "4", "10"
                        Result = "ท"
                    Case "5", "11"
                        Result = "น"
                    Case "6", "12"
                        Result = "ม"
                End Select
            Case "9", "10"
                Select Case _RasriLangYear
                    Case "1", "7"
                        Result = "ด"
                    Case "2", "8"
                        Result = "ฟ+"
                    Case "3", "9"
                        Result = "ท"
                    Case "4", "10"
                        Result = "น"
                    Case "5", "11"
                        Result = "ม"
                    Case "6", "12"
                        Result = "ฟ"
                End Select
            Case "11", "12"
                Select Case _RasriLangYear
                    Case "1", "7"
                        Result = "ฟ+"
                    Case "2", "8"
                        Result = "ท"
                    Case "3", "9"
                        Result = "น"
                    Case "4", "10"
                        Result = "ม"
                    Case "5", "11"
                        Result = "ฟ"
                    Case "6", "12"
                        Result = "ด"
                End Select
            ' Although listed last, this pair continues the rotation: it starts at ท, the step
            ' just before row 3–4's starting point, น.
            Case "1", "2"
                Select Case _RasriLangYear
                    Case "1", "7"
                        Result = "ท"
                    Case "2", "8"
                        Result = "น"
                    Case "3", "9"
                        Result = "ม"
                    Case "4", "10"
                        Result = "ฟ"
                    Case "5", "11"
                        Result = "ด"
                    Case "6", "12"
                        Result = "ฟ+"
                End Select
        End Select
        Return Result
    End Function
    'ค่าสัมประสิทธิการทำงานของฤกษ์
    Public Function BreathValue(ByVal _Breath As String) As Integer
        ' Unlisted symbols, including the empty string from BreathSecondaryMonth, return 0.
        Dim Result As Integer = 0
        Select Case _Breath
            ' The "+" and "-" forms share their base symbol's value. BreathSecondaryMonth never
            ' produces those forms itself.
            Case "ม", "ม+", "ม-" : Result = 410
            Case "ฟ", "ฟ-" : Result = 115
            Case "ด", "ด+", "ด-" : Result = 126
            ' ฟ+ stands apart from ฟ and ฟ-: it weighs 17 rather than 115.
            Case "ฟ+" : Result = 17
            Case "ท", "ท+", "ท-" : Result = 28
            Case "น", "น+", "น-" : Result = 39
        End Select
        Return Result
    End Function
#End Region
End Class
