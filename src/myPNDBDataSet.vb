Partial Class myPNDBDataSet

    Partial Class tblOptionDataTable

    End Class

End Class
