' Stand-in for DevExpress (XtraEditors): forms, buttons, labels and editors built on System.Windows.Forms controls.

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

    Public Class XtraUserControl
        Inherits UserControl
    End Class

    ''' <summary>
    ''' Every overload shows the standard WinForms message box, unlike DevExpress's XtraMessageBox,
    ''' which draws its own dialog in the current skin.
    ''' </summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(pText As String, pCaption As String, pButtons As MessageBoxButtons, pIcon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(pText, pCaption, pButtons, pIcon)
        End Function

        Public Shared Function Show(pOwner As IWin32Window, pText As String, pCaption As String, pButtons As MessageBoxButtons, pIcon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(pOwner, pText, pCaption, pButtons, pIcon)
        End Function

        Public Shared Function Show(pText As String, pCaption As String, pButtons As MessageBoxButtons, pIcon As MessageBoxIcon, pDefaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(pText, pCaption, pButtons, pIcon, pDefaultButton)
        End Function
    End Class

    Public Interface IStyleController
    End Interface

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Class BaseControl
        Inherits Control
        Private m_BorderStyle As BorderStyles = BorderStyles.Default
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property StyleController As IStyleController

        Public Property BorderStyle As BorderStyles
            Get
                Return m_BorderStyle
            End Get
            Set(value As BorderStyles)
                m_BorderStyle = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If m_BorderStyle <> BorderStyles.NoBorder Then ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
    End Class

    ' The editors' inner controls are of their own types, as the editors' parts are no plain WinForms
    ' controls: code that matches controls by exact type (DevExStdLib) takes only the editor itself.
    Friend NotInheritable Class InnerTextBox
        Inherits TextBox
    End Class

    Friend NotInheritable Class InnerCheckBox
        Inherits CheckBox
    End Class

    Friend NotInheritable Class InnerButton
        Inherits Button
    End Class

    ''' <summary>
    ''' An editor: a WinForms control inside, whose keys and mouse clicks are raised on the editor
    ''' itself; focus given to the editor goes on to the inner control.
    ''' </summary>
    Public Class BaseEdit
        Inherits BaseControl
        Private m_EditValue As Object
        Private ReadOnly m_Properties As RepositoryItem
        Private ReadOnly m_Inner As Control
        Private ReadOnly m_ErrorProvider As New ErrorProvider()
        Private m_Entered As Boolean
        Public Event EditValueChanged As EventHandler
        Public Event InvalidValue As EventHandler(Of InvalidValueExceptionEventArgs)

        Protected Sub New(pInner As Control)
            m_Properties = CreateRepositoryItem()
            m_Properties.OwnerEdit = Me
            m_Inner = pInner
            MyBase.TabStop = False
            pInner.Dock = DockStyle.Fill
            Controls.Add(pInner)
            AddHandler pInner.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler pInner.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler pInner.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler pInner.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler pInner.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler pInner.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler pInner.GotFocus, Sub(s, e) OnEnter(e)
            AddHandler pInner.LostFocus, Sub(s, e) If Not ContainsFocus Then OnLeave(e)
            AddHandler pInner.Validating, Sub(s, e) OnValidating(e)
            AddHandler pInner.Validated, Sub(s, e) OnValidated(e)
        End Sub

        ''' <summary>Enter and Leave once per visit, whether the framework or the inner control reports it.</summary>
        Protected Overrides Sub OnEnter(e As EventArgs)
            If m_Entered Then Return
            m_Entered = True
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If Not m_Entered Then Return
            m_Entered = False
            MyBase.OnLeave(e)
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem()
        End Function

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return m_Properties
            End Get
        End Property

        Friend Overridable Sub OnPropertiesChanged()
        End Sub

        Public Shadows Property TabStop As Boolean
            Get
                Return m_Inner.TabStop
            End Get
            Set(value As Boolean)
                m_Inner.TabStop = value
            End Set
        End Property

        <Bindable(True)>
        Public Overridable Property EditValue As Object
            Get
                Return m_EditValue
            End Get
            Set(value As Object)
                If Object.Equals(m_EditValue, value) Then Return
                m_EditValue = value
                OnEditValueChanged()
            End Set
        End Property

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Property ErrorText As String
            Get
                Return m_ErrorProvider.GetError(Me)
            End Get
            Set(value As String)
                m_ErrorProvider.SetError(Me, value)
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            m_Inner.Focus()
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            m_Inner.BackColor = BackColor
        End Sub

        ''' <summary>Text of the fault in the current value, or Nothing when it is valid.</summary>
        Protected Overridable Function GetValueError() As String
            Return Nothing
        End Function

        ''' <summary>A cancelled validation raises InvalidValue; DisplayError shows its text at the editor.</summary>
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            MyBase.OnValidating(e)
            Dim lError As String = GetValueError()
            If lError IsNot Nothing Then e.Cancel = True
            If e.Cancel Then
                Dim ie As New InvalidValueExceptionEventArgs(If(lError, "Invalid value"), EditValue)
                RaiseEvent InvalidValue(Me, ie)
                Select Case ie.ExceptionMode
                    Case ExceptionMode.DisplayError : ErrorText = ie.ErrorText
                    Case ExceptionMode.ThrowException : Throw New InvalidOperationException(ie.ErrorText)
                    Case ExceptionMode.Ignore : e.Cancel = False
                End Select
            Else
                ErrorText = String.Empty
            End If
        End Sub

        Public Function DoValidate() As Boolean
            Dim e As New CancelEventArgs()
            OnValidating(e)
            If Not e.Cancel Then OnValidated(EventArgs.Empty)
            Return Not e.Cancel
        End Function
    End Class

    Public Class TextEdit
        Inherits BaseEdit
        Private ReadOnly m_TextBox As TextBox
        Private m_Syncing As Boolean

        Public Sub New()
            Me.New(New InnerTextBox())
        End Sub

        Protected Sub New(pTextBox As TextBox)
            MyBase.New(pTextBox)
            m_TextBox = pTextBox
            BackColor = SystemColors.Window
            Size = New Size(100, 20)
            AddHandler pTextBox.TextChanged, AddressOf TextBox_TextChanged
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Friend Overrides Sub OnPropertiesChanged()
            If m_TextBox Is Nothing Then Return
            m_TextBox.PasswordChar = Properties.PasswordChar
            Select Case Properties.Appearance.TextOptions.HAlignment
                Case HorzAlignment.Far : m_TextBox.TextAlign = HorizontalAlignment.Right
                Case HorzAlignment.Center : m_TextBox.TextAlign = HorizontalAlignment.Center
                Case Else : m_TextBox.TextAlign = HorizontalAlignment.Left
            End Select
        End Sub

        Public Overrides Property Text As String
            Get
                Return m_TextBox.Text
            End Get
            Set(value As String)
                m_TextBox.Text = value
            End Set
        End Property

        Public Sub SelectAll()
            m_TextBox.SelectAll()
        End Sub

        ''' <summary>Value for typed text; a plain text editor keeps the text itself.</summary>
        Protected Overridable Function ParseText(pText As String) As Object
            Return pText
        End Function

        Protected Overrides Function GetValueError() As String
            If Not Properties.Mask.IsMatch(Text) Then Return "Invalid value"
            Return Nothing
        End Function

        Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
            OnTextChanged(e)
            If m_Syncing Then Return
            m_Syncing = True
            Try
                EditValue = ParseText(m_TextBox.Text)
            Finally
                m_Syncing = False
            End Try
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            If Not m_Syncing Then
                m_Syncing = True
                Try
                    m_TextBox.Text = Properties.DisplayFormat.GetDisplayText(EditValue)
                Finally
                    m_Syncing = False
                End Try
            End If
            MyBase.OnEditValueChanged()
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New InnerTextBox() With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical})
            Size = New Size(100, 96)
        End Sub
    End Class

    ''' <summary>Text editor with buttons at its right side; a click raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly m_Buttons As New List(Of Button)
        Public Event ButtonClick As EventHandler(Of ButtonPressedEventArgs)

        Public Sub New()
            OnPropertiesChanged()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            If m_Buttons Is Nothing Then Return
            For Each b As Button In m_Buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            m_Buttons.Clear()
            For Each eb As EditorButton In Properties.Buttons
                If eb.Visible Then
                    Dim b As New InnerButton() With {.Dock = DockStyle.Right, .Width = 20, .TabStop = False, .Text = ButtonText(eb.Kind)}
                    AddHandler b.Click, Sub(s, e) PerformClick(eb)
                    m_Buttons.Add(b)
                    Controls.Add(b)
                End If
            Next
        End Sub

        Private Shared Function ButtonText(pKind As ButtonPredefines) As String
            Select Case pKind
                Case ButtonPredefines.Combo, ButtonPredefines.Down, ButtonPredefines.DropDown : Return "v"
                Case ButtonPredefines.Up : Return "^"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.Close, ButtonPredefines.Delete, ButtonPredefines.Clear : Return "x"
                Case Else : Return "..."
            End Select
        End Function

        Public Overridable Sub PerformClick(pButton As EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(pButton))
        End Sub
    End Class

    ''' <summary>Button editor whose drop-down button (or F4, Alt+Down) opens a popup after QueryPopUp.</summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Public Event QueryPopUp As CancelEventHandler

        Public Overrides Sub PerformClick(pButton As EditorButton)
            If pButton.Kind = ButtonPredefines.Combo OrElse pButton.Kind = ButtonPredefines.Down OrElse pButton.Kind = ButtonPredefines.DropDown Then
                ShowPopup()
            Else
                MyBase.PerformClick(pButton)
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then ShowPopup()
        End Sub

        Public Sub ShowPopup()
            Dim e As New CancelEventArgs()
            RaiseEvent QueryPopUp(Me, e)
            If e.Cancel Then Return
            Dim popup As ToolStripDropDown = CreatePopup()
            If popup IsNot Nothing Then popup.Show(Me, New Point(0, Height))
        End Sub

        Protected Overridable Function CreatePopup() As ToolStripDropDown
            Return Nothing
        End Function
    End Class

    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Protected Overrides Function CreatePopup() As ToolStripDropDown
            Dim menu As New ContextMenuStrip()
            For Each item As Object In Properties.Items
                Dim value As Object = item
                menu.Items.Add(Convert.ToString(item), Nothing, Sub(s, e) EditValue = value)
            Next
            Return menu
        End Function
    End Class

    Public Class DateEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Public Property DateTime As Date
            Get
                If TypeOf EditValue Is Date Then Return CDate(EditValue)
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function ParseText(pText As String) As Object
            Dim d As Date
            If pText = String.Empty Then Return Nothing
            If Date.TryParse(pText, d) Then Return d
            Return pText
        End Function

        Protected Overrides Function GetValueError() As String
            If EditValue IsNot Nothing AndAlso Not TypeOf EditValue Is Date Then Return "Invalid date"
            Return Nothing
        End Function

        Protected Overrides Function CreatePopup() As ToolStripDropDown
            Dim calendar As New MonthCalendar() With {.MaxSelectionCount = 1}
            If TypeOf EditValue Is Date Then calendar.SetDate(CDate(EditValue))
            Dim popup As New ToolStripDropDown()
            popup.Items.Add(New ToolStripControlHost(calendar))
            AddHandler calendar.DateSelected, Sub(s, e)
                                                  EditValue = e.Start.Date
                                                  popup.Close()
                                              End Sub
            Return popup
        End Function
    End Class

    Public Class TimeEdit
        Inherits ButtonEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        Protected Overrides Function ParseText(pText As String) As Object
            Dim d As Date
            If pText = String.Empty Then Return Nothing
            If Date.TryParse(pText, d) Then Return d
            Return pText
        End Function
    End Class

    ''' <summary>
    ''' No popup is built here, as CreatePopup keeps the base result of Nothing, so the drop-down
    ''' button, F4 and Alt+Down open nothing, unlike DevExpress's LookUpEdit, which drops down a
    ''' list of rows from its data source.
    ''' </summary>
    Public Class LookUpEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' An empty body: this is only a text editor with buttons, and no link is opened on a click,
    ''' unlike DevExpress's HyperLinkEdit, which starts its link when clicked.
    ''' </summary>
    Public Class HyperLinkEdit
        Inherits ButtonEdit
    End Class

    ''' <summary>
    ''' CreatePopup is not overridden, so ShowPopup still raises QueryPopUp but then shows nothing,
    ''' unlike DevExpress, which drops down the PopupContainerControl set in the editor's
    ''' properties.
    ''' </summary>
    Public Class PopupContainerEdit
        Inherits PopupBaseEdit
    End Class

    ''' <summary>Check box editor; EditValue is True, False or Nothing (grayed).</summary>
    Public Class CheckEdit
        Inherits BaseEdit
        Private ReadOnly m_CheckBox As CheckBox
        Public Event CheckedChanged As EventHandler

        Public Sub New()
            Me.New(New InnerCheckBox())
        End Sub

        Private Sub New(pCheckBox As CheckBox)
            MyBase.New(pCheckBox)
            m_CheckBox = pCheckBox
            Size = New Size(75, 19)
            AddHandler pCheckBox.CheckStateChanged, AddressOf CheckBox_CheckStateChanged
            OnPropertiesChanged()
            EditValue = False
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Friend Overrides Sub OnPropertiesChanged()
            If m_CheckBox Is Nothing Then Return
            m_CheckBox.ThreeState = Properties.AllowGrayed
            m_CheckBox.Text = Properties.Caption
        End Sub

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return m_CheckBox.CheckState = CheckState.Checked
            End Get
            Set(value As Boolean)
                m_CheckBox.CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        Public Property CheckState As CheckState
            Get
                Return m_CheckBox.CheckState
            End Get
            Set(value As CheckState)
                m_CheckBox.CheckState = value
            End Set
        End Property

        Private Sub CheckBox_CheckStateChanged(sender As Object, e As EventArgs)
            EditValue = If(m_CheckBox.CheckState = CheckState.Indeterminate, Nothing, CObj(m_CheckBox.CheckState = CheckState.Checked))
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            If EditValue Is Nothing OrElse IsDBNull(EditValue) Then
                m_CheckBox.CheckState = If(Properties.AllowGrayed, CheckState.Indeterminate, CheckState.Unchecked)
            Else
                Checked = CBool(EditValue)
            End If
            MyBase.OnEditValueChanged()
        End Sub
    End Class

    ''' <summary>Radio buttons for Properties.Items; EditValue is the Value of the checked item.</summary>
    Public Class RadioGroup
        Inherits BaseEdit
        Private ReadOnly m_Panel As FlowLayoutPanel

        Public Sub New()
            Me.New(New FlowLayoutPanel() With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False})
        End Sub

        Private Sub New(pPanel As FlowLayoutPanel)
            MyBase.New(pPanel)
            m_Panel = pPanel
            Size = New Size(100, 96)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        Friend Overrides Sub OnPropertiesChanged()
            If m_Panel Is Nothing Then Return
            m_Panel.Controls.Clear()
            For Each item As RadioGroupItem In Properties.Items
                Dim rb As New RadioButton() With {.Text = item.Description, .Tag = item, .AutoSize = True, .Checked = Object.Equals(item.Value, EditValue)}
                AddHandler rb.CheckedChanged, Sub(s, e) If rb.Checked Then EditValue = item.Value
                m_Panel.Controls.Add(rb)
            Next
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            For Each rb As RadioButton In m_Panel.Controls
                rb.Checked = Object.Equals(DirectCast(rb.Tag, RadioGroupItem).Value, EditValue)
            Next
            MyBase.OnEditValueChanged()
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
        Private m_ButtonStyle As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property StyleController As IStyleController

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            AddHandler Appearance.Changed, Sub(s, e) If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
        End Sub

        ''' <summary>A button that does not take focus is left out of the tab order.</summary>
        Public Property AllowFocus As Boolean
            Get
                Return TabStop
            End Get
            Set(value As Boolean)
                ' Setting False only takes the button out of the tab order, and a mouse click
                ' still moves focus to it, unlike DevExpress's SimpleButton, which never takes
                ' focus when AllowFocus is False.
                TabStop = value
            End Set
        End Property

        Public Property ButtonStyle As BorderStyles
            Get
                Return m_ButtonStyle
            End Get
            Set(value As BorderStyles)
                m_ButtonStyle = value
                FlatStyle = If(value = BorderStyles.Default OrElse value = BorderStyles.Style3D, FlatStyle.Standard, FlatStyle.Flat)
            End Set
        End Property

        ''' <summary>
        ''' The Click handlers run before the form takes the button's DialogResult, as the form's
        ''' closing comes after them on .NET; Mono's form would close at once, before them.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            Dim result As DialogResult = DialogResult
            DialogResult = System.Windows.Forms.DialogResult.None
            MyBase.OnClick(e)
            DialogResult = result
            Dim form As Form = FindForm()
            If form IsNot Nothing AndAlso result <> System.Windows.Forms.DialogResult.None Then form.DialogResult = result
        End Sub
    End Class

    ''' <summary>A label that sizes itself to its text, as with the default AutoSizeMode.</summary>
    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public Property StyleController As IStyleController

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SplitContainerControl
        Inherits SplitContainer
    End Class

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    Public Class ErrorInfo
        Public Property ErrorText As String = String.Empty
    End Class

    Public Interface IDXDataErrorInfo
        Sub GetError(info As ErrorInfo)
        Sub GetPropertyError(propertyName As String, info As ErrorInfo)
    End Interface

End Namespace
