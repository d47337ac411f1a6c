'=========================================================================
' Class:			BackupForm
' Description:	backup dialog
'=========================================================================
Public Class BackupForm : Inherits DevExpress.XtraEditors.XtraForm : Implements TorriTix.Common.Bll.ICustomLocalizationHandler
#Region "Class variables"
    ''' <summary>
    ''' Backs up the databases picked in the list box, one after another, into a chosen folder.
    ''' Start pushes the selected list indices onto WorkStack, and DoWork starts an asynchronous
    ''' backup for the index on top using a new SmoHelper. When the helper reports completion, the
    ''' handler moves to the UI thread, pops that index and calls DoWork again until the stack is
    ''' empty. Progress events store the percent and refresh the bar on the UI thread. Cancel and
    ''' form closing ask for confirmation before aborting the helper.
    ''' </summary>
    Private WithEvents m_SmoHelper As SmoHelper
    Private m_DatabaseList As List(Of BackupParameter)
    Private m_ProgressPercent As Integer
    Private m_BackupInProgress As Boolean
    ''' <summary>
    ''' The top index is the database being backed up. It is popped only after that backup succeeds,
    ''' so DoWork, UpdateUI and BackupComplete all read the same item with Peek. The most recently
    ''' pushed index runs first.
    ''' </summary>
    Private m_WorkStack As Stack(Of Integer)
#End Region

#Region "Class properties"
    Public Property DatabaseList() As List(Of BackupParameter)
        Get
            Return m_DatabaseList
        End Get
        Set(ByVal Value As List(Of BackupParameter))

            m_DatabaseList = Value
            ' Items are added in list order, so a list box index is also a DatabaseList index,
            ' which is how WorkStack entries are resolved. The loop fails if Value is Nothing.
            For Each dbi As BackupParameter In m_DatabaseList
                DatabaseListBoxControl.Items.Add(dbi.Database & " " & TorriTix.Common.Bll.LanguageLib.GetText("OnServer", TorriTix.Common.DevTypes.ResourcesType.Messages) & " " & dbi.ServerName)
            Next
        End Set
    End Property

    Public Property ProgressPercent() As Integer
        Get
            Return m_ProgressPercent
        End Get
        Set(ByVal Value As Integer)
            m_ProgressPercent = Value
        End Set
    End Property

    Public Property BackupInProgress() As Boolean
        Get
            Return m_BackupInProgress
        End Get
        Set(ByVal Value As Boolean)
            m_BackupInProgress = Value
            ' While a run is active, only Cancel is usable. Start and Browse come back when the
            ' flag is cleared.
            StartBackupBarButtonItem.Enabled = Not Value
            BrowseSimpleButton.Enabled = Not Value
            CancelBarButtonItem.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' working stack
    ''' </summary>
    Public Property WorkStack() As Stack(Of Integer)
        Get
            Return m_WorkStack
        End Get
        Set(ByVal Value As Stack(Of Integer))
            m_WorkStack = Value
        End Set
    End Property

#End Region

	''' <summary>
	''' With this constructor, DatabaseList stays empty until it is assigned.
	''' </summary>
	Public Sub New()
		MyBase.new()
		' required for windows forms designer support
        InitializeComponent()
	End Sub

    Public Sub New(ByVal pDatabaseList As List(Of BackupParameter))
        MyBase.new()
        ' required for windows forms designer support
        InitializeComponent()
        Me.DatabaseList = pDatabaseList
    End Sub

    ''' <summary>
    ''' Display the Folder Browser Dialog.
    ''' </summary>
    Private Sub BrowseSimpleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseSimpleButton.Click
        FolderBrowserDialog1.ShowDialog()
        ' The dialog result is not checked; an empty path leaves the current folder text as it
        ' was.
        If FolderBrowserDialog1.SelectedPath.Length > 0 Then
            BackupFolderTextEdit.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Start data backup
    ''' </summary>
    Private Sub StartBackupBarButtonItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles StartBackupBarButtonItem.ItemClick
        Try
            'Check if the specified folder exists.
            If Not My.Computer.FileSystem.DirectoryExists(BackupFolderTextEdit.Text) Then
                TorriTix.Common.Bll.LanguageLib.ShowMsg(String.Format(TorriTix.Common.Bll.LanguageLib.GetText("DirectoryDoesNotExist", TorriTix.Common.DevTypes.ResourcesType.Messages), BackupFolderTextEdit.Text), TorriTix.Common.Bll.LanguageLib.AppName, MessageBoxIcon.Error)
                Exit Sub
            End If

            'Remove \ from dir name.
            If BackupFolderTextEdit.Text.EndsWith("\"c) Then
                ' One trailing backslash is trimmed because DoWork adds its own separator. For
                ' example, "D:\Bak\" becomes "D:\Bak", giving "D:\Bak\Sales.bak".
                BackupFolderTextEdit.Text = BackupFolderTextEdit.Text.Substring(0, BackupFolderTextEdit.Text.Length - 1)
            End If

            ' Each run starts with a fresh stack, so indices left over from a failed or aborted
            ' run are discarded.
            WorkStack = New Stack(Of Integer)
            Dim index As Integer
            For Each index In DatabaseListBoxControl.SelectedIndices()
                WorkStack.Push(index)
            Next

            ' With nothing selected, no backup starts and the in-progress flag stays cleared.
            If WorkStack.Count > 0 Then
                BackupInProgress = True
                DoWork()
            Else
                TorriTix.Common.Bll.LanguageLib.ShowMsg(String.Format(TorriTix.Common.Bll.LanguageLib.GetText("PleaseSelectDatabase", TorriTix.Common.DevTypes.ResourcesType.Labels), BackupFolderTextEdit.Text), TorriTix.Common.Bll.LanguageLib.AppName, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            TorriTix.Common.Bll.ExceptionHandler.ShowMessage(ex)
            BackupInProgress = False
        End Try
    End Sub

    Private Sub DoWork()
        If WorkStack.Count > 0 Then

            ' Each database gets its own helper. Assigning the WithEvents field moves the Handles
            ' bindings to the new instance, so events from the previous helper are no longer
            ' handled here.
            m_SmoHelper = New SmoHelper(DatabaseList(WorkStack.Peek()).ConnectionString)

            ' The file is named after the database, e.g. "Sales" gives "Sales.bak". Any file of
            ' that name in the folder is deleted before the backup starts.
            Dim fileName As String = DatabaseList(WorkStack.Peek()).Database & ".bak"
            'Delete existing file, if any.
            If My.Computer.FileSystem.FileExists(BackupFolderTextEdit.Text & "\" & fileName) Then
                My.Computer.FileSystem.DeleteFile(BackupFolderTextEdit.Text & "\" & fileName)
            End If
            m_SmoHelper.BackupDatabaseAsync(DatabaseList(WorkStack.Peek()).Database, BackupFolderTextEdit.Text, fileName)
        Else
            ' An empty stack means every selected database finished, so the run ends and success
            ' is reported.
            BackupInProgress = False
            TorriTix.Common.Bll.LanguageLib.ShowMsg(TorriTix.Common.Bll.LanguageLib.GetText("BackupCompleted", TorriTix.Common.DevTypes.ResourcesType.Messages), TorriTix.Common.Bll.LanguageLib.AppName, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub m_SmoHelper_BackupComplete(ByVal sender As System.Object, ByVal e As Microsoft.SqlServer.Management.Common.ServerMessageEventArgs) Handles m_SmoHelper.BackupComplete
        ' Helper events can be raised off the UI thread. Invoke runs BackupComplete on the form's
        ' thread and waits for it, passing the original arguments on.
        Me.Invoke(New EventHandler(AddressOf BackupComplete), sender, e)
    End Sub


    Private Sub m_SmoHelper_BackupPercentCompleteChanging(ByVal sender As System.Object, ByVal e As Microsoft.SqlServer.Management.Smo.PercentCompleteEventArgs) Handles m_SmoHelper.BackupPercentCompleteChanging
        ' UpdateUI takes no percent argument, so the value is stored in the property before the
        ' call.
        ProgressPercent = e.Percent
        Me.Invoke(New EventHandler(AddressOf UpdateUI))
    End Sub

    Private Sub BackupComplete(ByVal sender As Object, ByVal e As System.EventArgs)
        'Display backup complete info.
        ProgressbarBarEditItem.EditValue = 0
        ' A server error ends the backup with its message; the databases left are not backed up.
        Dim lError As SqlClient.SqlError = CType(e, Microsoft.SqlServer.Management.Common.ServerMessageEventArgs).Error
        ' SQL Server severities of 10 and below are informational, so only a class above 10 stops
        ' the run. The failed index stays on the stack.
        If lError IsNot Nothing AndAlso lError.Class > 10 Then
            BackupInProgress = False
            InfoBarStaticItem.Caption = lError.Message
            TorriTix.Common.Bll.LanguageLib.ShowMsg(lError.Message, TorriTix.Common.Bll.LanguageLib.AppName, MessageBoxIcon.Error)
            Return
        End If
        InfoBarStaticItem.Caption = TorriTix.Common.Bll.LanguageLib.GetText("BackupCompleted", TorriTix.Common.DevTypes.ResourcesType.Messages)

        ' Popping removes the finished database. DoWork then either starts the next one or reports
        ' that the whole run is done.
        Try
            'pop up last workitem
            WorkStack.Pop()

            ' start next backup
            DoWork()
        Catch ex As Exception
            TorriTix.Common.Bll.ExceptionHandler.ShowMessage(ex)
            BackupInProgress = False
        End Try
    End Sub
    Private Sub UpdateUI(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Progress that was on its way when the user cancelled does not overwrite the cancel.
        If Not BackupInProgress Then Return
        ProgressbarBarEditItem.EditValue = ProgressPercent
        ' The status text receives the database name as {0} and the percent as {1}. The
        ' in-progress check above keeps Peek from running after the run has ended.
        InfoBarStaticItem.Caption = String.Format(TorriTix.Common.Bll.LanguageLib.GetText("BackupDatabaseStatusInfo", TorriTix.Common.DevTypes.ResourcesType.Messages), DatabaseList(WorkStack.Peek()).Database, ProgressPercent)
    End Sub


    Private Sub BackupForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackupInProgress Then
            ' The close is blocked when the user declines to abort. It proceeds when the user
            ' confirms.
            e.Cancel = Not AbortBackup()
        End If
    End Sub

    Private Sub CancelBarButtonItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles CancelBarButtonItem.ItemClick
        AbortBackup()
    End Sub

    ''' <summary>
    ''' abort backup
    ''' </summary>
    ''' <returns>success indicator</returns>
    Private Function AbortBackup() As Boolean
        ' Reached only while a backup runs, since Cancel is enabled and FormClosing calls in only
        ' then. That means m_SmoHelper is already set.
        If TorriTix.Common.Bll.LanguageLib.ShowConfirm(TorriTix.Common.Bll.LanguageLib.GetText("BackupInProgressCancelQuestion", TorriTix.Common.DevTypes.ResourcesType.Messages), System.Windows.Forms.MessageBoxIcon.Question, TorriTix.Common.Bll.LanguageLib.AppName) = Windows.Forms.DialogResult.Yes Then
            m_SmoHelper.AbortBackup()
            ' Clearing the flag makes UpdateUI ignore progress calls still queued from the aborted
            ' helper.
            BackupInProgress = False
            ProgressPercent = 0

            InfoBarStaticItem.Caption = TorriTix.Common.Bll.LanguageLib.GetText("BackupAbortedByUser", TorriTix.Common.DevTypes.ResourcesType.Messages)
            Return True
        Else
            Return False
        End If

    End Function

#Region "ICustomLocalizationHandler"
    Public Sub HandleCurrentCultureChanged() Implements TorriTix.Common.Bll.ICustomLocalizationHandler.HandleCurrentCultureChanged

    End Sub
#End Region
End Class
