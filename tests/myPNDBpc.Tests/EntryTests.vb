Imports myPNDBpc

' カレンダー and リスト on the main window: a date or a value for the current cell.
Public Class EntryTests

    <Fact>
    Public Sub CalendarPutsTheChosenDateIntoTheDateCell()
        Dim file As String = NewDataFile()
        Exec(file, "UPDATE tblOption SET DateTime3Auto = @p0", "更新時")
        Exec(file, "INSERT INTO tblPNDB (PNDBID, Title1) VALUES (1, 'a')")
        Using grid As frmGrid = OpenGrid(file)
            Dim cell As DataGridViewCell = grid.DataGridView1.Rows(0).Cells("DateTime1")
            grid.DataGridView1.CurrentCell = cell
            ' An edit is left open, which tsbCal_Click ends before it reads the cell.
            grid.DataGridView1.BeginEdit(False)
            WhenShown(Of frmCal)(Sub(f)
                                     ' The cell is empty, so the calendar opens at today.
                                     Assert.Equal(Today, f.MonthCalendar1.SelectionStart.Date)
                                     ' The calendar must lie wholly inside the dialog's client
                                     ' area.
                                     Assert.InRange(f.MonthCalendar1.Right, 0, f.ClientSize.Width)
                                     f.MonthCalendar1.SelectionStart = New Date(2026, 3, 5)
                                     f.btnOk.PerformClick()
                                 End Sub)
            grid.tsbCal.PerformClick()
            Assert.Equal(New Date(2026, 3, 5), cell.Value)
            Assert.IsType(Of Date)(grid.DataGridView1.Rows(0).Cells("DateTime3").Value)

            ' The second opening starts at the cell's date, and Cancel must leave that date in
            ' place.
            WhenShown(Of frmCal)(Sub(f)
                                     Assert.Equal(New Date(2026, 3, 5), f.MonthCalendar1.SelectionStart.Date)
                                     f.MonthCalendar1.SelectionStart = New Date(2026, 4, 1)
                                     f.btnCancel.PerformClick()
                                 End Sub)
            grid.tsbCal.PerformClick()
            Assert.Equal(New Date(2026, 3, 5), cell.Value)
            grid.tsbSave.PerformClick()
        End Using
        ' The date column is read back as text and parsed, so only the date value is compared.
        Assert.Equal(New Date(2026, 3, 5), Date.Parse(Exec(file, "SELECT DateTime1 FROM tblPNDB")))
    End Sub

    <Fact>
    Public Sub ListOffersTheColumnsDistinctValuesSortedAndPutsTheChosenOneIntoTheCell()
        Dim file As String = NewDataFile()
        Exec(file, "UPDATE tblOption SET FontStile1PC = @p0", "太字")
        ' The values include a duplicate b, an empty string and a null; the list must drop the
        ' last two and show each other value once, sorted.
        Exec(file, "INSERT INTO tblPNDB (PNDBID, Title2) VALUES (1, 'なし'), (2, 'b'), (3, 'a'), (4, 'b'), (5, ''), (6, NULL)")
        Using grid As frmGrid = OpenGrid(file)
            Dim cell As DataGridViewCell = grid.DataGridView1.Rows(5).Cells("Title2")
            grid.DataGridView1.CurrentCell = cell
            grid.DataGridView1.BeginEdit(False)
            WhenShown(Of frmList)(Sub(f)
                                      Assert.Equal({"a", "b", "なし"}, f.ListBox1.Items.Cast(Of String)())
                                      ' The list's font follows FontStile1PC, as the grid's font
                                      ' does.
                                      Assert.Equal(FontStyle.Bold, f.ListBox1.Font.Style)
                                      f.ListBox1.SelectedItem = "b"
                                      f.btnNyuuryoku.PerformClick()
                                  End Sub)
            grid.tsbList.PerformClick()
            Assert.Equal("b", cell.Value)

            ' Closing with a selection, and choosing 入力 with nothing selected, must both leave the
            ' cell at b.
            WhenShown(Of frmList)(Sub(f)
                                      f.ListBox1.SelectedItem = "a"
                                      f.btnClose.PerformClick()
                                  End Sub)
            grid.tsbList.PerformClick()
            WhenShown(Of frmList)(Sub(f) f.btnNyuuryoku.PerformClick())
            grid.tsbList.PerformClick()
            Assert.Equal("b", cell.Value)
            grid.tsbSave.PerformClick()
        End Using
        Assert.Equal("b", Exec(file, "SELECT Title2 FROM tblPNDB WHERE PNDBID = 6"))
    End Sub

    <Fact>
    Public Sub CalendarAndListDoNothingOnACellOfAnotherColumn()
        Dim file As String = NewDataFile()
        Exec(file, "INSERT INTO tblPNDB (PNDBID, Title1, Note1) VALUES (1, 'a', 'n')")
        Using grid As frmGrid = OpenGrid(file)
            ' Note1 is neither a date nor a text column, and each button accepts only columns
            ' whose names start with DateTime or Title.
            For Each pair In {(column:="Note1", button:=grid.tsbCal), (column:="Title1", button:=grid.tsbCal), (column:="DateTime1", button:=grid.tsbList)}
                Dim opened As Boolean = False
                Dim timer As Timer = WhenShown(Of Form)(Sub(f)
                                                            opened = True
                                                            f.Close()
                                                        End Sub)
                grid.DataGridView1.CurrentCell = grid.DataGridView1.Rows(0).Cells(pair.column)
                pair.button.PerformClick()
                ' The timer is disposed so that its unused handler does not catch a form shown
                ' later.
                timer.Dispose()
                Assert.False(opened, pair.column)
            Next
            ' Nothing was written into the cells along the way.
            Assert.Equal("n", grid.DataGridView1.Rows(0).Cells("Note1").Value)
        End Using
    End Sub

End Class
