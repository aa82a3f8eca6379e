' Lets the user drag the window by any client point and hides it from a close picture box,
' clearing FormDestiny's display flag.
Imports System.Drawing.Drawing2D

Public Class FormDisplayDestiny
    Public Const WM_NCHITTEST As Long = &H84

    Public Const HTCAPTION As Long = 2
    Public Const HTCLIENT As Long = 1

    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        Select Case m.Msg
            Case WM_NCHITTEST
                ' Default handling runs first, so only hits already reported as client area become
                ' caption hits, which makes Windows move the window on drag.
                If m.Result.ToInt32 = HTCLIENT Then
                    m.Result = New IntPtr(HTCAPTION)
                End If
        End Select
    End Sub

    Private Sub PictureBoxDisplayDestinyClose_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDisplayDestinyClose.Click
        ' Hidden rather than closed, so the form can be reused.
        Me.Hide()
        FormDestiny._ShowFormDisplayDestiny = False
    End Sub

End Class
