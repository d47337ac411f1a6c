Namespace Global.TorriTix.Common.Dal

    ''' <summary>
    ''' Runs one command on a connection of its own, opened for the call and closed after it. The
    ''' parameters are added to the command as given.
    ''' </summary>
    Public NotInheritable Class SqlHelper

        Private Sub New()
        End Sub

        Public Shared Function ExecuteDataset(ByVal pConnectionString As String, ByVal pCommandType As CommandType, ByVal pCommandText As String, ByVal ParamArray pParameters() As SqlParameter) As DataSet
            Using lConnection As New SqlConnection(pConnectionString)
                Using lCommand As SqlCommand = CreateCommand(lConnection, pCommandType, pCommandText, pParameters)
                    Dim lDataSet As New DataSet
                    Using lAdapter As New SqlDataAdapter(lCommand)
                        lAdapter.Fill(lDataSet)
                    End Using
                    Return lDataSet
                End Using
            End Using
        End Function

        ''' <summary>
        ''' The first column of the first row, Nothing when there is no row, DBNull for a NULL value.
        ''' </summary>
        Public Shared Function ExecuteScalar(ByVal pConnectionString As String, ByVal pCommandType As CommandType, ByVal pCommandText As String, ByVal ParamArray pParameters() As SqlParameter) As Object
            Using lConnection As New SqlConnection(pConnectionString)
                Using lCommand As SqlCommand = CreateCommand(lConnection, pCommandType, pCommandText, pParameters)
                    lConnection.Open()
                    Return lCommand.ExecuteScalar()
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Returns the number of rows the command affected.
        ''' </summary>
        Public Shared Function ExecuteNonQuery(ByVal pConnectionString As String, ByVal pCommandType As CommandType, ByVal pCommandText As String, ByVal ParamArray pParameters() As SqlParameter) As Integer
            Using lConnection As New SqlConnection(pConnectionString)
                Using lCommand As SqlCommand = CreateCommand(lConnection, pCommandType, pCommandText, pParameters)
                    lConnection.Open()
                    Return lCommand.ExecuteNonQuery()
                End Using
            End Using
        End Function

        Private Shared Function CreateCommand(ByVal pConnection As SqlConnection, ByVal pCommandType As CommandType, ByVal pCommandText As String, ByVal pParameters() As SqlParameter) As SqlCommand
            Dim lCommand As New SqlCommand(pCommandText, pConnection)
            lCommand.CommandType = pCommandType
            If pParameters IsNot Nothing Then
                For Each lParameter As SqlParameter In pParameters
                    If lParameter IsNot Nothing Then
                        lCommand.Parameters.Add(lParameter)
                    End If
                Next
            End If
            Return lCommand
        End Function

    End Class

End Namespace
