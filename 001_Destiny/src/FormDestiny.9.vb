' Picks which of ten numbered Bon and Lang label pairs match the age in LabelEventAge, and copies
' their text into the two event labels. MemoWaiJorn compares that age with a ladder of start-age
' labels on the form, and each two adjacent ladder steps map to one index from 1 to 10. Within a
' pair, the first step puts an asterisk on the Bon text and the second step puts it on the Lang
' text. The start-age labels and the numbered Bon and Lang labels must already hold their text
' before the method is called.
Option Explicit On
Imports System.Resources
Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gets the Lang text chosen by MemoWaiJorn, with an asterisk added when the age falls in the
    ''' second step of a pair.
    ''' </summary>
    Friend WithEvents LabelEventRasriWaiJornLang As System.Windows.Forms.Label
    ''' <summary>
    ''' Gets the Bon text chosen by MemoWaiJorn, with an asterisk added when the age falls in the
    ''' first step of a pair.
    ''' </summary>
    Friend WithEvents LabelEventRasriWaiJornBon As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the age as text, and every test reads it with CInt, so text that is not a number
    ''' raises InvalidCastException.
    ''' </summary>
    Friend WithEvents LabelEventAge As System.Windows.Forms.Label

    ''' <summary>
    ''' Each If is separate rather than ElseIf, so when ranges overlap the last matching block wins.
    ''' If no range holds the age, both event labels keep their earlier text. VB And does not
    ''' short-circuit, so both bounds of every test are converted even after the first one fails.
    ''' </summary>
    Public Sub MemoWaiJorn()
        ' Example: with LabelStartWaiJorn at 3, LabelStartWaiJorn5 at 8 and an age of 5, 3 <= 5 <
        ' 8 holds. Bon then gets the Bon1 text plus an asterisk, and Lang gets the plain Lang1
        ' text.
        If CInt(LabelStartWaiJorn.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn5.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon1.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang1.Text
        End If
        ' This is the second step of pair 1, so it uses the same index 1 texts but moves the
        ' asterisk to Lang.
        If CInt(LabelStartWaiJorn5.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn10.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon1.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang1.Text & "*"
        End If
        ' From here on, each further pair of steps raises the index by one, and the asterisk
        ' switches between Bon and Lang in the same way.
        If CInt(LabelStartWaiJorn10.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn15.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon2.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang2.Text
        End If
        If CInt(LabelStartWaiJorn15.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn20.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon2.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang2.Text & "*"
        End If
        If CInt(LabelStartWaiJorn20.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn25.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon3.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang3.Text
        End If
        If CInt(LabelStartWaiJorn25.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn30.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon3.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang3.Text & "*"
        End If
        If CInt(LabelStartWaiJorn30.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn35.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon4.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang4.Text
        End If
        If CInt(LabelStartWaiJorn35.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn40.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon4.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang4.Text & "*"
        End If
        If CInt(LabelStartWaiJorn40.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn45.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon5.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang5.Text
        End If
        If CInt(LabelStartWaiJorn45.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn50.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon5.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang5.Text & "*"
        End If
        If CInt(LabelStartWaiJorn50.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn55.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon6.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang6.Text
        End If
        If CInt(LabelStartWaiJorn55.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn60.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon6.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang6.Text & "*"
        End If
        If CInt(LabelStartWaiJorn60.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn65.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon7.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang7.Text
        End If
        If CInt(LabelStartWaiJorn65.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn70.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon7.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang7.Text & "*"
        End If
        If CInt(LabelStartWaiJorn70.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn75.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon8.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang8.Text
        End If
        If CInt(LabelStartWaiJorn75.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn80.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon8.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang8.Text & "*"
        End If
        If CInt(LabelStartWaiJorn80.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn85.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon9.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang9.Text
        End If
        ' The upper bound here is LabelStartWaiJorn85 plus 5. For example, a start of 88 covers
        ' ages 88 through 92.
        If CInt(LabelStartWaiJorn85.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn85.Text) + 5 Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon9.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang9.Text & "*"
        End If
        ' Pair 10 takes its range from LabelStartWaiJorn90 and LabelStartWaiJorn95.
        If CInt(LabelStartWaiJorn90.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn95.Text) Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon10.Text & "*"
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang10.Text
        End If
        ' The last step has no next ladder label, so its end is LabelStartWaiJorn95 plus 5. An age
        ' at or past that end leaves the labels as any earlier matching block set them.
        If CInt(LabelStartWaiJorn95.Text) <= CInt(LabelEventAge.Text) And CInt(LabelEventAge.Text) < CInt(LabelStartWaiJorn95.Text) + 5 Then
            LabelEventRasriWaiJornBon.Text = LabelRaSriWaiJornBon10.Text
            LabelEventRasriWaiJornLang.Text = LabelRaSriWaiJornLang10.Text & "*"
        End If
    End Sub
End Class
