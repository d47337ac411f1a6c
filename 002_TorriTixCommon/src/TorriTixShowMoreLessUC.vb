''' <summary>
''' A stepped show-more/show-less bar that keeps a detail level from 1 to 3 and reports each change
''' through ChangedState, leaving the host to decide what each level shows. The Less and More
''' buttons step the level and refresh their own enabled state through DrawLevel. The add-row and
''' hide buttons only forward their clicks as AddNewRow and HideControl.
''' </summary>
Public Class TorriTixShowMoreLessUC


#Region "Properties"
    Private m_ShowMore As Boolean = False
    Private m_Level As Integer = 1
    Private m_AutoAddNewRow As Boolean = False
    Public Delegate Sub ChangedStateEventHandler()
    Public Delegate Sub AddNewRowEventHandler()
    Public Delegate Sub HideControlEventHandler()
    Public Event ChangedState As ChangedStateEventHandler
    Public Event AddNewRow As AddNewRowEventHandler
    Public Event HideControl As HideControlEventHandler

    Public Property AutoAddNewRow() As Boolean
        Get
            Return m_AutoAddNewRow
        End Get
        Set(ByVal Value As Boolean)
            ' While this is True the add button is hidden, so this control raises no AddNewRow.
            Me.AddNewRowSimpleButton.Visible = Not Value
            m_AutoAddNewRow = Value
        End Set
    End Property

#End Region

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Public Property ShowMore() As Boolean
        Get
            Return m_ShowMore
        End Get
        Set(ByVal Value As Boolean)
            m_ShowMore = Value
        End Set
    End Property

    Public Property Level() As Integer
        Get
            Return m_Level
        End Get
        Set(ByVal Value As Integer)
            ' ChangedState fires only on a real change, and the value is neither kept within 1 to
            ' 3 nor redrawn here, so the buttons follow it only after Load or a click.
            If Value <> m_Level Then
                m_Level = Value
                RaiseEvent ChangedState()
            End If
        End Set
    End Property

    Private Sub DrawLevel()
        ' Level 1 turns Less off, level 3 turns More off, and level 2 leaves both on.
        Me.ShowLessSimpleButton.Enabled = (m_Level > 1)
        Me.ShowMoreSimpleButton.Enabled = (m_Level < 3)
    End Sub

    Private Sub TorriTixShowMoreLessUC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DrawLevel()
    End Sub

    Private Sub AddNewRowSimpleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewRowSimpleButton.Click
        RaiseEvent AddNewRow()
    End Sub

    Private Sub ShowLessSimpleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowLessSimpleButton.Click
        ' The guard keeps the level at 1 or above, yet ChangedState is raised even when the level
        ' did not move.
        If (m_Level > 1) Then m_Level -= 1
        DrawLevel()
        RaiseEvent ChangedState()
    End Sub

    Private Sub ShowMoreSimpleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowMoreSimpleButton.Click
        If (m_Level < 3) Then m_Level += 1
        DrawLevel()
        RaiseEvent ChangedState()
    End Sub

    Private Sub HideSimpleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideSimpleButton.Click
        RaiseEvent HideControl()
    End Sub
End Class
