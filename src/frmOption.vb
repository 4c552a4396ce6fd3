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

    Private Sub rbtOpenAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtOpenAuto.Click, rbtOpenSelect.Click
        My.Settings.OpenAuto = Me.rbtOpenAuto.Checked
    End Sub

End Class
