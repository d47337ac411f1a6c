' Runs the table adapter's queries inside one SqlTransaction. BeginTransaction opens the
' connection if needed, starts a transaction and enlists the commands through JoinTransaction,
' which also accepts a transaction started elsewhere.
Imports System.Data.SqlClient

Namespace UserLoginDataSetTableAdapters

    Partial Public Class tbl_UserLoginTableAdapter

        Public Function BeginTransaction() As SqlTransaction
            ' Opens only when the connection is not already open, and nothing here closes it
            ' again.
            If Connection.State <> ConnectionState.Open Then
                Connection.Open()
            End If
            Dim transaction As SqlTransaction = Connection.BeginTransaction()
            JoinTransaction(transaction)
            Return transaction
        End Function

        Public Sub JoinTransaction(ByVal transaction As SqlTransaction)
            ' The connection is swapped first because each enlisted command must run on the
            ' transaction's own connection.
            Connection = transaction.Connection
            For Each command As SqlCommand In CommandCollection
                command.Transaction = transaction
            Next
            ' Each adapter command may be unset, so it is checked for Nothing before being
            ' enlisted.
            If Adapter.SelectCommand IsNot Nothing Then
                Adapter.SelectCommand.Transaction = transaction
            End If
            If Adapter.InsertCommand IsNot Nothing Then
                Adapter.InsertCommand.Transaction = transaction
            End If
            If Adapter.UpdateCommand IsNot Nothing Then
                Adapter.UpdateCommand.Transaction = transaction
            End If
            If Adapter.DeleteCommand IsNot Nothing Then
                Adapter.DeleteCommand.Transaction = transaction
            End If
        End Sub

    End Class

End Namespace
