' Turns a pair of numeric codes, each written as one of the strings "1" to "12", into one of
' twelve Thai-script names using a fixed 12-by-12 table built from nested Select Case blocks. The
' outer code picks a row and the inner code picks a column. Every row holds the same twelve-name
' sequence as the header comment, rotated one step further right than the row above it, so the
' result is the name at position ((second − first) mod 12) + 1 in that list. The function reads no
' form state, and codes that are not one of the exact strings "1" to "12" give an empty string.
Imports System.IO.Ports

Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

#Region " ฟังชั่น "

    '//// 21oct2013 - ชื่อฟังชั่นธาตุเจ้าเรือน
    ' * 1 : ไท้ส่วย
    ' * 2 : ไท้เอี้ยง
    ' * 3 : ซึงมึ้ง
    ' * 4 : ไท้อิม
    ' * 5 : โหงวกุ้ย
    ' * 6 : ซี้ฮู้
    ' * 7 : ส่วยผั่ว
    ' * 8 : เล่งเต็ก
    ' * 9 : แปะโฮ้ว
    ' * 10 : ฮกแช
    ' * 11 : เทียนเก้า
    ' * 12 : แป่ฮู้
    ' *1 : ราศรีประจำตัว [พิจารณาปีเกิด]
    ' *2 : ราศรีประจำตัว [พิจารณาเดือนเกิด]
    Function CabYiThiSwy(ByVal _RasriLangYear As String, ByVal _RasriLang As String) As String
        ' Starts empty so that a code outside "1" to "12" in either argument falls through both
        ' Select blocks and is returned as "", not as a name.
        Dim _result As String = ""
        ' Matches exact strings, not numbers, so "01", " 1" or "13" select no row; callers must
        ' pass the bare digits with no padding.
        Select Case _RasriLangYear
            Case "1"
                ' In row "1" the column order is the same as the header list, so column n gives
                ' the nth name, for example "5" gives โหงวกุ้ย.
                Select Case _RasriLang
                    Case "1"
                        _result = "ไท้ส่วย"
                    Case "2"
                        _result = "ไท้เอี้ยง"
                    Case "3"
                        _result = "ซึงมึ้ง"
                    Case "4"
                        _result = "ไท้อิม"
                    Case "5"
                        _result = "โหงวกุ้ย"
                    Case "6"
                        _result = "ซี้ฮู้"
                    Case "7"
                        _result = "ส่วยผั่ว"
                    Case "8"
                        _result = "เล่งเต็ก"
                    Case "9"
                        _result = "แปะโฮ้ว"
                    Case "10"
                        _result = "ฮกแช"
                    Case "11"
                        _result = "เทียนเก้า"
                    Case "12"
                        _result = "แป่ฮู้"
                End Select
            ' Row "2" is row "1" shifted right by one, so column "1" wraps around to the 12th
            ' name, แป่ฮู้, because (1 − 2) mod 12 = 11, plus 1, gives 12. Column "2" lands on the
            ' first name.
            Case "2"
                Select Case _RasriLang
                    Case "1"
                        _result = "แป่ฮู้"
                    Case "2"
                        _result = "ไท้ส่วย"
                    Case "3"
                        _result = "ไท้เอี้ยง"
                    Case "4"
                        _result = "ซึงมึ้ง"
                    Case "5"
                        _result = "ไท้อิม"
                    Case "6"
                        _result = "โหงวกุ้ย"
                    Case "7"
                        _result = "ซี้ฮู้"
                    Case "8"
                        _result = "ส่วยผั่ว"
                    Case "9"
                        _result = "เล่งเต็ก"
                    Case "10"
                        _result = "แปะโฮ้ว"
                    Case "11"
                        _result = "ฮกแช"
                    Case "12"
                        _result = "เทียนเก้า"
                End Select
            ' Shifted by two: for column "1", (1 − 3) mod 12 = 10, plus 1, gives position 11,
            ' เทียนเก้า. As in every row, the matching column "3" gives ไท้ส่วย.
            Case "3"
                Select Case _RasriLang
                    Case "1"
                        _result = "เทียนเก้า"
                    Case "2"
                        _result = "แป่ฮู้"
                    Case "3"
                        _result = "ไท้ส่วย"
                    Case "4"
                        _result = "ไท้เอี้ยง"
                    Case "5"
                        _result = "ซึงมึ้ง"
                    Case "6"
                        _result = "ไท้อิม"
                    Case "7"
                        _result = "โหงวกุ้ย"
                    Case "8"
                        _result = "ซี้ฮู้"
                    Case "9"
                        _result = "ส่วยผั่ว"
                    Case "10"
                        _result = "เล่งเต็ก"
                    Case "11"
                        _result = "แปะโฮ้ว"
                    Case "12"
                        _result = "ฮกแช"
                End Select
            ' Shifted by three: column "1" gives position 10, ฮกแช, and column "12" gives (12 − 4)
            ' + 1 = 9, แปะโฮ้ว.
            Case "4"
                Select Case _RasriLang
                    Case "1"
                        _result = "ฮกแช"
                    Case "2"
                        _result = "เทียนเก้า"
                    Case "3"
                        _result = "แป่ฮู้"
                    Case "4"
                        _result = "ไท้ส่วย"
                    Case "5"
                        _result = "ไท้เอี้ยง"
                    Case "6"
                        _result = "ซึงมึ้ง"
                    Case "7"
                        _result = "ไท้อิม"
                    Case "8"
                        _result = "โหงวกุ้ย"
                    Case "9"
                        _result = "ซี้ฮู้"
                    Case "10"
                        _result = "ส่วยผั่ว"
                    Case "11"
                        _result = "เล่งเต็ก"
                    Case "12"
                        _result = "แปะโฮ้ว"
                End Select
            ' Shifted by four: column "10" gives (10 − 5) + 1 = 6, ซี้ฮู้, and column "1" wraps to
            ' position 9, แปะโฮ้ว.
            Case "5"
                Select Case _RasriLang
                    Case "1"
                        _result = "แปะโฮ้ว"
                    Case "2"
                        _result = "ฮกแช"
                    Case "3"
                        _result = "เทียนเก้า"
                    Case "4"
                        _result = "แป่ฮู้"
                    Case "5"
                        _result = "ไท้ส่วย"
                    Case "6"
                        _result = "ไท้เอี้ยง"
                    Case "7"
                        _result = "ซึงมึ้ง"
                    Case "8"
                        _result = "ไท้อิม"
                    Case "9"
                        _result = "โหงวกุ้ย"
                    Case "10"
                        _result = "ซี้ฮู้"
                    Case "11"
                        _result = "ส่วยผั่ว"
                    Case "12"
                        _result = "เล่งเต็ก"
                End Select
            ' Shifted by five: column "1" gives (1 − 6) mod 12 = 7, plus 1, which is 8, เล่งเต็ก.
            ' Column "6" returns to the first name.
            Case "6"
                Select Case _RasriLang
                    Case "1"
                        _result = "เล่งเต็ก"
                    Case "2"
                        _result = "แปะโฮ้ว"
                    Case "3"
                        _result = "ฮกแช"
                    Case "4"
                        _result = "เทียนเก้า"
                    Case "5"
                        _result = "แป่ฮู้"
                    Case "6"
                        _result = "ไท้ส่วย"
                    Case "7"
                        _result = "ไท้เอี้ยง"
                    Case "8"
                        _result = "ซึงมึ้ง"
                    Case "9"
                        _result = "ไท้อิม"
                    Case "10"
                        _result = "โหงวกุ้ย"
                    Case "11"
                        _result = "ซี้ฮู้"
                    Case "12"
                        _result = "ส่วยผั่ว"
                End Select
            ' Shifted by six, half the cycle, so columns "1" and "7" sit exactly opposite: column
            ' "1" gives position 7, ส่วยผั่ว, and column "12" gives (12 − 7) + 1 = 6, ซี้ฮู้.
            Case "7"
                Select Case _RasriLang
                    Case "1"
                        _result = "ส่วยผั่ว"
                    Case "2"
                        _result = "เล่งเต็ก"
                    Case "3"
                        _result = "แปะโฮ้ว"
                    Case "4"
                        _result = "ฮกแช"
                    Case "5"
                        _result = "เทียนเก้า"
                    Case "6"
                        _result = "แป่ฮู้"
                    Case "7"
                        _result = "ไท้ส่วย"
                    Case "8"
                        _result = "ไท้เอี้ยง"
                    Case "9"
                        _result = "ซึงมึ้ง"
                    Case "10"
                        _result = "ไท้อิม"
                    Case "11"
                        _result = "โหงวกุ้ย"
                    Case "12"
                        _result = "ซี้ฮู้"
                End Select
            ' Shifted by seven: column "1" gives (1 − 8) mod 12 = 5, plus 1, which is 6, ซี้ฮู้.
            ' Column "12" gives position 5, โหงวกุ้ย.
            Case "8"
                Select Case _RasriLang
                    Case "1"
                        _result = "ซี้ฮู้"
                    Case "2"
                        _result = "ส่วยผั่ว"
                    Case "3"
                        _result = "เล่งเต็ก"
                    Case "4"
                        _result = "แปะโฮ้ว"
                    Case "5"
                        _result = "ฮกแช"
                    Case "6"
                        _result = "เทียนเก้า"
                    Case "7"
                        _result = "แป่ฮู้"
                    Case "8"
                        _result = "ไท้ส่วย"
                    Case "9"
                        _result = "ไท้เอี้ยง"
                    Case "10"
                        _result = "ซึงมึ้ง"
                    Case "11"
                        _result = "ไท้อิม"
                    Case "12"
                        _result = "โหงวกุ้ย"
                End Select
            ' Shifted by eight: column "3" gives (3 − 9) mod 12 = 6, plus 1, which is 7, ส่วยผั่ว.
            ' Column "9" is the diagonal entry and gives ไท้ส่วย.
            Case "9"
                Select Case _RasriLang
                    Case "1"
                        _result = "โหงวกุ้ย"
                    Case "2"
                        _result = "ซี้ฮู้"
                    Case "3"
                        _result = "ส่วยผั่ว"
                    Case "4"
                        _result = "เล่งเต็ก"
                    Case "5"
                        _result = "แปะโฮ้ว"
                    Case "6"
                        _result = "ฮกแช"
                    Case "7"
                        _result = "เทียนเก้า"
                    Case "8"
                        _result = "แป่ฮู้"
                    Case "9"
                        _result = "ไท้ส่วย"
                    Case "10"
                        _result = "ไท้เอี้ยง"
                    Case "11"
                        _result = "ซึงมึ้ง"
                    Case "12"
                        _result = "ไท้อิม"
                End Select
            ' Shifted by nine: column "1" gives position 4, ไท้อิม, and column "12" gives (12 −
            ' 10) + 1 = 3, ซึงมึ้ง.
            Case "10"
                Select Case _RasriLang
                    Case "1"
                        _result = "ไท้อิม"
                    Case "2"
                        _result = "โหงวกุ้ย"
                    Case "3"
                        _result = "ซี้ฮู้"
                    Case "4"
                        _result = "ส่วยผั่ว"
                    Case "5"
                        _result = "เล่งเต็ก"
                    Case "6"
                        _result = "แปะโฮ้ว"
                    Case "7"
                        _result = "ฮกแช"
                    Case "8"
                        _result = "เทียนเก้า"
                    Case "9"
                        _result = "แป่ฮู้"
                    Case "10"
                        _result = "ไท้ส่วย"
                    Case "11"
                        _result = "ไท้เอี้ยง"
                    Case "12"
                        _result = "ซึงมึ้ง"
                End Select
            ' Shifted by ten: column "1" gives (1 − 11) mod 12 = 2, plus 1, which is 3, ซึงมึ้ง.
            ' Column "12" gives position 2, ไท้เอี้ยง.
            Case "11"
                Select Case _RasriLang
                    Case "1"
                        _result = "ซึงมึ้ง"
                    Case "2"
                        _result = "ไท้อิม"
                    Case "3"
                        _result = "โหงวกุ้ย"
                    Case "4"
                        _result = "ซี้ฮู้"
                    Case "5"
                        _result = "ส่วยผั่ว"
                    Case "6"
                        _result = "เล่งเต็ก"
                    Case "7"
                        _result = "แปะโฮ้ว"
                    Case "8"
                        _result = "ฮกแช"
                    Case "9"
                        _result = "เทียนเก้า"
                    Case "10"
                        _result = "แป่ฮู้"
                    Case "11"
                        _result = "ไท้ส่วย"
                    Case "12"
                        _result = "ไท้เอี้ยง"
                End Select
            ' Shifted by eleven, so this row is row "1" shifted left by one: column "1" gives
            ' position 2, ไท้เอี้ยง, and column "12" gives ไท้ส่วย. If a name in the sequence is
            ' changed, the same change must be made in all twelve rows to keep the rotation
            ' consistent.
            Case "12"
                Select Case _RasriLang
                    Case "1"
                        _result = "ไท้เอี้ยง"
                    Case "2"
                        _result = "ซึงมึ้ง"
                    Case "3"
                        _result = "ไท้อิม"
                    Case "4"
                        _result = "โหงวกุ้ย"
                    Case "5"
                        _result = "ซี้ฮู้"
                    Case "6"
                        _result = "ส่วยผั่ว"
                    Case "7"
                        _result = "เล่งเต็ก"
                    Case "8"
                        _result = "แปะโฮ้ว"
                    Case "9"
                        _result = "ฮกแช"
                    Case "10"
                        _result = "เทียนเก้า"
                    Case "11"
                        _result = "แป่ฮู้"
                    Case "12"
                        _result = "ไท้ส่วย"
                End Select
        End Select
        ' Assigning to the function name sets the return value; the method has this single exit,
        ' so the result is either one name from the table or the empty default.
        CabYiThiSwy = _result
    End Function

#End Region


End Class
