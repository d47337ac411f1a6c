''' <summary>
''' A message box that closes itself after a number of seconds, answering with its default
''' button, so nothing waits on a user who is gone (automatic or smart-card log-out).
''' </summary>
Public Class TorriTixMessageBoxEx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts only in OnShown and stops on its first Tick, so it closes the box at most once.
    ''' </summary>
    Private WithEvents m_Timer As New System.Windows.Forms.Timer
    ''' <summary>
    ''' The DialogResult of the default button, copied in the constructor and given back when the
    ''' timer closes the box.
    ''' </summary>
    Private m_TimeoutResult As System.Windows.Forms.DialogResult

    Private Sub New(ByVal pCaption As String, ByVal pText As String, ByVal pButtons As System.Windows.Forms.MessageBoxButtons, ByVal pIcon As System.Windows.Forms.MessageBoxIcon, ByVal pDefaultButton As System.Windows.Forms.MessageBoxDefaultButton, ByVal pTimeoutSeconds As Integer)
        Me.Text = pCaption
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.ShowInTaskbar = False
        ' GrowAndShrink lets the form fit the layout panel's size, whatever the length of the text
        ' or the number of buttons.
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink

        Dim lLayout As New System.Windows.Forms.TableLayoutPanel With {.AutoSize = True, .ColumnCount = 2, .Padding = New System.Windows.Forms.Padding(10)}
        Dim lIcon As Drawing.Icon = GetIcon(pIcon)
        If lIcon IsNot Nothing Then
            lLayout.Controls.Add(New System.Windows.Forms.PictureBox With {.Image = lIcon.ToBitmap, .SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize}, 0, 0)
        End If
        ' A maximum height of 0 leaves the height unlimited, so text wider than 500 pixels wraps
        ' onto more lines instead of widening the box.
        lLayout.Controls.Add(New System.Windows.Forms.Label With {.Name = "TextLabel", .Text = pText, .AutoSize = True, .MaximumSize = New Drawing.Size(500, 0)}, 1, 0)

        ' With RightToLeft flow the first control added sits at the right edge.
        Dim lButtonPanel As New System.Windows.Forms.FlowLayoutPanel With {.AutoSize = True, .FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft, .Dock = System.Windows.Forms.DockStyle.Fill}
        Dim lResults() As System.Windows.Forms.DialogResult = GetResults(pButtons)
        Dim lButtons As New List(Of System.Windows.Forms.Button)
        For Each lResult In lResults
            ' The caption is the enum name, such as "Yes" or "Cancel".
            lButtons.Add(New System.Windows.Forms.Button With {.Text = lResult.ToString, .DialogResult = lResult})
        Next
        ' Buttons are added last to first so that, with right-to-left flow, they read left to
        ' right in GetResults order. For YesNoCancel, Cancel is added first and sits rightmost,
        ' and Yes sits leftmost.
        For i As Integer = lButtons.Count - 1 To 0 Step -1
            lButtonPanel.Controls.Add(lButtons(i))
        Next
        lLayout.Controls.Add(lButtonPanel, 0, 1)
        lLayout.SetColumnSpan(lButtonPanel, 2)
        Me.Controls.Add(lLayout)

        ' Button1, Button2 and Button3 are 0, &H100 and &H200, so integer division by &H100 gives
        ' index 0, 1 or 2. Min clamps the index to the last button: Button3 with YesNo gives 2,
        ' clamped to 1, which is No.
        Dim lDefault As Integer = Math.Min(CInt(pDefaultButton) \ &H100, lButtons.Count - 1)
        Me.AcceptButton = lButtons(lDefault)
        Me.ActiveControl = lButtons(lDefault)
        m_TimeoutResult = lButtons(lDefault).DialogResult
        ' Esc closes the box only for a lone OK or for a set that has Cancel. In every such
        ' GetResults array that button is the last one. YesNo and AbortRetryIgnore get no Esc
        ' answer.
        If pButtons = System.Windows.Forms.MessageBoxButtons.OK OrElse Array.IndexOf(lResults, System.Windows.Forms.DialogResult.Cancel) >= 0 Then
            Me.CancelButton = lButtons(lButtons.Count - 1)
        End If
        ' Converts seconds to milliseconds, raising zero or negative values to one second: 30
        ' gives 30000. The value must stay at or below 2147483 so that the Integer product fits.
        m_Timer.Interval = Math.Max(1, pTimeoutSeconds) * 1000
    End Sub

    ''' <summary>
    ''' Shows the box modally; after pTimeoutSeconds it closes and returns the default button's
    ''' result.
    ''' </summary>
    Public Overloads Shared Function Show(ByVal pCaption As String, ByVal pText As String, ByVal pButtons As System.Windows.Forms.MessageBoxButtons, ByVal pIcon As System.Windows.Forms.MessageBoxIcon, ByVal pDefaultButton As System.Windows.Forms.MessageBoxDefaultButton, ByVal pTimeoutSeconds As Integer) As System.Windows.Forms.DialogResult
        ' The result is taken from ShowDialog before Using disposes the form, and with it the
        ' timer.
        Using lBox As New TorriTixMessageBoxEx(pCaption, pText, pButtons, pIcon, pDefaultButton, pTimeoutSeconds)
            Return lBox.ShowDialog()
        End Using
    End Function

    ''' <summary>
    ''' The countdown starts only once the form is on screen, so building the form does not use up
    ''' the timeout.
    ''' </summary>
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        m_Timer.Start()
    End Sub

    ''' <summary>
    ''' Stopping first keeps the tick from repeating. Setting DialogResult on a modal form closes
    ''' it, so ShowDialog returns m_TimeoutResult.
    ''' </summary>
    Private Sub m_Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_Timer.Tick
        m_Timer.Stop()
        Me.DialogResult = m_TimeoutResult
    End Sub

    ''' <summary>
    ''' The timer is a field outside the Controls collection, so it is disposed here explicitly.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            m_Timer.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Any value not listed, OK included, gives a single OK button.
    ''' </summary>
    Private Shared Function GetResults(ByVal pButtons As System.Windows.Forms.MessageBoxButtons) As System.Windows.Forms.DialogResult()
        Select Case pButtons
            Case System.Windows.Forms.MessageBoxButtons.OKCancel
                Return {System.Windows.Forms.DialogResult.OK, System.Windows.Forms.DialogResult.Cancel}
            Case System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore
                Return {System.Windows.Forms.DialogResult.Abort, System.Windows.Forms.DialogResult.Retry, System.Windows.Forms.DialogResult.Ignore}
            Case System.Windows.Forms.MessageBoxButtons.YesNoCancel
                Return {System.Windows.Forms.DialogResult.Yes, System.Windows.Forms.DialogResult.No, System.Windows.Forms.DialogResult.Cancel}
            Case System.Windows.Forms.MessageBoxButtons.YesNo
                Return {System.Windows.Forms.DialogResult.Yes, System.Windows.Forms.DialogResult.No}
            Case System.Windows.Forms.MessageBoxButtons.RetryCancel
                Return {System.Windows.Forms.DialogResult.Retry, System.Windows.Forms.DialogResult.Cancel}
            Case Else
                Return {System.Windows.Forms.DialogResult.OK}
        End Select
    End Function

    ''' <summary>
    ''' Hand and Stop share Error's value, Asterisk shares Information's and Exclamation shares
    ''' Warning's, so those map too. Other values give Nothing, which means no picture box and an
    ''' empty column 0.
    ''' </summary>
    Private Shared Function GetIcon(ByVal pIcon As System.Windows.Forms.MessageBoxIcon) As Drawing.Icon
        Select Case pIcon
            Case System.Windows.Forms.MessageBoxIcon.Error
                Return Drawing.SystemIcons.Error
            Case System.Windows.Forms.MessageBoxIcon.Question
                Return Drawing.SystemIcons.Question
            Case System.Windows.Forms.MessageBoxIcon.Warning
                Return Drawing.SystemIcons.Warning
            Case System.Windows.Forms.MessageBoxIcon.Information
                Return Drawing.SystemIcons.Information
            Case Else
                Return Nothing
        End Select
    End Function

End Class
