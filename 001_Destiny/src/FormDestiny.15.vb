' Routes clicks on the five touch rows (day, month, year, time, conception) to one shared refresh.
' Each row's label handler writes that row's number, 1 to 5, into LabelTouchLine, resets all five
' column-touch labels to "0", then calls ActionTouchLine with an empty string. The matching text
' boxes forward their clicks to the label handlers, so clicking either control selects the same
' row. Form labels serve as shared state, holding the selected row and the column values as text.
Option Explicit On

Imports System.Object
Imports System.Math

Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

    Private Sub LabelDayTouch_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
        Handles LabelDayTouch.Click

        ' The row number is kept as text; day is 1, and the other handlers use 2 to 5 in the order
        ' month, year, time, conception.
        LabelTouchLine.Text = "1"
        ' Every column indicator is cleared, including this row's own, so a new row selection
        ' never carries over a column chosen earlier.
        LabelColumnDayTouch.Text = "0"
        LabelColumnMonthTouch.Text = "0"
        LabelColumnYearTouch.Text = "0"
        LabelColumnTimeTouch.Text = "0"
        LabelColumnConceptionTouch.Text = "0"
        ' The labels are written before this call, so anything it reads from them already reflects
        ' the new row and the cleared columns.
        ActionTouchLine("")

    End Sub

    Private Sub LabelMonthTouch_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
        Handles LabelMonthTouch.Click

        LabelTouchLine.Text = "2"
        LabelColumnDayTouch.Text = "0"
        LabelColumnMonthTouch.Text = "0"
        LabelColumnYearTouch.Text = "0"
        LabelColumnTimeTouch.Text = "0"
        LabelColumnConceptionTouch.Text = "0"
        ActionTouchLine("")

    End Sub

    Private Sub LabelYearTouch_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
        Handles LabelYearTouch.Click

        LabelTouchLine.Text = "3"
        LabelColumnDayTouch.Text = "0"
        LabelColumnMonthTouch.Text = "0"
        LabelColumnYearTouch.Text = "0"
        LabelColumnTimeTouch.Text = "0"
        LabelColumnConceptionTouch.Text = "0"
        ActionTouchLine("")

    End Sub

    Private Sub LabelTimeTouch_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
        Handles LabelTimeTouch.Click

        LabelTouchLine.Text = "4"
        LabelColumnDayTouch.Text = "0"
        LabelColumnMonthTouch.Text = "0"
        LabelColumnYearTouch.Text = "0"
        LabelColumnTimeTouch.Text = "0"
        LabelColumnConceptionTouch.Text = "0"
        ActionTouchLine("")

    End Sub

    Private Sub LabelConceptionTouch_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
        Handles LabelConceptionTouch.Click

        LabelTouchLine.Text = "5"
        LabelColumnDayTouch.Text = "0"
        LabelColumnMonthTouch.Text = "0"
        LabelColumnYearTouch.Text = "0"
        LabelColumnTimeTouch.Text = "0"
        LabelColumnConceptionTouch.Text = "0"
        ActionTouchLine("")

    End Sub

    Private Sub TextBoxDayTouch_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
        Handles TextBoxDayTouch.Click

        ' Reuses the label handler so both controls give the same result; the label handler reads
        ' neither sender nor e.
        LabelDayTouch_Click(sender, e)

    End Sub

    Private Sub TextBoxMonthTouch_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
        Handles TextBoxMonthTouch.Click

        LabelMonthTouch_Click(sender, e)

    End Sub

    Private Sub TextBoxYearTouch_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
        Handles TextBoxYearTouch.Click

        LabelYearTouch_Click(sender, e)

    End Sub

    Private Sub TextBoxTimeTouch_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
        Handles TextBoxTimeTouch.Click

        LabelTimeTouch_Click(sender, e)

    End Sub

    Private Sub TextBoxConceptionTouch_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
        Handles TextBoxConceptionTouch.Click

        ' The conception row forwards the same way as the other four rows, ending in row 5.
        LabelConceptionTouch_Click(sender, e)

    End Sub

End Class
