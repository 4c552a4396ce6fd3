Imports myPNDBpc
Imports myPNDBpc.myPNDBDataSetTableAdapters

' The data layer and the main window: open a data file, show its records as tblOption row 1 says, add, change, delete and save them.
Public Class GridTests

    <Fact>
    Public Sub AdaptersRoundTripRecordsAndTheSettingsRow()
        Dim file As String = NewDataFile()
        Dim data As New myPNDBDataSet
        Dim options As New tblOptionTableAdapter
        Dim records As New tblPNDBTableAdapter
        options.Connection.ConnectionString = "Data Source=" & file
        records.Connection.ConnectionString = "Data Source=" & file

        options.Fill(data.tblOption)
        Dim r As myPNDBDataSet.tblOptionRow = data.tblOption.FindByOptionID(1)
        ' These are the defaults of tblOption row 1 in a new data file.
        Assert.Equal({"日時1", "文字8", "メモ", "標準", "しない", "昇順", "昇順", "最初", "1"}, {r.DateTime1Name, r.Title8Name, r.Note1Name, r.FontStile1PC, r.DateTime3Auto, r.SortKey3, r.TitleNameViewText2, r.DateTimeViewPosition, r.NoteNameViewText1})
        Assert.Equal({100S, 100S, 0S}, {r.DateTime3WitdhPC, r.Title8WitdhPC, r.FontSize1PC})
        ' An empty font name, like a font size of 0, means OptionFont uses its default.
        Assert.Equal("", r.FontName1PC)
        r.Title1Name = "名前"
        options.Update(data.tblOption)

        Dim moment As New Date(2026, 12, 15, 10, 30, 5)
        For id As Integer = 1 To 2
            Dim row As myPNDBDataSet.tblPNDBRow = data.tblPNDB.NewtblPNDBRow()
            row.PNDBID = id
            row.Title1 = "一, ""二"""
            data.tblPNDB.AddtblPNDBRow(row)
        Next
        data.tblPNDB(0).DateTime1 = moment
        ' Both rows are Added, so this Update runs the INSERT command twice.
        records.Update(data.tblPNDB)
        data.tblPNDB(1).Title1 = "y"
        data.tblPNDB(0).Delete()
        ' Row 0 is deleted by its original key and row 1 is updated, both in one Update.
        records.Update(data.tblPNDB)

        Dim again As New myPNDBDataSet
        options.Fill(again.tblOption)
        records.Fill(again.tblPNDB)
        Assert.Equal("名前", again.tblOption.FindByOptionID(1).Title1Name)
        Assert.Equal(1, again.tblPNDB.Count)
        Assert.Equal("y", again.tblPNDB(0).Title1)
        ' The remaining record is ID 2, which never had DateTime1 set.
        Assert.True(again.tblPNDB(0).IsDateTime1Null())

        again.tblPNDB(0).DateTime2 = moment
        ' The refilled row was accepted, so only its DateTime2 change is written; the date must
        ' read back equal to the second.
        records.Update(again.tblPNDB)
        records.Fill(again.tblPNDB)
        Assert.Equal(moment, again.tblPNDB(0).DateTime2)
    End Sub

    <Fact>
    Public Sub StartOpensTheLastFileAndShowsItsRecords()
        Dim file As String = NewDataFile()
        Exec(file, "INSERT INTO tblPNDB (PNDBID, Title1) VALUES (1, @p0), (2, @p1)", "りんご", "みかん")
        Using grid As frmGrid = OpenGrid(file)
            Assert.Equal(2, grid.DataGridView1.Rows.Count)
            Assert.Equal("りんご", grid.DataGridView1.Rows(0).Cells("Title1").Value)
            ' The connection string and LastFile both come from the file that was opened.
            Assert.Equal("Data Source=" & file, myConStr)
            Assert.Equal(file, myPNDBpc.My.Settings.LastFile)
        End Using
    End Sub

    <Fact>
    Public Sub StartAsksForAFileAndCancellingEndsTheProgram()
        ' With OpenAuto off, or on but with LastFile missing, the start asks for a file.
        For Each openAuto As Boolean In {False, True}
            Dim file As String = NewDataFile()
            If openAuto Then IO.File.Delete(file)
            myPNDBpc.My.Settings.OpenAuto = openAuto
            myPNDBpc.My.Settings.LastFile = file
            myPNDBpc.My.Settings.WindowBounds = New Rectangle(10, 20, 300, 200)
            Dim asked As Boolean = False
            WhenShown(Of Form)(Sub(dialog)
                                   asked = True
                                   dialog.Close()
                               End Sub)
            Using grid As New frmGrid
                grid.Show()
                Assert.True(asked)
                ' Cancelling closes the window during Load before tblPNDB is set, so FormClosing
                ' saves nothing and keeps the stored WindowBounds.
                Assert.False(grid.Visible)
                Assert.Equal(New Rectangle(10, 20, 300, 200), myPNDBpc.My.Settings.WindowBounds)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub GridShowsNamesWidthsAndDatePositionOfTheSettings()
        Dim file As String = NewDataFile()
        ' A width of 0 hides Title2, 150 is kept as is, and 3 is raised to the column's
        ' MinimumWidth.
        Exec(file, "UPDATE tblOption SET Title1Name = @p0, Note1Name = @p1, Title2WitdhPC = 0, DateTime3WitdhPC = 150, Title4WitdhPC = 3", "名前", "備考")
        Dim expected As New Dictionary(Of String, String) From {
            {"最初", "DateTime1 DateTime2 DateTime3 Title1 Title2 Title3 Title4 Title5 Title6 Title7 Title8 Note1"},
            {"中間", "Title1 Title2 Title3 Title4 Title5 Title6 Title7 Title8 DateTime1 DateTime2 DateTime3 Note1"},
            {"最後", "Title1 Title2 Title3 Title4 Title5 Title6 Title7 Title8 Note1 DateTime1 DateTime2 DateTime3"}}
        For Each position As String In {"最後", "中間", "最初"}
            Exec(file, "UPDATE tblOption SET DateTimeViewPosition = @p0", position)
            Using grid As frmGrid = OpenGrid(file)
                Dim columns As DataGridViewColumnCollection = grid.DataGridView1.Columns
                ' The order is compared by DisplayIndex, as set by ShowOption for each
                ' DateTimeViewPosition.
                Assert.Equal(expected(position), String.Join(" ", From c As DataGridViewColumn In columns Order By c.DisplayIndex Select c.Name))
                ' The date columns keep their default name, 日時3.
                Assert.Equal({"名前", "日時3", "備考"}, {columns("Title1").HeaderText, columns("DateTime3").HeaderText, columns("Note1").HeaderText})
                Assert.False(columns("Title2").Visible)
                Assert.True(columns("Title3").Visible)
                Assert.Equal({150, 100, columns("Title4").MinimumWidth}, {columns("DateTime3").Width, columns("Title3").Width, columns("Title4").Width})
            End Using
        Next
    End Sub

    <Fact>
    Public Sub FontTakesDefaultsForUnsetValuesAndTheStyleNamed()
        Dim file As String = NewDataFile()
        ' An empty style, like any other unknown text, falls to Regular.
        Dim cases As New Dictionary(Of String, FontStyle) From {{"標準", FontStyle.Regular}, {"太字", FontStyle.Bold}, {"斜体", FontStyle.Italic}, {"", FontStyle.Regular}}
        For Each stile As String In cases.Keys
            Exec(file, "UPDATE tblOption SET FontStile1PC = @p0", stile)
            Using grid As frmGrid = OpenGrid(file)
                Dim font As Font = grid.DataGridView1.DefaultCellStyle.Font
                Assert.Equal(cases(stile), font.Style)
                Assert.Equal(11.0F, font.Size)
                Assert.Equal("ＭＳ　Ｐゴシック", font.OriginalFontName)
            End Using
        Next
        Exec(file, "UPDATE tblOption SET FontName1PC = @p0, FontSize1PC = 14", "Serif")
        Using grid As frmGrid = OpenGrid(file)
            Assert.Equal(14.0F, grid.DataGridView1.DefaultCellStyle.Font.Size)
            Assert.Equal("Serif", grid.DataGridView1.DefaultCellStyle.Font.OriginalFontName)
        End Using
    End Sub

    <Fact>
    Public Sub RecordsAreSortedByTheFiveKeysInOrder()
        Dim file As String = NewDataFile()
        Exec(file, "INSERT INTO tblPNDB (PNDBID, Title1, Title2, Title3, DateTime1) VALUES (1, 'a', 'x', 'p', '2026-01-02'), (2, 'a', 'y', 'q', '2026-01-01'), (3, 'b', 'x', 'r', '2026-01-03'), (4, 'a', 'x', 's', '2026-01-04')")
        Dim ids As Func(Of frmGrid, String) = Function(grid) String.Join(",", From row As DataGridViewRow In grid.DataGridView1.Rows Select CType(row.DataBoundItem, DataRowView)("PNDBID"))
        ' 文字1 昇順, 文字2 降順, then key 4 (日時1) 降順; key 3 empty
        Exec(file, "UPDATE tblOption SET SortKey1Name = @p0, SortKey2Name = @p1, SortKey2 = @p2, DateTimeNameViewText1 = @p3, DateTimeNameViewText2 = @p2", "文字1", "文字2", "降順", "日時1")
        Using grid As frmGrid = OpenGrid(file)
            ' The sort is Title1 ASC, Title2 DESC, DateTime1 DESC; among the a rows, 2 (y) comes
            ' first, then 4 and 1 (x) by date 01-04 and 01-02, and then 3 (b).
            Assert.Equal("2,4,1,3", ids(grid))
        End Using
        ' key 5 (文字3) alone, 降順
        Exec(file, "UPDATE tblOption SET SortKey1Name = '', SortKey2Name = '', DateTimeNameViewText1 = '', TitleNameViewText1 = @p0, TitleNameViewText2 = @p1", "文字3", "降順")
        Using grid As frmGrid = OpenGrid(file)
            ' The sort is Title3 DESC alone: s, r, q and p give 4, 3, 2, 1.
            Assert.Equal("4,3,2,1", ids(grid))
        End Using
    End Sub

    <Fact>
    Public Sub NewRecordGetsNextIdTemplateAndAutoDatesAndSaveWritesIt()
        Dim file As String = NewDataFile()
        ' DateTime1 gets the time of creation and DateTime2 the time of every update, while
        ' DateTime3 keeps no automatic time.
        Exec(file, "UPDATE tblOption SET Template1 = @p0, DateTime1Auto = @p1, DateTime2Auto = @p2", "定型文", "作成時", "更新時")
        Exec(file, "INSERT INTO tblPNDB (PNDBID, Title1) VALUES (7, 'old')")
        Using grid As frmGrid = OpenGrid(file)
            Dim before As Date = Now
            grid.tsbAdd.PerformClick()
            Dim row As DataGridViewRow = grid.DataGridView1.CurrentRow
            Dim record As DataRowView = CType(row.DataBoundItem, DataRowView)
            ' The next ID after the existing 7, with Template1 as the note.
            Assert.Equal({8, "定型文"}, {record("PNDBID"), record("Note1")})
            Assert.InRange(CDate(record("DateTime1")), before, Now)
            Assert.InRange(CDate(record("DateTime2")), before, Now)
            Assert.True(IsDBNull(record("DateTime3")))
            Dim created As Date = record("DateTime1")

            ' The pause puts the edit time after the creation time, so DateTime2 falling within
            ' the range below shows that it was rewritten while DateTime1 was not.
            Threading.Thread.Sleep(20)
            Dim edited As Date = Now
            row.Cells("Title1").Value = "new"
            Assert.Equal(created, record("DateTime1"))
            Assert.InRange(CDate(record("DateTime2")), edited, Now)
            ' The edit box takes no more than the column holds.
            For Each limit In {New With {.Name = "Title1", .Length = 200}, New With {.Name = "Note1", .Length = 4000}, New With {.Name = "DateTime1", .Length = 32767}}
                grid.DataGridView1.CurrentCell = row.Cells(limit.Name)
                grid.DataGridView1.BeginEdit(True)
                Assert.Equal(limit.Length, CType(grid.DataGridView1.EditingControl, TextBox).MaxLength)
                grid.DataGridView1.EndEdit()
            Next
            grid.tsbSave.PerformClick()
        End Using
        ' The new record, with its edit and its template, reached the file.
        Assert.Equal("new", Exec(file, "SELECT Title1 FROM tblPNDB WHERE PNDBID = 8"))
        Assert.Equal("定型文", Exec(file, "SELECT Note1 FROM tblPNDB WHERE PNDBID = 8"))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesChangesAndDeletions()
        Dim file As String = NewDataFile()
        Exec(file, "INSERT INTO tblPNDB (PNDBID, Title1) VALUES (1, 'a'), (2, 'b')")
        ' Closing the window without Using runs FormClosing, which saves.
        Dim grid As frmGrid = OpenGrid(file)
        grid.DataGridView1.Rows(0).Cells("Title1").Value = "changed"
        ' RemoveAt marks the record deleted, and the save on close sends its DELETE.
        grid.TblPNDBBindingSource.RemoveAt(1)
        grid.Close()
        Assert.Equal(1L, Exec(file, "SELECT COUNT(*) FROM tblPNDB"))
        Assert.Equal("changed", Exec(file, "SELECT Title1 FROM tblPNDB WHERE PNDBID = 1"))
    End Sub

End Class
