Partial Public Class dsHCP
    Partial Public Class lstViewHCPDataTable

    End Class

    Partial Public Class tblValueListDataTable

    End Class
End Class
