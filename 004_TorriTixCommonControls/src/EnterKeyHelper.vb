' Turns the Enter key into field-to-field navigation on a form. The designer attaches an
' EnterIndex and a FieldType to each control through the extender, and SetEnterIndex stores each
' control under the key "E" plus its index while tracking the lowest and highest positive index.
' Registering a control wires its Enter, Leave, KeyDown and KeyPress handlers. KeyDown records
' whether Shift is held, and a KeyPress of Enter then calls ValidateKey, which focuses the next or
' previous usable control by index and can wrap around. Entering a DevExpress user control
' switches to a second pair of tables, numbered in tab order, until focus steps past either end;
' grids keep Tab to themselves and hand focus back only at their first or last cell.
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

''' <summary>
''' The two ProvideProperty attributes make the designer show EnterIndex and FieldType on each
''' Control, backed by the Get/Set method pairs below.
''' </summary>
<ProvideProperty("EnterIndex", GetType(Control)), ProvideProperty("FieldType", GetType(Control))> _
Public Class EnterKeyHelper
    Inherits System.ComponentModel.Component
    Implements IExtenderProvider

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Chains to the parameterless constructor first, then adds itself to the designer
        ' container so that the container's disposal also disposes this component.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It is recommended that you do not modify this procedure in the Code Editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

#End Region

    ''' <summary>
    ''' Maps each registered control to its TextExtendedProperties for form-level navigation; a
    ''' control is added the first time either extender property is set on it.
    ''' </summary>
    Friend htTextProps As New Hashtable
    ''' <summary>
    ''' Maps the string "E" plus an enter index to a control, so index 3 is stored under "E3". A
    ''' second control set to the same index replaces the first here, though the first control keeps
    ''' its own EnterIdx.
    ''' </summary>
    Friend htControls As New Hashtable
    ''' <summary>
    ''' Counterparts of the two tables above for the user control that currently has focus; both are
    ''' cleared and refilled each time such a user control is entered.
    ''' </summary>
    Friend m_htTextPropsUserCtrl As New Hashtable
    Friend m_htControlsUserCtrl As New Hashtable
    ''' <summary>
    ''' Selection index and control captured when Enter is pressed in a TaldaVo, and read back in
    ''' tbLeave.
    ''' </summary>
    Private m_SelectedIndexOfTaldaVo As Integer
    Private m_SelectedTaldaVo As Control
    ''' <summary>
    ''' Highest and lowest positive enter index registered. Zero means no index has been recorded
    ''' yet, which SetEnterIndex relies on when it records the first minimum.
    ''' </summary>
    Private m_vMax As Long = 0
    Private m_isEnabled As Boolean = True
    Private m_vMin As Long = 0
    Private m_GotoFirst As Boolean
    ''' <summary>
    ''' True when the last KeyDown had Shift held, which makes ValidateKey and MoveFocusUserCtrl
    ''' move backwards.
    ''' </summary>
    Private m_vShift As Boolean
    Private m_EnterColor As Color
    ''' <summary>
    ''' Colouring on Enter and Leave runs only after EnterColor has been assigned, since nothing
    ''' else sets this flag.
    ''' </summary>
    Private m_ColorSet As Boolean
    ''' <summary>
    ''' Colour saved from the most recently entered control. tbLeave writes it back, so the field
    ''' holds only one control's colour at a time.
    ''' </summary>
    Private m_LeaveColor As Color
    Private m_SearchColor As Color
    Private m_SkipComboIndex As Boolean
    ''' <summary>
    ''' Bounds and state for navigation inside a user control. m_IndexUserCtrl is the user control's
    ''' own enter index in the outer table, used to step out to its neighbours.
    ''' </summary>
    Private m_MaxIdxUserCtrl As Long = 0
    Private m_MinIdxUserCtrl As Long = 0
    Private m_FocusInUserCtrl As Boolean = False
    Private m_IndexUserCtrl As Long = 0
    Private m_SkipGridFocusBehavior As Boolean = False
    ''' <summary>
    ''' Name of a GridControl whose next Enter event is ignored. It is cleared once matched, so it
    ''' applies a single time.
    ''' </summary>
    Private m_SkipThisControlName As String = ""
    ''' <summary>
    ''' When True, the next Enter event on any registered control does nothing except reset this
    ''' flag to False.
    ''' </summary>
    Private m_SkipEnterOnce As Boolean = False


#Region " IExtenderProvider Members "

    ''' <summary>
    ''' Offers the extender properties to every object except a Form. A Bar is named explicitly but
    ''' gets the same True as any other type.
    ''' </summary>
    Public Function CanExtend(ByVal extendee As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
        If TypeOf extendee Is DevExpress.XtraBars.Bar Then
            Return True
        ElseIf TypeOf extendee Is System.Windows.Forms.Form Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Gates only the Enter-key handling in tbKeyDown; colour changes on Enter and Leave still
    ''' happen when this is False.
    ''' </summary>
    <System.ComponentModel.DefaultValue(True) _
     , System.ComponentModel.Category("Behavior") _
     , System.ComponentModel.Description("Indicates whether enter key functionality is enabled for all controls.") _
    > Public Property Enabled() As Boolean
        Get
            Return m_isEnabled
        End Get
        Set(ByVal Value As Boolean)
            m_isEnabled = Value
        End Set
    End Property

    ''' <summary>
    ''' When True, Enter on the highest index jumps to the lowest, and Shift+Enter on the lowest
    ''' jumps to the highest.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False), _
                       System.ComponentModel.Category("Behavior"), _
                       System.ComponentModel.Description("Indicates whether to loop back to the first control from the last one.") _
                       > Public Property GotoFirst() As Boolean
        Get
            Return m_GotoFirst
        End Get
        Set(ByVal Value As Boolean)
            m_GotoFirst = Value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(False), _
                        System.ComponentModel.BrowsableAttribute(False), _
                        System.ComponentModel.CategoryAttribute("Appearance"), _
                        System.ComponentModel.DescriptionAttribute("Color for active control") _
                        > Public Property EnterColor() As Color
        Get
            Return m_EnterColor
        End Get
        Set(ByVal Value As Color)
            m_EnterColor = Value
            ' Any assignment, including one written by the designer, switches on background
            ' colouring for all registered controls.
            m_ColorSet = True
        End Set
    End Property

    <System.ComponentModel.BrowsableAttribute(False), _
                      System.ComponentModel.DescriptionAttribute("Color for searchfield"), _
                        System.ComponentModel.CategoryAttribute("Appearance"), _
                      System.ComponentModel.DefaultValueAttribute(False) _
    > Public Property SearchFieldColor() As Color
        Get
            Return m_SearchColor
        End Get
        Set(ByVal Value As Color)
            m_SearchColor = Value
        End Set
    End Property

    <System.ComponentModel.Description("Get enter index"), _
             System.ComponentModel.DefaultValue(-1) _
          > Public Function GetEnterIndex(ByVal ctrl As Object) As Long
        ' Returns 0 for a control that was never registered, the same value as an index that is
        ' never counted in the bounds.
        Try
            If htTextProps.Contains(ctrl) Then
                GetEnterIndex = CType(htTextProps.Item(ctrl), TextExtendedProperties).EnterIdx
            Else
                GetEnterIndex = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' When True, tbLeave keeps whatever selection a TaldaVo has when it is left, instead of
    ''' restoring the index captured at Enter.
    ''' </summary>
    Public Property SkipComboSelectIndex() As Boolean
        Get
            Return m_SkipComboIndex
        End Get
        Set(ByVal Value As Boolean)
            m_SkipComboIndex = Value
        End Set
    End Property

    Public Property SkipNextControlName() As String
        Get
            Return m_SkipThisControlName
        End Get
        Set(ByVal Value As String)
            m_SkipThisControlName = Value
        End Set
    End Property

    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Property SkipEnterOnce() As Boolean
        Get
            Return m_SkipEnterOnce
        End Get
        Set(ByVal Value As Boolean)
            m_SkipEnterOnce = Value
        End Set
    End Property
 

    ''' <summary>
    ''' Registers the control, stores it under its index key and widens the bounds. Only values
    ''' above zero touch the bounds: setting 3, then 1, then 5 gives m_vMin 1 and m_vMax 5. The
    ''' bounds never shrink, and if a control moves from 5 to 2, the "E5" entry still points to it.
    ''' </summary>
    Public Sub SetEnterIndex(ByVal ctrl As Object, ByVal value As Long)
        Try
            Dim tmpCtrl As Control = CType(ctrl, Control)
            Dim pvProps As TextExtendedProperties


            pvProps = addPropertyValue(tmpCtrl)

            pvProps.EnterIdx = value

            ' Removing first lets a later control take over an index without Hashtable.Add
            ' throwing on a duplicate key.
            htControls.Remove("E" & value)
            htControls.Add("E" & value, ctrl)

            If value > 0 Then
                If value > m_vMax Then
                    m_vMax = value
                End If
                If m_vMin = 0 Then
                    m_vMin = value
                Else
                    If value < m_vMin Then
                        m_vMin = value
                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    <System.ComponentModel.Description("Get field type"), _
             System.ComponentModel.DefaultValue(GetType(TorriTix.Common.DevTypes.FieldType), "Search") _
          > Public Function GetFieldType(ByVal ctrl As Object) As TorriTix.Common.DevTypes.FieldType
        ' An unregistered control falls through the If, so the function returns the enum's default
        ' value.
        If htTextProps.Contains(ctrl) Then
            Return CType(htTextProps.Item(ctrl), TextExtendedProperties).TorriTixFieldType
        End If
    End Function

    Public Sub SetFieldType(ByVal ctrl As Object, ByVal value As TorriTix.Common.DevTypes.FieldType)
        ' Registers the control as a side effect, so setting only FieldType also wires the
        ' navigation handlers.
        addPropertyValue(CType(ctrl, Control)).TorriTixFieldType = value
    End Sub


    ''' <summary>
    ''' Returns an existing record without touching handlers; only a new record leads to handler
    ''' wiring. With pUserControlFocus the record goes into the user-control table instead of the
    ''' form table.
    ''' </summary>
    Private Function addPropertyValue(ByVal ctrl As Control, Optional ByVal pUserControlFocus As Boolean = False) As TextExtendedProperties
        Dim pvprops As TextExtendedProperties

        If pUserControlFocus = True Then
            If m_htTextPropsUserCtrl.Contains(ctrl) Then
                Return CType(m_htTextPropsUserCtrl(ctrl), TextExtendedProperties)
            Else
                pvprops = New TextExtendedProperties
                m_htTextPropsUserCtrl.Add(ctrl, pvprops)
            End If
        Else
            If htTextProps.Contains(ctrl) Then
                Return CType(htTextProps(ctrl), TextExtendedProperties)
            Else
                pvprops = New TextExtendedProperties
                htTextProps.Add(ctrl, pvprops)
            End If
        End If

        ' Removing before adding keeps exactly one subscription per event. This holds even when
        ' the control appears in both tables or is added again after the user-control table is
        ' cleared.
        RemoveHandler ctrl.KeyPress, AddressOf tbKeyDown
        RemoveHandler ctrl.KeyDown, AddressOf tbKeyDownOrg
        RemoveHandler ctrl.Enter, AddressOf tbEnter
        RemoveHandler ctrl.Leave, AddressOf tbLeave
        AddHandler ctrl.KeyPress, AddressOf tbKeyDown
        AddHandler ctrl.KeyDown, AddressOf tbKeyDownOrg
        AddHandler ctrl.Enter, AddressOf tbEnter
        AddHandler ctrl.Leave, AddressOf tbLeave

        Return pvprops
    End Function

    ''' <summary>
    ''' Enter handler. It configures grids, starts nested navigation for user controls, and
    ''' otherwise saves the current background and paints the entry colour.
    ''' </summary>
    Private Sub tbEnter(ByVal sender As Object, ByVal e As EventArgs)
        If Not m_SkipEnterOnce Then
            Try
                ' A DataGridView is coloured through its default cell style rather than through
                ' BackColor.
                If TypeOf (sender) Is System.Windows.Forms.DataGridView Then
                    Dim tbctrl As System.Windows.Forms.DataGridView = CType(sender, DataGridView)
                    If m_ColorSet Then
                        m_LeaveColor = tbctrl.DefaultCellStyle.BackColor
                        tbctrl.DefaultCellStyle.BackColor = m_EnterColor
                    End If
                    Exit Sub
                End If
                If TypeOf (sender) Is DevExpress.XtraGrid.GridControl Then
                    ' Matching the one-shot skip name leaves the grid as it is and consumes the
                    ' name.
                    If m_SkipThisControlName = CType(sender, DevExpress.XtraGrid.GridControl).Name Then
                        m_SkipThisControlName = ""
                        Exit Sub
                    Else
                        Dim lGrid As DevExpress.XtraGrid.GridControl = CType(sender, DevExpress.XtraGrid.GridControl)
                        ' The main view is taken to be a GridView. Enter and Tab are made to move
                        ' across cells, and Tab handling is turned back on here after
                        ' XtraGridView_KeyDown switched it off when leaving the grid.
                        Dim lView As DevExpress.XtraGrid.Views.Grid.GridView = CType(lGrid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)

                        lView.OptionsSelection.EnableAppearanceFocusedCell = True
                        lView.OptionsNavigation.EnterMoveNextColumn = True
                        lView.OptionsNavigation.UseTabKey = True
                        lView.OptionsSelection.EnableAppearanceFocusedRow = False
                        lView.Appearance.FocusedCell.BackColor = m_EnterColor
                        ' Removing before adding keeps a single KeyDown subscription across
                        ' repeated entries.
                        RemoveHandler lView.KeyDown, AddressOf XtraGridView_KeyDown
                        AddHandler lView.KeyDown, AddressOf XtraGridView_KeyDown
                        Exit Sub
                    End If
                End If
                If TypeOf (sender) Is DevExpress.XtraGrid.Views.Grid.GridView Then
                    Dim xGrid As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
                    xGrid.OptionsSelection.EnableAppearanceFocusedCell = True
                    xGrid.OptionsNavigation.EnterMoveNextColumn = True
                    xGrid.OptionsNavigation.UseTabKey = True
                    xGrid.OptionsSelection.EnableAppearanceFocusedRow = False
                    xGrid.Appearance.FocusedCell.BackColor = m_EnterColor
                    Exit Sub
                End If

                ' Entering a user control switches to nested navigation. The inner tables are
                ' rebuilt in tab order on every entry. The user control must be registered
                ' through SetEnterIndex, because its own index is read here to know where to go on
                ' exit.
                If TypeOf (sender) Is DevExpress.XtraEditors.XtraUserControl And Not CType(sender, Control).GetType.Equals(GetType(TorriTix.Common.TorriTixUpDownUC)) Then
                    m_FocusInUserCtrl = True
                    m_MaxIdxUserCtrl = 0 : m_MinIdxUserCtrl = 0
                    m_htControlsUserCtrl.Clear() : m_htTextPropsUserCtrl.Clear()
                    m_IndexUserCtrl = CType(htTextProps.Item(CType(sender, Control)), TextExtendedProperties).EnterIdx
                    Dim firstCtrl As Control = Nothing
                    Try
                        LoopAllControls(CType(sender, DevExpress.XtraEditors.XtraUserControl), firstCtrl)
                        ' The first DevExpress editor in tab order gets focus. If the walk throws,
                        ' the error is swallowed and the colouring code below runs instead.
                        If Not firstCtrl Is Nothing Then firstCtrl.Focus()
                        Exit Sub
                    Catch ex As Exception
                    End Try
                End If

                ' A RichTextBox keeps its colour, but its background is saved, so the general
                ' branch in tbLeave writes the same colour back.
                If TypeOf (sender) Is RichTextBox Then
                    m_LeaveColor = CType(sender, RichTextBox).BackColor
                    Exit Sub
                End If
                Dim ctrl As Control = CType(sender, Control)
                ' A CheckEdit is painted red on entry regardless of EnterColor.
                If TypeOf (ctrl) Is CheckEdit Then
                    If m_ColorSet Then
                        m_LeaveColor = ctrl.BackColor
                        ctrl.BackColor = Color.Red
                    End If
                ElseIf TypeOf (ctrl) Is HyperLinkEdit Then
                    If m_ColorSet Then
                        m_LeaveColor = ctrl.BackColor
                    End If
                ElseIf TypeOf (ctrl) Is PopupContainerEdit Then
                    If m_ColorSet Then
                        m_LeaveColor = ctrl.BackColor
                    End If
                ElseIf TypeOf (ctrl) Is Button Then
                Else
                    If m_ColorSet Then
                        ' A container that is not one of the DevExpress editor types is not
                        ' painted. tbLeave applies the same test, so such a container's colour is
                        ' never touched.
                        If ctrl.HasChildren And Not IsDevExpress(ctrl) Then
                            Exit Sub
                        End If
                        m_LeaveColor = ctrl.BackColor
                        ctrl.BackColor = m_EnterColor
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            ' Consumes the one-shot skip set through SkipEnterOnce.
            m_SkipEnterOnce = False
        End If
    End Sub

    ''' <summary>
    ''' Walks the user control's direct children in TabIndex order, leaving out any
    ''' TorriTixShowMoreLessUC and everything inside it.
    ''' </summary>
    Private Sub LoopAllControls(ByVal pCtrl As DevExpress.XtraEditors.XtraUserControl, ByRef pFirstControl As Control)
        For Each ctrl As Control In pCtrl.Controls.Cast(Of Control).OrderBy(Function(c) c.TabIndex)
            If Not TypeOf (ctrl) Is TorriTix.Common.TorriTixShowMoreLessUC Then
                LoopControlCollection(ctrl, pFirstControl)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Depth-first walk that numbers each DevExpress editor in visiting order. Take a user control
    ''' holding a TextEdit at tab 0 and a panel at tab 1 with a DateEdit and a CheckEdit inside: the
    ''' editors get 0, 1 and 2, and m_MaxIdxUserCtrl ends at 2.
    ''' </summary>
    Private Sub LoopControlCollection(ByVal pCtrl As Control, ByRef pFirstControl As Control)
        If IsDevExpress(pCtrl) Then

            ' pFirstControl is passed by reference through the whole walk, so once set it stays
            ' the first editor found.
            If pFirstControl Is Nothing Then pFirstControl = pCtrl

            Dim vProps As TextExtendedProperties = addPropertyValue(pCtrl, True)
            ' Editors are numbered in tab order across the whole user control, because a
            ' TabIndex counts only within its own container. The numbers start at
            ' m_MinIdxUserCtrl (0), and the last editor met holds the maximum.
            vProps.EnterIdx = m_htControlsUserCtrl.Count
            m_htControlsUserCtrl.Add("E" & vProps.EnterIdx, pCtrl)
            m_MaxIdxUserCtrl = vProps.EnterIdx

        End If
        ' A GridControl counts as one stop, and its child controls are not walked.
        If Not TypeOf (pCtrl) Is DevExpress.XtraGrid.GridControl Then
            For Each ctrl As Control In pCtrl.Controls.Cast(Of Control).OrderBy(Function(c) c.TabIndex)
                LoopControlCollection(ctrl, pFirstControl)
            Next
        End If
    End Sub

    Private Sub VGRid_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Lets Tab leave a grid at its ends. Shift+Tab in the first cell, or Tab in the last cell, is
    ''' swallowed, and focus moves to the grid's neighbour through ValidateKey.
    ''' </summary>
    Private Sub XtraGridView_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim xGrid As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If e.KeyCode = Keys.Tab Then
            ' The backward case relies on m_vShift as last set by tbKeyDownOrg for the direction
            ' ValidateKey takes.
            If e.Shift Then
                If Me.IsFirstCellInGrid(xGrid) Then
                    e.Handled = True
                    ValidateKey(xGrid.GridControl)
                End If
            Else
                ' Forced to forward so that ValidateKey steps to the next index.
                Me.m_vShift = False
                If Me.IsLastCellInGrid(xGrid) Then
                    ' Closes the active cell editor. Switching off UseTabKey stops the grid from
                    ' keeping Tab, and tbEnter turns it back on.
                    xGrid.CloseEditor()
                    xGrid.OptionsNavigation.UseTabKey = False
                    e.Handled = True
                    ValidateKey(xGrid.GridControl)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' True only on the first row, with focus in the visible column of lowest VisibleIndex;
    ''' otherwise the function falls through and returns False. With visible indices 2, 0 and 1, the
    ''' lowest is 0. The start value 5000 is replaced by any smaller visible index.
    ''' </summary>
    Private Function IsFirstCellInGrid(ByVal pGView As DevExpress.XtraGrid.Views.Grid.GridView) As Boolean
        Dim visIdx As Integer = 5000

        If pGView.IsFirstRow Then

            For i As Integer = 0 To pGView.Columns.Count - 1
                If pGView.Columns(i).Visible = True Then
                    If pGView.Columns(i).VisibleIndex < visIdx Then visIdx = pGView.Columns(i).VisibleIndex
                End If
            Next

            If pGView.FocusedColumn.VisibleIndex = visIdx Then Return True

        End If
    End Function

    ''' <summary>
    ''' True only when the focused row has a negative handle, such as the grid's new-item row. In
    ''' that row, either no column is focused, or focus is on the last visible column while the row
    ''' is still empty. A row with content keeps Tab inside the grid.
    ''' </summary>
    Private Function IsLastCellInGrid(ByVal pGView As DevExpress.XtraGrid.Views.Grid.GridView) As Boolean
        Dim maxIdx As Integer = -1
        Dim columnHasValue As Boolean = False

        If pGView.FocusedRowHandle < 0 Then

            ' Scans visible columns from the right. The first one with a non-empty cell value, or
            ' a non-empty active editor value, ends the scan with columnHasValue True.
            For i As Integer = pGView.Columns.Count - 1 To 0 Step -1
                If pGView.Columns(i).Visible = True Then
                    If Not IsDBNull(pGView.GetRowCellValue(pGView.FocusedRowHandle, pGView.Columns(i).FieldName)) AndAlso _
                        Not String.IsNullOrEmpty(CType(pGView.GetRowCellValue(pGView.FocusedRowHandle, pGView.Columns(i).FieldName), String)) Then
                        columnHasValue = True
                        Exit For
                    ElseIf pGView.ActiveEditor IsNot Nothing AndAlso _
                        Not IsDBNull(pGView.ActiveEditor.EditValue) Then
                        If TypeOf (pGView.ActiveEditor.EditValue) Is String Then
                            If Not String.IsNullOrEmpty(CStr(pGView.ActiveEditor.EditValue)) Then
                                columnHasValue = True
                                Exit For
                            Else
                                columnHasValue = False
                            End If
                        Else
                            If pGView.ActiveEditor.EditValue IsNot Nothing Then
                                columnHasValue = True
                                Exit For
                            Else
                                columnHasValue = False
                            End If
                        End If
                    Else
                        columnHasValue = False
                    End If
                    ' Collects the largest VisibleIndex among the scanned columns. An early exit
                    ' leaves it partial, but columnHasValue is True then, so the test below fails
                    ' either way.
                    If pGView.Columns(i).VisibleIndex > maxIdx Then maxIdx = pGView.Columns(i).VisibleIndex
                End If
            Next

            If pGView.FocusedColumn Is Nothing OrElse (pGView.FocusedColumn.VisibleIndex = maxIdx AndAlso Not columnHasValue) Then Return True
        End If

    End Function

#End Region

    ''' <summary>
    ''' The four types that count as editors, both for numbering inside user controls and for the
    ''' colour rule on containers; subclasses of these types also match.
    ''' </summary>
    Private Function IsDevExpress(ByVal ctrl As Control) As Boolean
        If TypeOf (ctrl) Is DevExpress.XtraEditors.DateEdit Then
            Return True
        ElseIf TypeOf (ctrl) Is DevExpress.XtraEditors.CheckEdit Then
            Return True
        ElseIf TypeOf (ctrl) Is DevExpress.XtraEditors.TextEdit Then
            Return True
        ElseIf TypeOf (ctrl) Is DevExpress.XtraGrid.GridControl Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Leave handler that mirrors tbEnter: it restores colours, closes grid editors and ends nested
    ''' navigation.
    ''' </summary>
    Private Sub tbLeave(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If TypeOf (sender) Is DataGridView Then
                Dim tbctrl As DataGridView = CType(sender, DataGridView)
                If m_ColorSet Then
                    tbctrl.DefaultCellStyle.BackColor = m_LeaveColor
                End If
                Exit Sub
            End If
            If TypeOf (sender) Is DevExpress.XtraGrid.GridControl Then
                Dim tbctrl As DevExpress.XtraGrid.GridControl = CType(sender, DevExpress.XtraGrid.GridControl)
                Dim xGrid As DevExpress.XtraGrid.Views.Grid.GridView = CType(tbctrl.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                If Not xGrid Is Nothing Then
                    ' Closes the active editor and updates the current row before focus goes
                    ' elsewhere, then turns off the focused-cell look that tbEnter turned on.
                    xGrid.CloseEditor()
                    If xGrid.DataRowCount >= 0 Then xGrid.UpdateCurrentRow()
                    xGrid.OptionsSelection.EnableAppearanceFocusedCell = False
                End If
                Exit Sub
            End If

            If TypeOf (sender) Is DevExpress.XtraGrid.Views.Grid.GridView Then
                Dim xGrid As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
                If Not xGrid Is Nothing Then
                    xGrid.OptionsSelection.EnableAppearanceFocusedCell = True
                End If
                Exit Sub
            End If

            ' Leaving the user control itself ends nested navigation. Execution then falls through
            ' to the colour code.
            If TypeOf (sender) Is DevExpress.XtraEditors.XtraUserControl Then
                m_FocusInUserCtrl = False
            End If

            Dim ctrl As Control = CType(sender, Control)

            ' This restores the index captured when Enter was pressed in this same combo, unless
            ' SkipComboSelectIndex is set. The captured index is one field shared by all combos.
            If TypeOf (ctrl) Is TaldaVo Then
                If Not m_SkipComboIndex AndAlso ctrl Is m_SelectedTaldaVo Then
                    Dim cmbB As TaldaVo = CType(ctrl, TaldaVo)
                    cmbB.SelectedIndex = m_SelectedIndexOfTaldaVo
                End If
                m_SelectedTaldaVo = Nothing
            End If

            If TypeOf (ctrl) Is Button Then
            Else
                If m_ColorSet Then
                    If ctrl.HasChildren And Not IsDevExpress(ctrl) Then

                        Exit Sub
                    End If
                    ' Writes back the single shared saved colour, which is the colour of the
                    ' control entered last.
                    ctrl.BackColor = m_LeaveColor
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' KeyDown runs before KeyPress for the same key, so the Shift state is already stored when
    ''' tbKeyDown acts on Enter.
    ''' </summary>
    Private Sub tbKeyDownOrg(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.Shift Then
            m_vShift = True
        Else
            m_vShift = False
        End If
    End Sub

    ''' <summary>
    ''' Handles KeyPress despite its name. It acts only on a carriage return and only while Enabled
    ''' is True; grids are left alone because they move between their own cells.
    ''' </summary>
    Private Sub tbKeyDown(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If m_isEnabled Then
            Try

                If e.KeyChar = ControlChars.Cr Then
                    Dim ctrl As Control = CType(sender, Control)

                    If TypeOf (ctrl) Is DataGridView Or TypeOf (ctrl) Is DevExpress.XtraGrid.GridControl Then
                        Exit Sub
                    Else

                        ' Captures the selection at the moment Enter is pressed, so that tbLeave
                        ' can put it back.
                        If TypeOf (ctrl) Is TaldaVo Then
                            Dim cmbB As TaldaVo = CType(ctrl, TaldaVo)
                            m_SelectedIndexOfTaldaVo = cmbB.SelectedIndex
                            m_SelectedTaldaVo = cmbB
                        End If

                        ValidateKey(ctrl, e)
                        ' Marking the key as handled stops the Enter character from reaching the
                        ' control.
                        e.Handled = True

                    End If
                    Exit Sub
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

    Private Sub tbValidateHandler(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If m_isEnabled Then
            Dim ctrl As Control = CType(sender, Control)
            Dim msgstr As String = ValidateProps(ctrl)
            If msgstr <> String.Empty Then
                e.Cancel = True
                MessageBox.Show(msgstr, "validation error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Function ValidateProps(ByVal ctrl As Control) As String
        Dim txtprop As TextExtendedProperties = CType(htTextProps(ctrl), TextExtendedProperties)
        If txtprop.Required Then
            If ctrl.Text.Length < 1 Then
                Return "This field requires an entry."
            End If
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Moves focus by enter index. Going forward from 2 with indices 1 to 5, index 3 is tried
    ''' first; if it is missing, disabled or hidden, the loop scans 4, then 5, and focuses the first
    ''' that can take focus. From 4 with 5 unusable, the next candidate 6 is past m_vMax and nothing
    ''' moves. The return value is always empty.
    ''' </summary>
    Private Function ValidateKey(ByVal ctrl As Control, Optional ByVal e As System.Windows.Forms.KeyPressEventArgs = Nothing) As String
        ' While focus is inside a user control, movement uses the nested tables instead.
        If m_FocusInUserCtrl Then
            Return MoveFocusUserCtrl(ctrl, e)
        End If

        Dim txtprop As TextExtendedProperties = CType(htTextProps(ctrl), TextExtendedProperties)
        Dim ctrlNext As Control
        Dim lCount As Long
        Dim ldir As Integer
        Dim vPos, vNewPos As Long
        Dim lMax As Integer
        Dim newCtrl As Control = Nothing

        If m_vShift Then
            ldir = -1
            lMax = CInt(m_vMin)
        Else
            ldir = 1
            lMax = CInt(m_vMax)
        End If

        ' A control missing from the form table is not moved from.
        If txtprop Is Nothing Then Return String.Empty

        vPos = txtprop.EnterIdx
        Try
            ' Wrapping ends the move here, before the single-step attempt below.
            If vPos = m_vMax And m_GotoFirst And ldir = 1 Then
                newCtrl = CType(htControls("E" & m_vMin), Control)
                newCtrl.Focus()
                Return String.Empty
            End If
            If vPos = m_vMin And m_GotoFirst And ldir = -1 Then
                newCtrl = CType(htControls("E" & m_vMax), Control)
                newCtrl.Focus()
                Return String.Empty
            End If

            newCtrl = CType(htControls("E" & (vPos + ldir)), Control)
            If Me.ControlCanGetFocus(newCtrl) Then
                newCtrl.Focus()
                Return String.Empty
            Else
                ' The neighbour was already tried, so the scan starts two steps away and stops at
                ' once if that is past the bounds.
                vNewPos = vPos + (2 * ldir)
                If ldir = 1 Then
                    If vNewPos > m_vMax Then
                        Return String.Empty
                    End If
                Else
                    If vNewPos < m_vMin Then
                        Return String.Empty
                    End If
                End If
            End If

            ' For backward moves, lMax holds m_vMin, so the loop counts down to the lowest index.
            ' Indices with no control give Nothing, and ControlCanGetFocus skips them.
            For lCount = vNewPos To lMax Step ldir
                newCtrl = CType(htControls("E" & lCount), Control)
                If Me.ControlCanGetFocus(newCtrl) Then
                    newCtrl.Focus()

                    Exit For
                End If

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Return String.Empty
    End Function

    ''' <summary>
    ''' Returns False for Nothing and for disabled or hidden controls by falling through.
    ''' </summary>
    Private Function ControlCanGetFocus(ByVal ctrl As Control) As Boolean
        If Not ctrl Is Nothing Then
            If ctrl.Enabled And ctrl.Visible Then
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Steps one editor at a time inside the user control. At the last editor going forward, or the
    ''' first going backward, nested mode ends and focus goes to the outer index just after or just
    ''' before the user control's own. That neighbour is focused if it exists, and no further index
    ''' is tried.
    ''' </summary>
    Private Function MoveFocusUserCtrl(ByVal ctrl As Control, ByVal e As System.Windows.Forms.KeyPressEventArgs) As String
        Dim txtprop As TextExtendedProperties = CType(m_htTextPropsUserCtrl(ctrl), TextExtendedProperties)
        Dim newctrl As Control
        Dim lDir As Integer
        Dim lPos As Long = txtprop.EnterIdx

        If m_vShift Then
            lDir = -1
        Else
            lDir = 1
        End If

        If lPos = Me.m_MaxIdxUserCtrl And lDir = 1 Then
            m_FocusInUserCtrl = False
            newctrl = CType(htControls("E" & (m_IndexUserCtrl + 1)), Control)
            If Not newctrl Is Nothing Then newctrl.Focus()
            Return String.Empty
        ElseIf lPos = Me.m_MinIdxUserCtrl And lDir = -1 Then
            m_FocusInUserCtrl = False
            newctrl = CType(htControls("E" & (m_IndexUserCtrl - 1)), Control)
            If Not newctrl Is Nothing Then newctrl.Focus()
            Return String.Empty
        End If

        ' Inner moves go one editor at a time in tab order.
        newctrl = CType(m_htControlsUserCtrl("E" & (lPos + lDir)), Control)
        If Not newctrl Is Nothing Then newctrl.Focus()
        Return String.Empty
    End Function

End Class

''' <summary>
''' Per-control record kept in the hashtables. EnterIdx is the navigation position, form-wide or
''' within a user control; Required is read by ValidateProps; TorriTixFieldType backs the FieldType
''' extender property.
''' </summary>
Friend Class TextExtendedProperties
    Public Required As Boolean
    Public EnterIdx As Long
    Public TorriTixFieldType As TorriTix.Common.DevTypes.FieldType
End Class
