Public Class frmGrid

    ' The records' table, for its new-row and column-changed events.
    Private WithEvents tblPNDB As myPNDBDataSet.tblPNDBDataTable

    Private Sub frmGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim fileName As String = My.Settings.LastFile

        'データファイルを開く
        If Not (My.Settings.OpenAuto AndAlso IO.File.Exists(fileName)) Then
            If Me.OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
                Me.Close()
                Return
            End If
            fileName = Me.OpenFileDialog1.FileName
        End If
        myConStr = "Data Source=" & fileName
        My.Settings.LastFile = fileName

        tblPNDB = Me.MyPNDBDataSet.tblPNDB
        Me.TblPNDBTableAdapter.Connection.ConnectionString = myConStr
        Me.TblOptionTableAdapter.Connection.ConnectionString = myConStr
        Me.TblPNDBTableAdapter.Fill(tblPNDB)
        ShowOption()

        '起動時のウィンドウ
        If My.Settings.WindowMode Then
            If Not My.Settings.WindowBounds.IsEmpty Then
                Me.StartPosition = FormStartPosition.Manual
                Me.Bounds = My.Settings.WindowBounds
            End If
        Else
            PlaceWindow(My.Settings.StartWindowManualPosition, My.Settings.StartWindowManualHeight, My.Settings.WindowAutoWidth)
        End If
    End Sub

    ' Places the window at position (右上 … 左下, on the screen's working area), height (0 keeps it) and, with fitWidth, the width of the grid's visible columns.
    Private Sub PlaceWindow(ByVal position As String, ByVal height As Integer, ByVal fitWidth As Boolean)
        Dim area As Rectangle = Screen.FromControl(Me).WorkingArea
        If height > 0 Then
            Me.Height = height
        End If
        If fitWidth Then
            Dim columnsWidth As Integer = (From c As DataGridViewColumn In Me.DataGridView1.Columns Where c.Visible Select c.Width).Sum()
            Me.Width += columnsWidth + Me.DataGridView1.RowHeadersWidth + SystemInformation.VerticalScrollBarWidth + 2 - Me.DataGridView1.Width
        End If
        If position <> "" Then
            Me.StartPosition = FormStartPosition.Manual
            Me.Left = area.Left + (area.Width - Me.Width) * If(position.StartsWith("右"), 2, If(position.StartsWith("左"), 0, 1)) \ 2
            Me.Top = area.Top + (area.Height - Me.Height) * If(position.EndsWith("下"), 2, If(position.EndsWith("上"), 0, 1)) \ 2
        End If
    End Sub

    ' Reads tblOption row 1 and shows the grid as it says: names, widths, date position, font and sort.
    Private Sub ShowOption()
        Dim r As myPNDBpc.myPNDBDataSet.tblOptionRow
        Dim names As New List(Of String)({"Title1", "Title2", "Title3", "Title4", "Title5", "Title6", "Title7", "Title8", "Note1"})
        Dim dates As String() = {"DateTime1", "DateTime2", "DateTime3"}
        Dim sortKeys As New List(Of String)

        Me.TblOptionTableAdapter.Fill(Me.MyPNDBDataSet.tblOption)
        r = Me.MyPNDBDataSet.tblOption.FindByOptionID(1)

        '項目名と列幅 (幅 0 は非表示、最小幅に満たない幅は最小幅)
        For Each col As DataGridViewColumn In Me.DataGridView1.Columns
            col.HeaderText = r(col.Name & "Name")
            If col.Name <> "Note1" Then
                col.Visible = r(col.Name & "WitdhPC") > 0
                If col.Visible Then col.Width = Math.Max(CInt(r(col.Name & "WitdhPC")), col.MinimumWidth)
            End If
        Next

        Me.DataGridView1.DefaultCellStyle.Font = OptionFont(r)
        Me.DataGridView1.RowTemplate.Height = Me.DataGridView1.DefaultCellStyle.Font.Height + 10

        '日時の項目位置
        Select Case r.DateTimeViewPosition
            Case "中間"
                names.InsertRange(8, dates)
            Case "最後"
                names.AddRange(dates)
            Case Else
                names.InsertRange(0, dates)
        End Select
        ' The columns are put back in that order, each given its place while out of the grid.
        Dim columns As DataGridViewColumn() = (From name In names Select Me.DataGridView1.Columns(name)).ToArray()
        Me.DataGridView1.DataSource = Nothing
        Me.DataGridView1.Columns.Clear()
        For i As Integer = 0 To columns.Length - 1
            columns(i).DisplayIndex = i
        Next
        Me.DataGridView1.Columns.AddRange(columns)
        Me.DataGridView1.DataSource = Me.TblPNDBBindingSource

        '並替: 日時N は DateTimeN、文字N は TitleN
        Dim sortNames As String() = {r.SortKey1Name, r.SortKey2Name, r.SortKey3Name, r.DateTimeNameViewText1, r.TitleNameViewText1}
        Dim sortOrders As String() = {r.SortKey1, r.SortKey2, r.SortKey3, r.DateTimeNameViewText2, r.TitleNameViewText2}
        For i As Integer = 0 To sortNames.Length - 1
            If sortNames(i) <> "" Then
                sortKeys.Add(sortNames(i).Replace("日時", "DateTime").Replace("文字", "Title") & If(sortOrders(i) = "降順", " DESC", " ASC"))
            End If
        Next
        Me.TblPNDBBindingSource.Sort = String.Join(", ", sortKeys)
    End Sub

    ' The date columns whose DateTimeNAuto is one of the modes given.
    Private Function AutoDates(ByVal ParamArray modes As String()) As String()
        Dim r As myPNDBpc.myPNDBDataSet.tblOptionRow = Me.MyPNDBDataSet.tblOption.FindByOptionID(1)
        Return (From name In {"DateTime1", "DateTime2", "DateTime3"} Where modes.Contains(r(name & "Auto")) Select name).ToArray()
    End Function

    Private Sub tblPNDB_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles tblPNDB.TableNewRow
        e.Row("PNDBID") = tblPNDB.NextPNDBID()
        e.Row("Note1") = Me.MyPNDBDataSet.tblOption.FindByOptionID(1).Template1
        For Each name As String In AutoDates("作成時", "更新時")
            e.Row(name) = Now
        Next
    End Sub

    Private Sub tblPNDB_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles tblPNDB.ColumnChanged
        Dim updated As String() = AutoDates("更新時")
        ' Setting an update date changes a column too; that change sets nothing more.
        If Not updated.Contains(e.Column.ColumnName) Then
            For Each name As String In updated
                e.Row(name) = Now
            Next
        End If
    End Sub

    ' Mono's grid ends the edit of an emptied date cell with the year 1, where .NET gives no date.
    Private Sub tblPNDB_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles tblPNDB.ColumnChanging
        If Date.MinValue.Equals(e.ProposedValue) Then e.ProposedValue = DBNull.Value
    End Sub

    ' The edit box takes no more text than the record's column holds (MaxLength; none for a date).
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim limit As Integer = tblPNDB.Columns(Me.DataGridView1.CurrentCell.OwningColumn.DataPropertyName).MaxLength
        CType(e.Control, TextBox).MaxLength = If(limit > 0, limit, 32767)
    End Sub

    ' Ends the edit and writes the records to the data file.
    Private Sub SaveData()
        Me.DataGridView1.EndEdit()
        Me.TblPNDBBindingSource.EndEdit()
        Me.TblPNDBTableAdapter.Update(Me.MyPNDBDataSet.tblPNDB)
    End Sub

    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        SaveData()
    End Sub

    ' A new record, with the defaults of tblPNDB_TableNewRow, for the user to fill in the grid.
    Private Sub tsbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click
        Dim row As myPNDBDataSet.tblPNDBRow = tblPNDB.NewtblPNDBRow()
        tblPNDB.AddtblPNDBRow(row)
        Me.TblPNDBBindingSource.Position = Me.TblPNDBBindingSource.Find("PNDBID", row.PNDBID)
    End Sub

    ' カレンダー: a date for the current cell of a date column, from the cell's date (today where it is empty).
    Private Sub tsbCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCal.Click
        Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
        If cell Is Nothing OrElse Not cell.OwningColumn.Name.StartsWith("DateTime") Then Return
        Me.DataGridView1.EndEdit()
        Using f As New frmCal
            If TypeOf cell.Value Is Date Then
                f.MonthCalendar1.SelectionStart = cell.Value
            End If
            If f.ShowDialog(Me) = DialogResult.OK Then
                cell.Value = f.MonthCalendar1.SelectionStart
            End If
        End Using
    End Sub

    ' リスト: one of the values that the current text column already holds, for its current cell.
    Private Sub tsbList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbList.Click
        Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
        If cell Is Nothing OrElse Not cell.OwningColumn.Name.StartsWith("Title") Then Return
        Me.DataGridView1.EndEdit()
        Using f As New frmList
            f.ListBox1.Items.AddRange((From r In tblPNDB.Select() Where Not r.IsNull(cell.OwningColumn.Name) AndAlso r(cell.OwningColumn.Name) <> "" Select value = CStr(r(cell.OwningColumn.Name)) Distinct Order By value).ToArray())
            If f.ShowDialog(Me) = DialogResult.OK AndAlso f.ListBox1.SelectedItem IsNot Nothing Then
                cell.Value = f.ListBox1.SelectedItem
            End If
        End Using
    End Sub

    ' 設定: the pending edits are saved first; the records (with any imported) and the settings are shown anew when the window closes.
    Private Sub tsbOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbOption.Click
        SaveData()
        Using f As New frmOption
            f.ShowDialog(Me)
        End Using
        Me.TblPNDBTableAdapter.Fill(tblPNDB)
        ShowOption()
    End Sub

    Private Sub frmGrid_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Nothing was opened when the start was cancelled: nothing to save, no bounds to keep.
        If tblPNDB Is Nothing Then Return
        SaveData()
        My.Settings.WindowBounds = If(Me.WindowState = FormWindowState.Normal, Me.Bounds, Me.RestoreBounds)
    End Sub

End Class
