Public Class frmList

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim fontName As String
        Dim fontSize As Integer
        Dim fontStile As String
        Dim r As myPNDBpc.myPNDBDataSet.tblOptionRow

        ' Must be set before Fill, which connects using this string.
        Me.TblOptionTableAdapter.Connection.ConnectionString = myConStr
        Me.TblOptionTableAdapter.Fill(Me.MyPNDBDataSet.tblOption)

        ' Assumes a row with OptionID 1 exists; r is read below without a check.
        r = MyPNDBDataSet.tblOption.FindByOptionID(1)

        ' An empty name, like a size of 0 below, means unset and takes the default.
        If r.FontName1PC = "" Then
            fontName = "ＭＳ　Ｐゴシック"
        Else
            fontName = r.FontName1PC
        End If
        If r.FontSize1PC = 0 Then
            fontSize = 11
        Else
            fontSize = r.FontSize1PC
        End If

        fontStile = r.FontStile1PC
        'データの表示設定
        Select Case fontStile
            ' Any other style text, empty included, falls to Regular.
            Case "太字"
                Me.ListBox1.Font = New Font(fontName, fontSize, FontStyle.Bold)
            Case "斜体"
                Me.ListBox1.Font = New Font(fontName, fontSize, FontStyle.Italic)
            Case Else
                Me.ListBox1.Font = New Font(fontName, fontSize, FontStyle.Regular)
        End Select

    End Sub
End Class
