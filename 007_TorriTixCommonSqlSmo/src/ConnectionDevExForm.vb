' A dialog for editing a SQL Server connection. Assigning ConnectionString parses it into the
' server, authentication, user, password and database editors. On OK, the editor values are tested
' through a SmoHelper, and its connection string is stored for the caller. Every action that talks
' to the server builds a fresh SmoHelper from the current editor text. The server and database
' lists fill lazily when their drop-downs open, guarded by flags. A flag raised by a failed OK
' click makes the next FormClosing cancel the close.
Imports TorriTix.Common.Bll
Imports TorriTix.Common.Controls
Imports System.Data.SqlClient
Imports System.ComponentModel

'Form waarmee een SqlConnection gemaakt kan worden
''' <summary>
''' Dialog that edits a SQL Server connection. Set ConnectionString before showing it, and read it
''' back after OK.
''' </summary>
Public Class ConnectionDevExForm
    Inherits DevExpress.XtraEditors.XtraForm
    Implements ICustomLocalizationHandler


#Region "Constructor"
    Public Sub New()

        InitializeComponent()

    End Sub
#End Region
#Region "Variables"
    ''' <summary>
    ''' Name shown in the caption; when empty, the generic connection caption is used instead.
    ''' </summary>
    Private m_ConnectionForDataBase As String = String.Empty
    Private m_ConnectionString As String = String.Empty
    Private m_DefaultDatabase As String = String.Empty
    ''' <summary>
    ''' True means the database list must be fetched again on its next popup; any change to the
    ''' server text sets it back to True.
    ''' </summary>
    Private m_LoadDatabases As Boolean = True
    ''' <summary>
    ''' Only cleared, never set again, so network servers are enumerated once per form instance.
    ''' </summary>
    Private m_LoadServers As Boolean = True
    ''' <summary>
    ''' Raised by a failed OK click and cleared by FormClosing, so only the close following that
    ''' click is cancelled.
    ''' </summary>
    Private m_ExceptionOnOkClick As Boolean = False
#End Region
#Region "Properties"
    Public Property ConnectionForDatabase() As String
        Get
            Return m_ConnectionForDataBase
        End Get
        Set(ByVal value As String)
            If m_ConnectionForDataBase <> value Then
                m_ConnectionForDataBase = value
                UpdateCaption()
            End If
        End Set
    End Property
    Public Property ConnectionString() As String
        Get
            Return m_ConnectionString

        End Get
        Set(ByVal Value As String)
            ' A non-empty value is stored only when SqlConnectionStringBuilder accepts it; a
            ' string it rejects is ignored and the previous value is kept.
            If Not String.IsNullOrEmpty(Value) Then
                If DisplayPropertiesOfConnectionString(Value) Then
                    m_ConnectionString = Value
                End If
            Else
                ' An empty or Nothing value clears the editors and falls back to DefaultDatabase
                ' for the database name.
                Server = Nothing
                IsWindowsAuthentication = False
                UserName = Nothing
                Password = Nothing
                Database = DefaultDatabase
                m_ConnectionString = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting this also overwrites the database editor, so assign it before ConnectionString if
    ''' the string's Initial Catalog should win.
    ''' </summary>
    Public Property DefaultDatabase() As String
        Get
            Return Me.m_DefaultDatabase
        End Get
        Set(ByVal value As String)

            Me.m_DefaultDatabase = value
            DatabaseComboBoxEdit.Text = Me.m_DefaultDatabase
        End Set
    End Property

    Public Property Database() As String
        Get
            Return DatabaseComboBoxEdit.Text
        End Get
        Set(ByVal value As String)
            DatabaseComboBoxEdit.Text = value
        End Set
    End Property

    Public Property Server() As String
        Get
            Return ServerComboBoxEdit.Text
        End Get
        Set(ByVal value As String)
            ServerComboBoxEdit.Text = value
        End Set
    End Property


    Public Property IsWindowsAuthentication() As Boolean
        Get
            Return UseWindowsAuthenticationCheckEdit.Checked
        End Get
        Set(ByVal value As Boolean)
            UseWindowsAuthenticationCheckEdit.Checked = value
        End Set
    End Property

    Public Property UserName() As String
        Get
            Return UserNameTextEdit.Text
        End Get
        Set(ByVal value As String)
            UserNameTextEdit.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Write-only: the password comes back to the caller only inside the connection string built on
    ''' OK.
    ''' </summary>
    Public WriteOnly Property Password() As String
        Set(ByVal value As String)
            PasswordTextEdit.Text = value
        End Set
    End Property
#End Region
#Region "EventHandlers"
    Private Sub OkSimpleButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkSimpleButton.Click
        Try
            Dim smoHelper As SmoHelper = CreateSmoHelper()
            ' Checked before any server contact, so a blank or whitespace-only database name fails
            ' OK without testing the connection.
            If DatabaseComboBoxEdit.Text.Trim = String.Empty Then
                Throw New TorriTixException(LanguageLib.GetText("SqlSmoFormDatabaseMissingError", DevTypes.ResourcesType.Common))
            End If
            smoHelper.TestConnection()
            ' The stored string is the one SmoHelper builds, not a copy of the text that was
            ' passed in.
            m_ConnectionString = smoHelper.ConnectionString
            m_ExceptionOnOkClick = False
        Catch ex As Exception
            ' The dialog stays open for correction because FormClosing reads this flag.
            m_ExceptionOnOkClick = True
            ExceptionHandler.ShowMessage(ex)
        End Try
    End Sub
    Private Sub TestConnectionSimpleButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TestConnectionSimpleButton.Click

        Try
            Dim smoHelper As SmoHelper = CreateSmoHelper()
            smoHelper.TestConnection()
            LanguageLib.ShowMsg(LanguageLib.GetText("TestConnectionSucceeded", DevTypes.ResourcesType.ThisApplication), My.Application.Info.ProductName)
        Catch ex As Exception
            ' The failure is only reported, never rethrown, and leaves the stored connection
            ' string untouched.
            LanguageLib.ShowMsg(String.Format(LanguageLib.GetText("TestConnectionFailed", DevTypes.ResourcesType.Common), ex.Message), My.Application.Info.ProductName, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ServerComboBoxEdit_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ServerComboBoxEdit.TextChanged
        m_LoadDatabases = True
    End Sub

    Private Sub UseWindowsAuthenticationCheckEdit_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UseWindowsAuthenticationCheckEdit.CheckedChanged
        ' The credential editors are disabled under Windows authentication, but their text is
        ' still passed to CreateSmoHelper.
        UserNameTextEdit.Enabled = Not UseWindowsAuthenticationCheckEdit.Checked
        PasswordTextEdit.Enabled = Not UseWindowsAuthenticationCheckEdit.Checked
    End Sub

    Private Sub DatabaseComboBoxEdit_QueryPopUp(ByVal sender As Object, ByVal e As CancelEventArgs) Handles DatabaseComboBoxEdit.QueryPopUp
        Dim smoHelper As SmoHelper = CreateSmoHelper()
        ' When the list is already loaded, the popup shows the cached items unchanged.
        If m_LoadDatabases Then
            DatabaseComboBoxEdit.Properties.Items.Clear()
            ' If the test fails, the list stays empty and the flag stays True. For example, after
            ' a wrong password, fixing it and reopening the popup loads the databases.
            If smoHelper.TryTestConnection Then
                ' Connect hands the dialog's login to the SMO server, which would otherwise list
                ' the databases with Windows authentication.
                smoHelper.Connect()
                DatabaseComboBoxEdit.Properties.Items.AddRange(smoHelper.ListDatabases())
                m_LoadDatabases = False
                ' After a reload, a non-empty default database replaces whatever name was typed.
                If (m_DefaultDatabase <> String.Empty) Then

                    DatabaseComboBoxEdit.Text = m_DefaultDatabase
                End If
            End If
        End If


    End Sub
    Private Sub ServerComboBoxEdit_QueryPopUp(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ServerComboBoxEdit.QueryPopUp
        If (m_LoadServers) Then
            ServerComboBoxEdit.Properties.Items.Clear()
            ServerComboBoxEdit.Properties.Items.AddRange(SmoHelper.ListNetworkServers())
            m_LoadServers = False
        End If
    End Sub


    Private Sub ConnectionDevExForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If (m_ExceptionOnOkClick) Then
            ' Prevents the form closing when an exception was thrown on clicking the Ok-button. 
            e.Cancel = True
            ' Cleared so that a later close attempt is not blocked again.
            m_ExceptionOnOkClick = False
        End If
    End Sub


    Private Sub CancelSimpleButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelSimpleButton.Click
        ' Clears a flag left by an earlier failed OK click, so closing through Cancel is not
        ' blocked.
        m_ExceptionOnOkClick = False
    End Sub

#End Region

    Public Sub HandleCurrentCultureChanged() Implements ICustomLocalizationHandler.HandleCurrentCultureChanged
        ' The caption becomes either the generic text or a format filled with the database name,
        ' re-read from resources whenever the culture changes.
        If (String.IsNullOrEmpty(m_ConnectionForDataBase)) Then
            Me.Text = LanguageLib.GetGlossaryResText(GlossaryResKeys.ConnectionCaption)

        Else

            Me.Text = String.Format(LanguageLib.GetStringsResText(StringsResKeys.ConnectionToDatabaseFormat), m_ConnectionForDataBase)
        End If
    End Sub

#Region "Functions and subs"
    ''' <summary>
    ''' Returns False when the builder rejects the string; otherwise it copies DataSource,
    ''' IntegratedSecurity, UserID, Password and InitialCatalog into the editors.
    ''' </summary>
    Private Function DisplayPropertiesOfConnectionString(ByVal pConnectionString As String) As Boolean
        Try
            Dim connectionStringBuilder As New SqlConnectionStringBuilder(pConnectionString)
            Server = connectionStringBuilder.DataSource
            IsWindowsAuthentication = connectionStringBuilder.IntegratedSecurity
            UserName = connectionStringBuilder.UserID
            Password = connectionStringBuilder.Password
            Database = connectionStringBuilder.InitialCatalog
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    Private Sub UpdateCaption()
        ' The caption logic is shared with the culture handler, so a name change and a language
        ' change produce the same text.
        HandleCurrentCultureChanged()
    End Sub

    Private Function CreateSmoHelper() As SmoHelper
        ' Reads the raw editor values on each call, using CBool on the check editor's EditValue,
        ' so each helper reflects the editors at the moment of the click or popup.
        Return New SmoHelper(ServerComboBoxEdit.Text, UserNameTextEdit.Text, PasswordTextEdit.Text, CBool(UseWindowsAuthenticationCheckEdit.EditValue), DatabaseComboBoxEdit.Text)
    End Function
#End Region
End Class
