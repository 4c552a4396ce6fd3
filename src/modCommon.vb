Module modCommon

    ' The connection string of the data file that the main window opened.
    Public myConStr As String

    ' The font that shows the records, from FontName1PC, FontSize1PC and FontStile1PC of tblOption row 1.
    Public Function OptionFont(ByVal r As myPNDBpc.myPNDBDataSet.tblOptionRow) As Font
        Dim fontName As String
        Dim fontSize As Integer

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

        Select Case r.FontStile1PC
            ' Any other style text, empty included, falls to Regular.
            Case "太字"
                Return New Font(fontName, fontSize, FontStyle.Bold)
            Case "斜体"
                Return New Font(fontName, fontSize, FontStyle.Italic)
            Case Else
                Return New Font(fontName, fontSize, FontStyle.Regular)
        End Select
    End Function

End Module
