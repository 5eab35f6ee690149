Partial Class DSSALE
    Partial Public Class dtBillTax1DataTable

    End Class

    Partial Public Class dtBillSendDataTable

    End Class

End Class
