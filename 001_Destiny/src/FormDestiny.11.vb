' Maps numeric text codes, 1 through 12 (10 for one table), to short Thai strings through
' independent Select Case lookups that share no state and can be called in any order. The table of
' year names accepts zero-padded codes; the other tables accept only unpadded codes. Any code
' outside a table yields an empty string rather than an error.
Partial Public Class FormDestiny
    Inherits Form

#Region "1.RasriHistory เสียงประจำ"
    ''' <summary>
    ''' Compares strings, not numbers, so "1" and "01" both match, but " 1", "001" or "13" fall
    ''' through and return the empty default.
    ''' </summary>
    Function Constellation(ByVal _RasriLang As String) As String
        Constellation = ""
        Select Case _RasriLang
            ' Padded forms are listed only up to "09" because "10" to "12" already have two
            ' digits.
            Case "1", "01"
                Constellation = "ชวด"
            Case "2", "02"
                Constellation = "ฉลู"
            Case "3", "03"
                Constellation = "ขาล"
            Case "4", "04"
                Constellation = "เถาะ"
            Case "5", "05"
                Constellation = "มะโรง"
            Case "6", "06"
                Constellation = "มะเส็ง"
            Case "7", "07"
                Constellation = "มะเมีย"
            Case "8", "08"
                Constellation = "มะแม"
            Case "9", "09"
                Constellation = "วอก"
            Case "10"
                Constellation = "ระกา"
            Case "11"
                Constellation = "จอ"
            Case "12"
                Constellation = "กุน"
        End Select
        Return Constellation
    End Function
    ''' <summary>
    ''' The table repeats every six codes, so code n and n+6 give the same result; for example, "3"
    ''' and "9" both return "ฟ+". A padded code such as "01" returns empty.
    ''' </summary>
    Function BreathYear1(ByVal _RasriLang As String) As String
        BreathYear1 = ""
        Select Case _RasriLang
            Case "1", "7"
                BreathYear1 = "ฟ"
            Case "2", "8"
                BreathYear1 = "ด"
            Case "3", "9"
                BreathYear1 = "ฟ+"
            Case "4", "10"
                BreathYear1 = "ท"
            Case "5", "11"
                BreathYear1 = "น"
            Case "6", "12"
                BreathYear1 = "ม"
        End Select
        Return BreathYear1
    End Function
    ''' <summary>
    ''' Repeats every six codes like BreathYear1 and is that table shifted by three:
    ''' BreathYear2("1") = "ท" = BreathYear1("4"), and BreathYear2("4") = "ฟ" = BreathYear1("1").
    ''' </summary>
    Function BreathYear2(ByVal _RasriLang As String) As String
        BreathYear2 = ""
        Select Case _RasriLang
            Case "1", "7"
                BreathYear2 = "ท"
            Case "2", "8"
                BreathYear2 = "น"
            Case "3", "9"
                BreathYear2 = "ม"
            Case "4", "10"
                BreathYear2 = "ฟ"
            Case "5", "11"
                BreathYear2 = "ด"
            Case "6", "12"
                BreathYear2 = "ฟ+"
        End Select
        Return BreathYear2
    End Function
    '************************************** Sâi Rasri Bon ****************************************	
    Function BreathRasriBon(ByVal _RasriBon As String) As String
        ' Valid only for "1" to "10", so "11" and "12" return empty. Code k and k+5 share a letter
        ' with opposite signs, e.g. "1" gives "ด+" and "6" gives "ด-".
        BreathRasriBon = ""
        Select Case _RasriBon
            Case "1"
                BreathRasriBon = "ด+"
            Case "2"
                BreathRasriBon = "ท-"
            Case "3"
                BreathRasriBon = "น+"
            Case "4"
                BreathRasriBon = "ม-"
            Case "5"
                BreathRasriBon = "ฟ+"
            Case "6"
                BreathRasriBon = "ด-"
            Case "7"
                BreathRasriBon = "ท+"
            Case "8"
                BreathRasriBon = "น-"
            Case "9"
                BreathRasriBon = "ม+"
            Case "10"
                BreathRasriBon = "ฟ-"
        End Select
        Return BreathRasriBon
    End Function
    '************************************** Eood Sâi Rasri Bon ****************************************
#End Region


#Region "4.Sai Rumklum Eood Prajum Buetsapa"

    ''' <summary>
    ''' Consecutive code pairs share a result: "3" and "4" give "ม", and "1" and "2" give "น".
    ''' Padded codes such as "03" return empty.
    ''' </summary>
    Function BreathMainMonth(ByVal _RasriLang As String) As String
        BreathMainMonth = ""
        Select Case _RasriLang
            Case "3", "4"
                BreathMainMonth = "ม"
            Case "5", "6"
                BreathMainMonth = "ฟ"
            Case "7", "8"
                BreathMainMonth = "ฟ+"
            Case "9", "10"
                BreathMainMonth = "ด"
            Case "11", "12"
                BreathMainMonth = "ท"
            Case "1", "2"
                BreathMainMonth = "น"
        End Select
        Return BreathMainMonth
    End Function
#End Region
 
End Class
