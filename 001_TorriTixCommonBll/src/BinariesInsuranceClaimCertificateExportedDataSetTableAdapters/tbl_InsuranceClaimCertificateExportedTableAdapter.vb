Option Strict Off
Option Explicit On

Namespace BinariesInsuranceClaimCertificateExportedDataSetTableAdapters

    '''<summary>
    '''Reads and saves the exported insurance-claim certificates (tbl_InsuranceClaimCertificateExported)
    '''of the binaries database. The server numbers new certificates (IDENTITY); the number is read
    '''back into the saved row.
    '''</summary>
    Public Class tbl_InsuranceClaimCertificateExportedTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Holds the select, insert, update and delete commands built in New.
        ''' FillByCertificateNumber sets the select parameter, and Update lets the adapter choose
        ''' among the other three commands by each row's state.
        ''' </summary>
        Private _adapter As SqlDataAdapter
        Private _connection As SqlConnection
        ''' <summary>
        ''' Stays Nothing until JoinTransaction is called. While it is set, Dispose leaves the
        ''' connection alone, because that connection belongs to the transaction.
        ''' </summary>
        Private _transaction As SqlTransaction

        Public Sub New()
            MyBase.New()
            ' The connection is only created here, not opened. The adapter's Fill and Update open
            ' a closed connection for the call and close it again afterwards.
            Me._connection = New SqlConnection(My.MySettings.Default.TorriTix_BinariesConnectionString)
            Me._adapter = New SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Fill names its first result set "Table". This mapping sends that result set into
            ' tbl_InsuranceClaimCertificateExported, with both columns kept under their own names.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_InsuranceClaimCertificateExported"
            tableMapping.ColumnMappings.Add("col_CertificateNumber", "col_CertificateNumber")
            tableMapping.ColumnMappings.Add("col_ExportedReport", "col_ExportedReport")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New SqlCommand("SELECT col_CertificateNumber, col_ExportedReport FROM tbl_InsuranceClaimCertificateExported WHERE (col_CertificateNumber = @col_CertificateNumber)", Me._connection)
            Me._adapter.SelectCommand.Parameters.Add(New SqlParameter("@col_CertificateNumber", SqlDbType.Int, 4, "col_CertificateNumber"))
            ' The insert sends only the report. The SELECT that follows uses SCOPE_IDENTITY to
            ' return the row just inserted, in the same batch. FirstReturnedRecord, set below,
            ' copies that row's values into the saved DataRow, including the certificate number
            ' the server assigned.
            Me._adapter.InsertCommand = New SqlCommand("INSERT INTO tbl_InsuranceClaimCertificateExported (col_ExportedReport) VALUES (@col_ExportedReport);" & _
                " SELECT col_CertificateNumber, col_ExportedReport FROM tbl_InsuranceClaimCertificateExported WHERE (col_CertificateNumber = SCOPE_IDENTITY())", Me._connection)
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@col_ExportedReport", SqlDbType.Image, 0, "col_ExportedReport"))
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New SqlCommand("UPDATE tbl_InsuranceClaimCertificateExported SET col_ExportedReport = @col_ExportedReport WHERE (col_CertificateNumber = @Original_col_CertificateNumber)", Me._connection)
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@col_ExportedReport", SqlDbType.Image, 0, "col_ExportedReport"))
            ' DataRowVersion.Original makes the WHERE clause match the number the row had when it
            ' was read, even if col_CertificateNumber was edited in memory since.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_col_CertificateNumber", SqlDbType.Int, 4, ParameterDirection.Input, False, 0, 0, "col_CertificateNumber", DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand = New SqlCommand("DELETE FROM tbl_InsuranceClaimCertificateExported WHERE (col_CertificateNumber = @Original_col_CertificateNumber)", Me._connection)
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_col_CertificateNumber", SqlDbType.Int, 4, ParameterDirection.Input, False, 0, 0, "col_CertificateNumber", DataRowVersion.Original, Nothing))
        End Sub

        Public Overloads Overridable Function FillByCertificateNumber(ByVal dataTable As BinariesInsuranceClaimCertificateExportedDataSet.tbl_InsuranceClaimCertificateExportedDataTable, ByVal col_CertificateNumber As Integer) As Integer
            ' The select command has only the one parameter, so index 0 is @col_CertificateNumber.
            Me._adapter.SelectCommand.Parameters(0).Value = col_CertificateNumber
            ' Clearing first means the table holds only what this query returns. The result is the
            ' number of rows Fill added, which is 0 when no certificate has that number.
            dataTable.Clear()
            Return Me._adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Builds a new table on each call, so the caller gets data that no other fill has touched.
        ''' </summary>
        Public Overloads Overridable Function GetDataByCertificateNumber(ByVal col_CertificateNumber As Integer) As BinariesInsuranceClaimCertificateExportedDataSet.tbl_InsuranceClaimCertificateExportedDataTable
            Dim dataTable As New BinariesInsuranceClaimCertificateExportedDataSet.tbl_InsuranceClaimCertificateExportedDataTable()
            Me.FillByCertificateNumber(dataTable, col_CertificateNumber)
            Return dataTable
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The one-row array goes through the adapter, which runs the insert, update or delete
            ' command according to the row's RowState and returns the number of rows affected. An
            ' unchanged row sends nothing and gives 0.
            Return Me._adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' Runs every command of the adapter on the transaction's connection, inside it.
        ''' </summary>
        Public Sub JoinTransaction(ByVal pTransaction As SqlTransaction)
            Me._transaction = pTransaction
            Me._connection = pTransaction.Connection
            ' All four commands are moved, because a SqlCommand run on a connection with a pending
            ' local transaction throws unless its Transaction property names that transaction.
            For Each lCommand As SqlCommand In New SqlCommand() {Me._adapter.SelectCommand, Me._adapter.InsertCommand, Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                lCommand.Connection = pTransaction.Connection
                lCommand.Transaction = pTransaction
            Next
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                Me._adapter.Dispose()
                ' When a transaction was joined, the connection is owned by whoever owns the
                ' transaction, so it is not disposed here.
                If Me._transaction Is Nothing Then
                    Me._connection.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
