Public Class frmCal

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing a modal dialog this way returns DialogResult.Cancel.
        Me.Close()
    End Sub

    Private Sub btnToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToday.Click
        ' Stands in for the calendar's hidden today link.
        MonthCalendar1.SelectionStart = Today
    End Sub

End Class
