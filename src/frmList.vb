Public Class frmList

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim r As myPNDBpc.myPNDBDataSet.tblOptionRow

        ' Must be set before Fill, which connects using this string.
        Me.TblOptionTableAdapter.Connection.ConnectionString = myConStr
        Me.TblOptionTableAdapter.Fill(Me.MyPNDBDataSet.tblOption)

        ' Assumes a row with OptionID 1 exists; r is read below without a check.
        r = MyPNDBDataSet.tblOption.FindByOptionID(1)

        'データの表示設定
        Me.ListBox1.Font = OptionFont(r)
        ' Mono keeps the designer's ItemHeight when the font changes; the items take the font's height.
        Me.ListBox1.ItemHeight = Me.ListBox1.Font.Height + 10

    End Sub
End Class
