Option Strict Off
Option Explicit On

Namespace TestComputerNameDataSetTableAdapters

    '''<summary>
    '''Reads the test computers (tbl_TestComputerName) of the clinic database.
    '''</summary>
    Public Class tbl_TestComputerNameTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The one adapter this component owns. FillByComputerName replaces its SelectCommand on
        ''' every call, and Dispose releases it.
        ''' </summary>
        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Public Sub New()
            MyBase.New()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Maps the unnamed result set "Table" to the typed table tbl_TestComputerName, with
            ' each column keeping its name, so Fill puts the rows into the matching columns.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbl_TestComputerName"
            tableMapping.ColumnMappings.Add("col_ID", "col_ID")
            tableMapping.ColumnMappings.Add("col_ComputerName", "col_ComputerName")
            tableMapping.ColumnMappings.Add("col_UserID", "col_UserID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        ''' <summary>
        ''' Clears the table first, so afterwards it holds only the rows for this computer name.
        ''' Returns the number of rows Fill added, 0 when none match. Fill opens the closed
        ''' connection itself, and the Using block disposes it when the call ends.
        ''' </summary>
        Public Overloads Overridable Function FillByComputerName(ByVal dataTable As TestComputerNameDataSet.tbl_TestComputerNameDataTable, ByVal ComputerName As String) As Integer
            Using lConnection As New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
                Me._adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand("SELECT col_ID, col_ComputerName, col_UserID FROM tbl_TestComputerName WHERE (col_ComputerName = @ComputerName)", lConnection)
                ' A Nothing name is sent as DBNull, and with SQL's usual null comparison
                ' "col_ComputerName = NULL" matches no row, so the table comes back empty.
                Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComputerName", Global.System.Data.SqlDbType.NVarChar, 100) With {.Value = If(ComputerName, CObj(Global.System.DBNull.Value))})
                dataTable.Clear()
                Return Me._adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' disposing is True only on an explicit Dispose, so only that path releases the adapter.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                Me._adapter.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
