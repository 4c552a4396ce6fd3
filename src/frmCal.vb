Public Class frmCal

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing a modal dialog this way returns DialogResult.Cancel.
        Me.Close()
    End Sub

    Private Sub btnToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToday.Click
        ' Stands in for the calendar's hidden today link.
        MonthCalendar1.SelectionStart = Today
    End Sub

    Private Sub frmCal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Mono draws the calendar wider than the designer's client area: the window takes its width and margins.
        Me.ClientSize = New Size(MonthCalendar1.Right + MonthCalendar1.Left, Me.ClientSize.Height)
    End Sub

End Class
