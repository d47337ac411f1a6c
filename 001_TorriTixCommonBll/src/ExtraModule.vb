''' <summary>
''' Reports which optional modules are enabled and re-keys the stored module keys. Three of the
''' flags return True unconditionally, and the LDAP flag depends on LookupSystem.IsUsingLdap.
''' prpChangeExtraModule loads every row of tbl_ExtraModule, compares each stored key with the
''' module name joined to the decrypted old name, and rewrites only the rows that match.
''' </summary>
Public Class ExtraModule
    Public Shared Function StoreModule() As Boolean
        Return True
    End Function
    Public Shared Function XrayModule() As Boolean
        Return True
    End Function
    Public Shared Function PayTermModule() As Boolean
        Return True
    End Function

    Public Shared Function LDAPValidatingModul() As Boolean
        ' Only the value 1 enables this; any other value returns False.
        If LookupSystem.IsUsingLdap = 1 Then
            Return True
        End If
        Return False
    End Function

    Public Shared Sub prpChangeExtraModule(ByVal ClinicName As String, ByVal ClinicNameUB As String)
        Dim ExtraModuleDT As New ExtraModuleDataSet
        Dim GetKey As String
        Dim SetKey As String

        Dim RowCount As Integer
        Dim RowIndex As Integer

        ExtraModuleDT.FillByAll()
        RowCount = ExtraModuleDT.tbl_ExtraModule.Rows.Count

        ' An empty table means the loop body never runs and nothing is updated.
        For RowIndex = 0 To RowCount - 1
            ' ClinicName passes through fPviDecrypt before it is appended, whereas ClinicNameUB is
            ' appended as given when the new key is built.
            If String.IsNullOrEmpty(ClinicName) Then
                SetKey = ExtraModuleDT.tbl_ExtraModule.Item(RowIndex).col_ModuleName & CryptHelper.fPviDecrypt("")
            Else
                SetKey = ExtraModuleDT.tbl_ExtraModule.Item(RowIndex).col_ModuleName & CryptHelper.fPviDecrypt(ClinicName)
            End If

            If String.IsNullOrEmpty(ExtraModuleDT.tbl_ExtraModule.Item(RowIndex).col_Key) Then
                GetKey = CryptHelper.fPviProDecrypt("")
            Else
                GetKey = CryptHelper.fPviProDecrypt(ExtraModuleDT.tbl_ExtraModule.Item(RowIndex).col_Key)
            End If

            ' For example, a row with module name "X" matches when its key decrypts to "X"
            ' followed by the decrypted ClinicName. It then gets a key that encrypts "X" followed
            ' by ClinicNameUB.
            If SetKey = GetKey Then
                ExtraModuleDT.tbl_ExtraModule.Item(RowIndex).col_Key = CryptHelper.fPviProEncrypt(ExtraModuleDT.tbl_ExtraModule.Item(RowIndex).col_ModuleName & ClinicNameUB)
                ' Each matching row is saved as soon as it changes, so an exception part-way
                ' through leaves the earlier rows already updated.
                ExtraModuleDT.Update(ExtraModuleDT.tbl_ExtraModule(RowIndex))
            End If
        Next
    End Sub
End Class
