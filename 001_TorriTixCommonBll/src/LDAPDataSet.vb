Partial Class LDAPDataSet

    Partial Class tbl_UserDataTable

    End Class

End Class
