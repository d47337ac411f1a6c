''' <summary>
''' Hosts a DevExpress text editor beside two buttons and only relays what the user does. Button
''' clicks become UpButtonClicked and DownButtonClicked, with no arguments, and text edits become
''' DisplayTextChanged, so any stepping of the value is left to the host. DisplayText and EnableText
''' read and write the inner editor directly.
''' </summary>
Public Class TorriTixUpDownUC

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

#End Region

    Private Sub TextEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged
    End Sub

    Public Event UpButtonClicked()
    Public Event DownButtonClicked()
    Public Event DisplayTextChanged As EventHandler

    ''' <summary>
    ''' SimpleButton1 acts as the down button and SimpleButton2 as the up button.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        RaiseEvent DownButtonClicked()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        RaiseEvent UpButtonClicked()
    End Sub

    Public Property TextEdit() As DevExpress.XtraEditors.TextEdit
        Get
            Return TextEdit1
        End Get
        Set(ByVal value As DevExpress.XtraEditors.TextEdit)
            ' The Handles clauses follow this field, so after a swap TextChanged is taken from the
            ' new editor.
            TextEdit1 = value
        End Set
    End Property

    <System.ComponentModel.Category("Appearance"), _
    System.ComponentModel.Bindable(True)> Public Property DisplayText() As String
        Get
            Return TextEdit1.Text
        End Get
        Set(ByVal value As String)
            TextEdit1.Text = value
        End Set
    End Property

    Public Property EnableText() As Boolean
        Get
            Return TextEdit1.Enabled
        End Get
        Set(ByVal value As Boolean)
            TextEdit1.Enabled = value
        End Set
    End Property

    Private Sub TextEdit1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit1.TextChanged
        ' The sender passed on is the inner editor, not this control.
        RaiseEvent DisplayTextChanged(sender, e)
    End Sub
End Class
