Partial Class StaffDetailsDataSet10
    Partial Public Class DeductionsDataTable

    End Class

End Class
