Namespace Global.pvDalc

    ''' <summary>
    ''' Base of the data-access classes. Its connection string is the clinic database's.
    ''' </summary>
    Public MustInherit Class DalBase

        ''' <summary>
        ''' Each Run opens a new SqlConnection with this string, so a subclass that overrides it
        ''' sends its procedures to another database.
        ''' </summary>
        Protected Overridable ReadOnly Property ConnectionString() As String
            Get
                Return Global.TorriTix.Common.Dal.Misc.GetConnectionString()
            End Get
        End Property

    End Class

    ''' <summary>
    ''' What a stored procedure gave back: its table and its return value.
    ''' </summary>
    Public Interface IDalResult
        ReadOnly Property Table() As DataTable
        ReadOnly Property ReturnValue() As Integer
    End Interface

    ''' <summary>
    ''' Runs one stored procedure through System.Data.SqlClient: load the procedure, add its
    ''' parameters, then Load a table or Execute, and read the result.
    ''' </summary>
    Public Class DalSql
        Inherits DalBase
        Implements IDalResult

        ''' <summary>
        ''' Holds only the procedure's name. Run throws InvalidOperationException while that name is
        ''' Nothing or empty, so StoredProcedure.Load must come before Load or Execute.
        ''' </summary>
        Private m_StoredProcedure As New Sql.StoredProcedures.StoredProcedure
        ''' <summary>
        ''' Parameters pile up across AddParameters calls and nothing here removes them, so a second
        ''' Load or Execute sends the same SqlParameter objects again.
        ''' </summary>
        Private m_Parameters As New List(Of SqlParameter)
        ''' <summary>
        ''' Run replaces this on every call, so GetReturnValue reports the last run. It is Nothing
        ''' before the first run.
        ''' </summary>
        Private m_ReturnParameter As SqlParameter
        Private m_Table As DataTable

        Public Sub New()
        End Sub

        Public ReadOnly Property StoredProcedure() As Sql.StoredProcedures.StoredProcedure
            Get
                Return m_StoredProcedure
            End Get
        End Property

        Public Sub AddParameters(ByVal pParameters() As SqlParameter)
            If pParameters IsNot Nothing Then
                m_Parameters.AddRange(pParameters)
            End If
        End Sub

        ''' <summary>
        ''' Runs the procedure and keeps the first result set as a table named pTableName.
        ''' </summary>
        Public Sub Load(ByVal pTableName As String)
            ' Each Load makes a new table, so a table taken earlier from Table keeps its old rows.
            ' Fill takes its columns and rows from the first result set.
            m_Table = New DataTable(pTableName)
            Run(Sub(pCommand)
                    Using lAdapter As New SqlDataAdapter(pCommand)
                        lAdapter.Fill(m_Table)
                    End Using
                End Sub)
        End Sub

        Public Sub Execute()
            Run(Sub(pCommand) pCommand.ExecuteNonQuery())
        End Sub

        Public Function GetReturnValue() As Integer
            ' Gives 0 before any run and when the value is DBNull, so a procedure that returns 0
            ' and one that never ran look alike. A procedure ending in RETURN 5 gives 5.
            If m_ReturnParameter Is Nothing OrElse IsDBNull(m_ReturnParameter.Value) OrElse m_ReturnParameter.Value Is Nothing Then
                Return 0
            End If
            Return CInt(m_ReturnParameter.Value)
        End Function

        Public Function ToDalResult() As IDalResult
            ' The result is this same object, so running this DalSql again changes what an earlier
            ' result shows.
            Return Me
        End Function

        Public ReadOnly Property Table() As DataTable Implements IDalResult.Table
            Get
                Return m_Table
            End Get
        End Property

        Public ReadOnly Property ReturnValue() As Integer Implements IDalResult.ReturnValue
            Get
                Return GetReturnValue()
            End Get
        End Property

        Private Sub Run(ByVal pAction As Action(Of SqlCommand))
            If String.IsNullOrEmpty(m_StoredProcedure.Name) Then
                Throw New InvalidOperationException("No stored procedure is loaded.")
            End If
            Using lConnection As New SqlConnection(Me.ConnectionString)
                Using lCommand As New SqlCommand(m_StoredProcedure.Name, lConnection)
                    lCommand.CommandType = CommandType.StoredProcedure
                    lCommand.Parameters.AddRange(m_Parameters.ToArray)
                    ' Each run gets a new return parameter. SqlClient writes the procedure's
                    ' RETURN value into it once the command, or the adapter's reader, is done.
                    m_ReturnParameter = New SqlParameter("@RETURN_VALUE", SqlDbType.Int) With {.Direction = ParameterDirection.ReturnValue}
                    lCommand.Parameters.Add(m_ReturnParameter)
                    lConnection.Open()
                    pAction(lCommand)
                    ' Detaching the parameters lets the same SqlParameter objects join the next
                    ' command. SqlClient rejects a parameter that another command's collection
                    ' still holds.
                    lCommand.Parameters.Clear()
                End Using
            End Using
        End Sub

    End Class

End Namespace

Namespace Global.pvDalc.Sql.StoredProcedures

    ''' <summary>
    ''' The procedure a DalSql runs.
    ''' </summary>
    Public Class StoredProcedure

        Public Property Name() As String

        ''' <summary>
        ''' Only stores the name. The database checks it when Run executes the command.
        ''' </summary>
        Public Sub Load(ByVal pName As String)
            Me.Name = pName
        End Sub

    End Class

End Namespace
