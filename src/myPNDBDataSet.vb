Partial Class myPNDBDataSet

    Partial Class tblOptionDataTable

    End Class

    Partial Class tblPNDBDataTable

        ' The PNDBID of a new record: one past the largest in the table.
        Public Function NextPNDBID() As Integer
            Dim max As Object = Me.Compute("MAX(PNDBID)", Nothing)
            If IsDBNull(max) Then
                Return 1
            End If
            Return CInt(max) + 1
        End Function

    End Class

End Class
