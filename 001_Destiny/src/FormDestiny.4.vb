' Finishes the destiny analysis label by suggesting fire or water as a helpful element, based on
' the day (BON) and month (LANG) elements and on zero element power.
Imports System.IO.File
Imports System.IO.Directory
Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    Sub SubCheckTheKeyElement() '=> Sub ไม่สามารถประกาศ Type ได้
        ' A trailing three-character word would leave the sentence unfinished, so the group phrase
        ' completes it.
        If Microsoft.VisualBasic.Right(Trim(LabelAnalyzeDestiny.Text), 3) = "คือ" Then LabelAnalyzeDestiny.Text &= "ธาตุในกลุ่มดิถี"
        ' Fire is added only when fire power is zero, neither the BON element's supporting nor
        ' paired element is fire, and LANG is water or "2".
        If _PowerFire = 0 And ElementMeaning("ส่งเสริม", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) <> "ไฟ" And ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) <> "ไฟ" _
        And (ElementName(Element(LabelRaSriMMLang.Text, "LANG")) = "น้ำ" Or LabelRaSriMMLang.Text = "2") Then
            LabelAnalyzeDestiny.Text &= ", ธาตุให้คุณ คือ ไฟ "
        End If

        ' Mirrors the fire rule for water, with "8" as the LANG value.
        If _PowerWater = 0 And ElementMeaning("ส่งเสริม", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) <> "น้ำ" And ElementMeaning("คู่ธาตุ", ElementName(Element(LabelRaSriDDBon.Text, "BON"))) <> "น้ำ" _
     And (ElementName(Element(LabelRaSriMMLang.Text, "LANG")) = "ไฟ" Or LabelRaSriMMLang.Text = "8") Then
            LabelAnalyzeDestiny.Text &= ", ธาตุให้คุณ คือ น้ำ "
        End If
        ' Trim drops the trailing space before the closing parenthesis.
        LabelAnalyzeDestiny.Text = Trim(LabelAnalyzeDestiny.Text) & ")"
    End Sub '=> End Sub ไม่สามารถใช้ As Type End Sub ได้

End Class
