Imports myPNDBpc
Imports myPNDBpc.myPNDBDataSetTableAdapters

' csvへエクスポート and 取込 in the settings window.
Public Class CsvTests

    ''' <summary>
    ''' These are the CSV columns in file order; the records are compared on these alone, because
    ''' import gives new PNDBIDs.
    ''' </summary>
    Private ReadOnly columns As String() = {"DateTime1", "DateTime2", "DateTime3", "Title1", "Title2", "Title3", "Title4", "Title5", "Title6", "Title7", "Title8", "Note1", "Tag1"}

    ''' <summary>
    ''' Reads every record of a data file into a fresh data set, apart from any form's data.
    ''' </summary>
    Private Function Records(ByVal file As String) As myPNDBDataSet.tblPNDBDataTable
        Dim data As New myPNDBDataSet
        Dim adapter As New tblPNDBTableAdapter
        adapter.Connection.ConnectionString = "Data Source=" & file
        adapter.Fill(data.tblPNDB)
        Return data.tblPNDB
    End Function

    <Fact>
    Public Sub ExportedRecordsImportIntoANewDataFileAsTheSameRecords()
        Dim source As String = NewDataFile()
        ' Record 1 holds a comma, doubled quotes and a CRLF and leaves DateTime2 null, so every
        ' quoting rule and an empty field are written.
        Exec(source, "INSERT INTO tblPNDB (PNDBID, DateTime1, DateTime3, Title1, Title2, Note1, Tag1) VALUES (1, @p0, @p1, @p2, @p3, @p4, @p5)",
             New Date(2026, 12, 15, 10, 30, 5), New Date(2027, 1, 2), "a,b", "say ""hi""", "一行目" & vbCrLf & "二行目", "t")
        Exec(source, "INSERT INTO tblPNDB (PNDBID, Title1, Note1) VALUES (2, @p0, @p1)", "日本語", "x" & vbLf & "y,""z""")
        Dim csv As String = IO.Path.GetTempFileName()
        Using grid As frmGrid = OpenGrid(source)
            InOptions(grid, Sub(f)
                                f.ExportCsv(csv)
                                f.tsbClose.PerformClick()
                            End Sub)
        End Using
        Dim text As String = IO.File.ReadAllText(csv, System.Text.Encoding.Default)
        ' Traced through CsvField: DateTime1 becomes 2026/12/15 10:30:05, null DateTime2 becomes
        ' an empty field, DateTime3 becomes 2027/01/02 00:00:00, a,b is quoted, and the inner
        ' quotes of say "hi" are doubled.
        Assert.StartsWith(String.Join(",", columns) & Environment.NewLine & "2026/12/15 10:30:05,,2027/01/02 00:00:00,""a,b"",""say """"hi"""""",", text)

        Dim target As String = NewDataFile()
        ' The target already holds ID 5, and the checks below expect the two imported records at
        ' IDs 6 and 7.
        Exec(target, "INSERT INTO tblPNDB (PNDBID, Title1) VALUES (5, 'old')")
        Using grid As frmGrid = OpenGrid(target)
            InOptions(grid, Sub(f)
                                f.ImportCsv(csv)
                                f.tsbClose.PerformClick()
                            End Sub)
            ' The existing record plus the two imported ones: the grid shows the records written
            ' by the import once the settings window has closed.
            Assert.Equal(3, grid.DataGridView1.Rows.Count)
        End Using
        Dim before As myPNDBDataSet.tblPNDBDataTable = Records(source)
        Dim after As myPNDBDataSet.tblPNDBDataTable = Records(target)
        For Each id As Integer In {1, 2}
            Dim original As DataRow = before.FindByPNDBID(id)
            Dim imported As DataRow = after.FindByPNDBID(id + 5)
            Assert.Equal(columns.Select(Function(name) original(name)), columns.Select(Function(name) imported(name)))
        Next
    End Sub

    <Fact>
    Public Sub CancellingTheFileDialogsWritesAndChangesNothing()
        Dim file As String = NewDataFile()
        Exec(file, "INSERT INTO tblPNDB (PNDBID, Title1) VALUES (1, 'a')")
        Using grid As frmGrid = OpenGrid(file)
            InOptions(grid, Sub(f)
                                Dim cancelled As Integer = 0
                                ' Each file dialog is closed unanswered, so its ShowDialog result
                                ' is not OK and neither ExportCsv nor ImportCsv runs.
                                WhenShown(Of Form)(Sub(dialog)
                                                       cancelled += 1
                                                       dialog.Close()
                                                   End Sub)
                                f.tsmExport.PerformClick()
                                WhenShown(Of Form)(Sub(dialog)
                                                       cancelled += 1
                                                       dialog.Close()
                                                   End Sub)
                                f.tsbInport.PerformButtonClick()
                                Assert.Equal(2, cancelled)
                                f.tsbClose.PerformClick()
                            End Sub)
            Assert.Equal(1, grid.DataGridView1.Rows.Count)
        End Using
        ' Nothing was imported into the file, and closing the grid wrote no extra row.
        Assert.Equal(1L, Exec(file, "SELECT COUNT(*) FROM tblPNDB"))
    End Sub

End Class
