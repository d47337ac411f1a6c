''' <summary>
''' SqlSmoExample [CONNECTIONSTRING]
''' Shows the connection dialog (filled from CONNECTIONSTRING, if given); after OK prints the
''' connection string and opens the backup dialog for its database.
''' </summary>
Module Program

    <STAThread>
    Function Main(ByVal pArgs() As String) As Integer
        Application.EnableVisualStyles()
        Using lConnection As New ConnectionDevExForm
            If pArgs.Length > 0 Then lConnection.ConnectionString = pArgs(0)
            If lConnection.ShowDialog() <> DialogResult.OK Then Return 1
            Console.WriteLine(lConnection.ConnectionString)
            Dim lDatabase As New BackupParameter With {.Database = lConnection.Database, .ServerName = lConnection.Server, .ConnectionString = lConnection.ConnectionString}
            Using lBackup As New BackupForm(New List(Of BackupParameter) From {lDatabase})
                lBackup.ShowDialog()
            End Using
        End Using
        Return 0
    End Function

End Module
