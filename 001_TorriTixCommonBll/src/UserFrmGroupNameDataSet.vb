Partial Class UserFrmGroupNameDataSet

    Partial Class tbl_UserFormGroupFormsDataTable
    End Class

    Partial Public Class tbl_UserFormGroupNameDataTable
    End Class

    Partial Class tbl_UserFormGroupNameRow
    End Class

End Class
