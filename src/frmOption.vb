Public Class frmOption

    Private Sub frmOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TblOptionTableAdapter.Connection.ConnectionString = myConStr
        Me.TblOptionTableAdapter.Fill(Me.MyPNDBDataSet.tblOption)
        Me.TblOptionBindingSource.Position = Me.TblOptionBindingSource.Find("OptionID", 1)

        '起動
        Me.rbtOpenAuto.Checked = My.Settings.OpenAuto
        Me.rbtOpenSelect.Checked = Not My.Settings.OpenAuto
        Me.chkWindowMode.Checked = My.Settings.WindowMode
        Me.chkWindowAutoWidth.Checked = My.Settings.WindowAutoWidth
        Me.cmbStartWindowManualPosition.Text = My.Settings.StartWindowManualPosition
        Me.nudStartWindowManualHeight.Value = My.Settings.StartWindowManualHeight
    End Sub

    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        ' The box being edited keeps its value until it is validated; every binding is written here.
        For Each b As Binding In Me.TblOptionBindingSource.CurrencyManager.Bindings
            b.WriteValue()
        Next
        Me.TblOptionBindingSource.EndEdit()
        Me.TblOptionTableAdapter.Update(Me.MyPNDBDataSet.tblOption)

        My.Settings.WindowMode = Me.chkWindowMode.Checked
        My.Settings.WindowAutoWidth = Me.chkWindowAutoWidth.Checked
        My.Settings.StartWindowManualPosition = Me.cmbStartWindowManualPosition.Text
        My.Settings.StartWindowManualHeight = Me.nudStartWindowManualHeight.Value
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    ' 取得: the main window's widths of the columns whose width boxes stand beside the button (0 for a hidden one).
    Private Sub btnDateWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDateWidth.Click, btnTextWidth.Click
        Dim grid As frmGrid = CType(Me.Owner, frmGrid)
        For Each box As Control In CType(sender, Control).Parent.Controls
            If TypeOf box Is NumericUpDown Then
                Dim col As DataGridViewColumn = grid.DataGridView1.Columns(box.DataBindings(0).BindingMemberInfo.BindingField.Replace("WitdhPC", ""))
                CType(box, NumericUpDown).Value = If(col.Visible, Math.Min(col.Width, CType(box, NumericUpDown).Maximum), 0)
                box.DataBindings(0).WriteValue()
            End If
        Next
    End Sub

    ' The text box that has the focus, for the edit commands.
    Private Function ActiveTextBox() As TextBoxBase
        Return TryCast(Me.ActiveControl, TextBoxBase)
    End Function

    Private Sub tsbCopy_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopy.ButtonClick
        ActiveTextBox()?.Copy()
    End Sub

    Private Sub tsmSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSelectAll.Click
        ActiveTextBox()?.SelectAll()
    End Sub

    Private Sub tsmCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCut.Click
        ActiveTextBox()?.Cut()
    End Sub

    Private Sub tsmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPaste.Click
        ActiveTextBox()?.Paste()
    End Sub

    Private Sub tsmUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmUndo.Click
        ActiveTextBox()?.Undo()
    End Sub

    ' The columns of a CSV file, in their order.
    Private ReadOnly csvColumns As String() = {"DateTime1", "DateTime2", "DateTime3", "Title1", "Title2", "Title3", "Title4", "Title5", "Title6", "Title7", "Title8", "Note1", "Tag1"}

    ' Fills tblPNDB with the records of the data file; gives the adapter that writes them back.
    Private Function FillRecords() As myPNDBDataSetTableAdapters.tblPNDBTableAdapter
        Dim adapter As New myPNDBDataSetTableAdapters.tblPNDBTableAdapter
        adapter.Connection.ConnectionString = myConStr
        adapter.Fill(Me.MyPNDBDataSet.tblPNDB)
        Return adapter
    End Function

    Private Sub tsmExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmExport.Click
        Using dialog As New SaveFileDialog With {.Filter = "csvファイル|*.csv"}
            If dialog.ShowDialog(Me) = DialogResult.OK Then
                ExportCsv(dialog.FileName)
            End If
        End Using
    End Sub

    ' csvへエクスポート: a line of the column names, then a line a record, in the system's default encoding.
    Friend Sub ExportCsv(ByVal fileName As String)
        FillRecords()
        Using writer As New IO.StreamWriter(fileName, False, System.Text.Encoding.Default)
            writer.WriteLine(String.Join(",", csvColumns))
            For Each row As DataRow In Me.MyPNDBDataSet.tblPNDB.Rows
                writer.WriteLine(String.Join(",", From name In csvColumns Select CsvField(row(name))))
            Next
        End Using
    End Sub

    ' A field: empty for null, a date as yyyy/MM/dd HH:mm:ss, quoted (quotes doubled) where it holds a comma, a quote or a line break.
    Private Function CsvField(ByVal value As Object) As String
        Dim text As String = value.ToString()
        If TypeOf value Is Date Then
            text = CDate(value).ToString("yyyy/MM/dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        End If
        If text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            text = """" & text.Replace("""", """""") & """"
        End If
        Return text
    End Function

    Private Sub tsbInport_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbInport.ButtonClick
        Using dialog As New OpenFileDialog With {.Filter = "csvファイル|*.csv"}
            If dialog.ShowDialog(Me) = DialogResult.OK Then
                ImportCsv(dialog.FileName)
            End If
        End Using
    End Sub

    ' 取込: each line after the first of such a file becomes a new record (an empty field is null), written to the data file.
    Friend Sub ImportCsv(ByVal fileName As String)
        Dim adapter As myPNDBDataSetTableAdapters.tblPNDBTableAdapter = FillRecords()
        Dim table As myPNDBDataSet.tblPNDBDataTable = Me.MyPNDBDataSet.tblPNDB
        Using parser As New FileIO.TextFieldParser(fileName, System.Text.Encoding.Default)
            parser.SetDelimiters(",")
            parser.TrimWhiteSpace = False
            parser.ReadFields()
            Do Until parser.EndOfData
                Dim fields As String() = parser.ReadFields()
                Dim row As myPNDBDataSet.tblPNDBRow = table.NewtblPNDBRow()
                row.PNDBID = table.NextPNDBID()
                For i As Integer = 0 To csvColumns.Length - 1
                    If fields(i) <> "" Then
                        row(csvColumns(i)) = fields(i)
                    End If
                Next
                table.AddtblPNDBRow(row)
            Loop
        End Using
        adapter.Update(table)
    End Sub

    Private Sub rbtOpenAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtOpenAuto.Click, rbtOpenSelect.Click
        My.Settings.OpenAuto = Me.rbtOpenAuto.Checked
    End Sub

End Class
