Option Strict Off
Option Explicit On

Namespace UserDataSetTableAdapters

    '''<summary>
    '''The connection, adapter and fill methods of tbl_UserTableAdapter; its commands are in the
    '''other two partial files (InitAdapter, InitCommandCollection).
    '''</summary>
    Partial Public Class tbl_UserTableAdapter

        ''' <summary>
        ''' Built lazily by InitAdapter the first time the Adapter property is read.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        ''' <summary>
        ''' Created on first use from the TorriTix_ClinicConnectionString setting. JoinTransaction
        ''' replaces it with the transaction's connection.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        ''' <summary>
        ''' Set only by JoinTransaction. The commands carry the transaction themselves.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        ''' <summary>
        ''' Commands addressed by fixed index (0, 2, 3, 5, 7, 8, 9, 10 and 20 are used here).
        ''' InitCommandCollection builds them on first access, and each fill method is tied to its
        ''' index.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Public Sub New()
            MyBase.New()
            ' By default every fill replaces the table's rows rather than adding to them.
            Me.ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill() As Boolean

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
                End If
                Return Me._connection
            End Get
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Makes the indexed command the adapter's SelectCommand (it stays so afterwards) and sets
        ''' its parameters by position, so pValues must follow the command's parameter order.
        ''' Returns the count of rows Fill added. Fill opens and closes a closed connection by
        ''' itself.
        ''' </summary>
        Private Function FillWith(ByVal pCommand As Integer, ByVal dataTable As UserDataSet.tbl_UserDataTable, ByVal ParamArray pValues() As Object) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(pCommand)
            For i As Integer = 0 To pValues.Length - 1
                Me.Adapter.SelectCommand.Parameters(i).Value = pValues(i)
            Next
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As UserDataSet.tbl_UserDataTable) As Integer
            Return FillWith(0, dataTable)
        End Function

        Public Overloads Overridable Function FillUserByUserID(ByVal dataTable As UserDataSet.tbl_UserDataTable, ByVal col_ID As Integer) As Integer
            ' col_ID becomes parameter 0 of command 10.
            Return FillWith(10, dataTable, col_ID)
        End Function

        Public Overloads Overridable Function FillByEcomomicResponsibleUserIsActive(ByVal dataTable As UserDataSet.tbl_UserDataTable) As Integer
            Return FillWith(2, dataTable)
        End Function

        ''' <summary>
        ''' Same as FillByEcomomicResponsibleUserIsActive but into a fresh table. The row count is
        ''' dropped.
        ''' </summary>
        Public Overloads Overridable Function GetDataByEcomomicResponsibleUserIsActive() As UserDataSet.tbl_UserDataTable
            Dim dataTable As New UserDataSet.tbl_UserDataTable()
            FillWith(2, dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function FillByEconomicResponsibleUser(ByVal dataTable As UserDataSet.tbl_UserDataTable) As Integer
            Return FillWith(3, dataTable)
        End Function

        Public Overloads Overridable Function FillByIsActive(ByVal dataTable As UserDataSet.tbl_UserDataTable) As Integer
            Return FillWith(5, dataTable)
        End Function

        ''' <summary>
        ''' Fresh-table form of FillByIsActive (command 5).
        ''' </summary>
        Public Overloads Overridable Function GetDataByIsActive() As UserDataSet.tbl_UserDataTable
            Dim dataTable As New UserDataSet.tbl_UserDataTable()
            FillWith(5, dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function FillByResponsibleAndHasPrescriptionNo(ByVal dataTable As UserDataSet.tbl_UserDataTable) As Integer
            Return FillWith(7, dataTable)
        End Function

        Public Overloads Overridable Function FillByResponsibleUser(ByVal dataTable As UserDataSet.tbl_UserDataTable) As Integer
            Return FillWith(8, dataTable)
        End Function

        Public Overloads Overridable Function FillByResponsibleUserIsActive(ByVal dataTable As UserDataSet.tbl_UserDataTable) As Integer
            Return FillWith(9, dataTable)
        End Function

        ''' <summary>
        ''' Fresh-table form of FillByResponsibleUserIsActive (command 9).
        ''' </summary>
        Public Overloads Overridable Function GetDataByResponsibleUserIsActive() As UserDataSet.tbl_UserDataTable
            Dim dataTable As New UserDataSet.tbl_UserDataTable()
            FillWith(9, dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Runs command 20 as a scalar with col_ID as its only parameter. It opens the connection
        ''' only when it is not open and closes it only when it was Closed before, so a connection
        ''' already open (for example one joined to a transaction) stays open. It returns Nothing
        ''' when there is no row or the value is DBNull.
        ''' </summary>
        Public Overridable Function GetLanguageCode(ByVal col_ID As Integer) As String
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(20)
            command.Parameters(0).Value = col_ID
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If previousConnectionState <> Global.System.Data.ConnectionState.Open Then
                command.Connection.Open()
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar()
                If returnValue Is Nothing OrElse returnValue Is Global.System.DBNull.Value Then
                    Return Nothing
                End If
                Return CType(returnValue, String)
            Finally
                If previousConnectionState = Global.System.Data.ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The adapter picks its insert, update or delete command from the row's RowState. An
            ' Unchanged row sends nothing and the method returns 0.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' Runs every command of the adapter on the transaction's connection, inside it.
        ''' </summary>
        Public Sub JoinTransaction(ByVal pTransaction As Global.System.Data.SqlClient.SqlTransaction)
            ' Reading CommandCollection and Adapter below forces their lazy creation first, so no
            ' command is built later on the old connection.
            Me._transaction = pTransaction
            Me._connection = pTransaction.Connection
            ' Covers the select commands plus the adapter's write commands. An adapter without an
            ' insert, update or delete command yields Nothing entries, which are skipped.
            For Each lCommand As Global.System.Data.SqlClient.SqlCommand In Me.CommandCollection.Concat({Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand})
                If lCommand IsNot Nothing Then
                    lCommand.Connection = pTransaction.Connection
                    lCommand.Transaction = pTransaction
                End If
            Next
        End Sub

    End Class

End Namespace
