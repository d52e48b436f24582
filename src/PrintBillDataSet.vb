Partial Class PrintBillDataSet
    Partial Class TblClientDataTable
    End Class

    Partial Class TblParamBillDataTable
    End Class


End Class
