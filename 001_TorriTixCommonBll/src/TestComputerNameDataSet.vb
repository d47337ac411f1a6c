' Loads the rows matching a computer name into this data set's test computer name table and
' reports whether any were found.
Imports TorriTix.Common.Bll.TestComputerNameDataSetTableAdapters

Partial Class TestComputerNameDataSet

    Public Function FillTestComputername(ByVal name As String) As Boolean
        Dim ta As tbl_TestComputerNameTableAdapter
        ta = New tbl_TestComputerNameTableAdapter
        Try
            ta.FillByComputerName(Me.tbl_TestComputerName, name)
            If Me.tbl_TestComputerName.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception

        Finally
            ' The adapter is disposed on every path; a caught exception falls through to the
            ' default False.
            ta.Dispose()
        End Try
    End Function

End Class
