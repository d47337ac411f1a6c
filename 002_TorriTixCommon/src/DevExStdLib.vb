Imports CommonRes.TextHelper
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports CommonRes.StringHelper
Imports DevExpress.Utils

''' <summary>
''' Shared helpers that clear, lock, unlock and format the input controls of Windows Forms and
''' DevExpress forms.
''' </summary>
Public Class DevExStdLib
    ''' <summary>
    ''' Clear the control of the form by setting a Clear command 
    ''' </summary>
    ''' <param name="vForm">Active form</param>
    ''' <param name="vDoNotClearControlList">List with all control names thats value should not be cleared</param>
    ''' <remarks></remarks>
    Public Shared Sub ClearControls(ByVal vForm As Form, Optional ByVal vDoNotClearControlList As List(Of String) = Nothing)
        ' "Walk through" all controls
        For Each vCtr As Control In vForm.Controls
            ' Check that the control should not be skipped
            If vDoNotClearControlList Is Nothing OrElse Not vDoNotClearControlList.Contains(vCtr.Name) Then
                ' Names in the list are compared with the default string comparison, so they must
                ' match the Name property exactly, including case.
                ClearControl(vCtr, vDoNotClearControlList)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clear control and all sub controls of the control recursively 
    ''' </summary>
    ''' <param name="vCtr"></param>
    ''' <param name="vDoNotClearControlList"></param>
    ''' <remarks></remarks>
    Private Shared Sub ClearControl(ByVal vCtr As Control, Optional ByVal vDoNotClearControlList As List(Of String) = Nothing)
        ' Check our own control if the "Clear command" should be set
        If vCtr.[GetType]().Equals(GetType(TextBox)) Or vCtr.[GetType]().Equals(GetType(ComboBox)) Or vCtr.[GetType]().Equals(GetType(MaskedTextBox)) Or vCtr.[GetType]().Equals(GetType(TextEdit)) Then
            ' Matches on the exact runtime type, not TypeOf, so a subclass of TextEdit such as
            ' LookUpEdit or DateEdit does not land here and reaches its own branch; any other
            ' derived editor is left as it is.
            vCtr.Text = Nothing
        ElseIf vCtr.[GetType]().Equals(GetType(LookUpEdit)) Then
            ' Setting EditValue to Nothing removes the selection itself; clearing Text alone would
            ' not reset the bound value.
            DirectCast(vCtr, LookUpEdit).EditValue = Nothing
        ElseIf vCtr.[GetType]().Equals(GetType(DateEdit)) Then
            DirectCast(vCtr, DateEdit).EditValue = Nothing
        ElseIf vCtr.[GetType]().Equals(GetType(TimeEdit)) Then
            DirectCast(vCtr, TimeEdit).EditValue = Nothing
        ElseIf vCtr.[GetType]().Equals(GetType(CheckEdit)) Then
            Dim ce As CheckEdit = DirectCast(vCtr, CheckEdit)
            ' A check box that allows a grayed state is set to indeterminate to mean "no value"; a
            ' two-state box can only fall back to unchecked.
            If ce.Properties.AllowGrayed Then
                ce.CheckState = CheckState.Indeterminate
            Else
                ce.Checked = False
            End If
        End If
        ' Check all sub-controls if the "Clear" command should be set
        For Each ctrIterator As Control In vCtr.Controls
            ' Check that the control should not be skipped
            If vDoNotClearControlList Is Nothing OrElse Not vDoNotClearControlList.Contains(ctrIterator.Name) Then
                ' Pass the "vDoNotClearControlList" on to the recursive call so controls at deeper levels are checked as well
                ClearControl(ctrIterator, vDoNotClearControlList)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Disable input and data save fields on the form by set the relevant field Property of Enabled b 
    ''' </summary>
    ''' <param name="vForm"></param>
    ''' <param name="vSkipControls"></param>
    ''' <remarks></remarks>
    Public Shared Sub DisableControls(ByVal vForm As Form, Optional ByVal vSkipControls As Collection = Nothing, Optional ByVal vEnable As Boolean = False)
        ' "Walk through" all controls
        For Each vCtr As Control In vForm.Controls
            ' Check that the control should not be skipped
            If Not StringHelper.IsEqualIgnoreCase(TypeName(vCtr), "TorriTixUpDownUC") Then
                ' A control whose type name equals "TorriTixUpDownUC" (any case) is skipped
                ' together with all of its child controls, here and at every nested level.
                DisableControl(vCtr, vSkipControls, vEnable)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Disable the control and all sub controls of control recursivly
    ''' </summary>
    ''' <param name="vCtr"></param>
    ''' <param name="vSkipControls"></param>
    ''' <remarks></remarks>
    Private Shared Sub DisableControl(ByVal vCtr As Control, ByVal vSkipControls As Collection, ByVal vEnable As Boolean)
        ' Skip our own control if it is present on the Skip control collection 
        ' Check our own control if the "Disable command" should be set
        If vSkipControls IsNot Nothing Then
            ' Collection.Contains tests keys, so skip entries must be added with the upper-cased
            ' control name as key. A skipped control keeps its state, but its child controls are
            ' still processed below.
            If vSkipControls.Contains(vCtr.Name.ToUpper()) Then
            Else
                ' vEnable defaults to False, so calling without it disables; pass True to enable
                ' the same set of controls again.
                CheckControlType(vCtr, vEnable)
            End If
        Else
            CheckControlType(vCtr, vEnable)
        End If
        ' Check al sub-controls if the "Disable" command should be set
        For Each ctrIterator As Control In vCtr.Controls
            ' Check that the control should not be skipped
            If Not StringHelper.IsEqualIgnoreCase(TypeName(ctrIterator), "TorriTixUpDownUC") Then
                DisableControl(ctrIterator, vSkipControls, vEnable)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enable/Diable bases on the control type
    ''' </summary>
    ''' <param name="vCtr"></param>
    ''' <param name="vEnable"></param>
    ''' <remarks></remarks>
    Private Shared Sub CheckControlType(ByVal vCtr As Control, ByVal vEnable As Boolean)
        ' Exact type match, as in ClearControl, so MemoEdit, LookUpEdit and the other derived
        ' editors need their own branches; unlisted types such as labels are never touched.
        If vCtr.GetType.Equals(GetType(TextBox)) Or vCtr.GetType.Equals(GetType(ComboBox)) Or vCtr.GetType.Equals(GetType(MaskedTextBox)) Or vCtr.GetType.Equals(GetType(TextEdit)) Then
            vCtr.Enabled = vEnable
        ElseIf vCtr.GetType.Equals(GetType(Windows.Forms.Button)) Then
            DirectCast(vCtr, Windows.Forms.Button).Enabled = vEnable
        ElseIf vCtr.GetType.Equals(GetType(LookUpEdit)) Then
            DirectCast(vCtr, LookUpEdit).Enabled = vEnable
        ElseIf vCtr.GetType.Equals(GetType(DateEdit)) Then
            DirectCast(vCtr, DateEdit).Enabled = vEnable
        ElseIf vCtr.GetType.Equals(GetType(TimeEdit)) Then
            DirectCast(vCtr, TimeEdit).Enabled = vEnable
        ElseIf vCtr.GetType.Equals(GetType(CheckEdit)) Then
            DirectCast(vCtr, CheckEdit).Enabled = vEnable
        ElseIf vCtr.GetType.Equals(GetType(MemoEdit)) Then
            DirectCast(vCtr, MemoEdit).Enabled = vEnable
        ElseIf vCtr.GetType.Equals(GetType(SimpleButton)) Then
            DirectCast(vCtr, SimpleButton).Enabled = vEnable
        ElseIf vCtr.GetType.Equals(GetType(RadioGroup)) Then
            DirectCast(vCtr, RadioGroup).Enabled = vEnable
        ElseIf vCtr.GetType.Equals(GetType(BarDockControl)) Then
            Dim DockControl As BarDockControl = DirectCast(vCtr, BarDockControl)
            ' Toggles every item registered on the bar's manager, not only the links shown on this
            ' bar, and repeats the same pass once per bar.
            For Each vBar As Bar In DockControl.Manager.Bars
                For Each vBarItem As BarItem In vBar.Manager.Items
                    ' Items with "Search" anywhere in their name, in any case, stay enabled, so
                    ' searching still works on a locked form.
                    If Not vBarItem.Name.IndexOf("Search", StringComparison.OrdinalIgnoreCase) >= 0 Then
                        vBarItem.Enabled = vEnable
                    End If
                Next
            Next
        ElseIf vCtr.GetType.Equals(GetType(GridControl)) Then
            ' MainView must be a GridView; any other view type makes DirectCast throw.
            Dim vView As GridView = DirectCast(DirectCast(vCtr, GridControl).MainView, GridView)
            ' Only editing is switched; the grid itself stays enabled, so rows can still be
            ' scrolled and selected.
            vView.OptionsBehavior.Editable = vEnable
        End If
    End Sub

    ''' <summary>
    ''' This subs customizing all BarDockControl controls that ARE INSIDE THE MAIN FORM
    ''' </summary>
    ''' <param name="pForm">Main Form</param>
    ''' <remarks></remarks>
    Public Shared Sub BarControlCustomize(ByVal pForm As Form)
        ' Only looks at the form's direct child controls; a BarDockControl nested inside a panel
        ' or another container is not customized.
        For Each vCtr As Control In pForm.Controls
            If vCtr.[GetType]().Equals(GetType(BarDockControl)) Then
                Dim dc As BarDockControl = DirectCast(vCtr, BarDockControl)
                For Each vBar As Bar In dc.Manager.Bars
                    ' You can prevent your users from customizing your bars
                    vBar.OptionsBar.AllowQuickCustomization = False
                    ' You can disable the ability to move bars within BarDockControls
                    vBar.OptionsBar.DrawDragBorder = False
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Formats a TextEdit for numeric input with up to two decimals
    ''' </summary>
    ''' <param name="pTextEdit"></param>
    ''' <remarks></remarks>
    Public Shared Sub FormatNumericTextEdit(ByVal pTextEdit As TextEdit)
        pTextEdit.Properties.Mask.MaskType = MaskType.RegEx
        ' Up to five integer digits, a literal comma and up to two decimals, e.g. "12345,67". The
        ' separator is always a comma, whatever the current culture uses.
        pTextEdit.Properties.Mask.EditMask = "\d{0,5},\d{0,2}"
        ' Lets the user leave the field blank or only partly filled without the mask blocking
        ' focus change.
        pTextEdit.Properties.Mask.IgnoreMaskBlank = True
        pTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        pTextEdit.Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Far
        ' An empty value is displayed as blank text instead of a placeholder.
        pTextEdit.Properties.NullText = String.Empty
        pTextEdit.Properties.AllowNullInput = DefaultBoolean.True
    End Sub

    ''' <summary>
    ''' Formats a DateEdit with the short date format
    ''' </summary>
    ''' <param name="pDateEdit"></param>
    ''' <remarks></remarks>
    Public Shared Sub FormatDateEdit(ByVal pDateEdit As DateEdit)
        ' "d" is the current culture's short date pattern; display and edit formats use the same
        ' pattern, so the text keeps its form when the field gets focus.
        pDateEdit.Properties.Mask.EditMask = "d"
        pDateEdit.Properties.DisplayFormat.FormatString = "d"
        pDateEdit.Properties.DisplayFormat.FormatType = FormatType.DateTime
        pDateEdit.Properties.EditFormat.FormatString = "d"
        pDateEdit.Properties.EditFormat.FormatType = FormatType.DateTime
        pDateEdit.Properties.Mask.MaskType = MaskType.DateTimeAdvancingCaret
    End Sub

    ''' <summary>
    ''' Formats a DateEdit with the short time format and hides its button
    ''' </summary>
    ''' <param name="pDateEdit"></param>
    ''' <remarks></remarks>
    Public Shared Sub FormatTimeDateEdit(ByVal pDateEdit As DateEdit)
        ' "t" is the current culture's short time pattern. The mask type is not set here, so
        ' whatever mask type the editor already has stays in effect.
        pDateEdit.Properties.Mask.EditMask = "t"
        pDateEdit.Properties.DisplayFormat.FormatString = "t"
        pDateEdit.Properties.DisplayFormat.FormatType = FormatType.DateTime
        pDateEdit.Properties.EditFormat.FormatString = "t"
        pDateEdit.Properties.EditFormat.FormatType = FormatType.DateTime
        ' Guarded by the count, because indexing Buttons(0) on an editor without buttons would
        ' throw.
        If pDateEdit.Properties.Buttons.Count > 0 Then
            pDateEdit.Properties.Buttons(0).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Formats a TimeEdit with the short time format
    ''' </summary>
    ''' <param name="pTimeEdit"></param>
    ''' <remarks></remarks>
    Public Shared Sub FormatTimeEdit(ByVal pTimeEdit As TimeEdit)
        ' Only the mask is set; display and edit formats keep their existing values.
        pTimeEdit.Properties.Mask.EditMask = "t"
        pTimeEdit.Properties.Mask.MaskType = MaskType.DateTimeAdvancingCaret
    End Sub

    ''' <summary>
    ''' Formats a RepositoryItemTimeEdit with the short time format
    ''' </summary>
    ''' <param name="pRepositoryItemTimeEdit"></param>
    ''' <remarks></remarks>
    Public Shared Sub FormatRepositoryItemTimeEdit(ByVal pRepositoryItemTimeEdit As RepositoryItemTimeEdit)
        pRepositoryItemTimeEdit.Mask.EditMask = "t"
        pRepositoryItemTimeEdit.Mask.MaskType = MaskType.DateTimeAdvancingCaret
    End Sub

    ''' <summary>
    ''' Formats a RepositoryItemDateEdit with the short date format
    ''' </summary>
    ''' <param name="pRepositoryItemDateEdit"></param>
    ''' <remarks></remarks>
    Public Shared Sub FormatRepositoryItemDateEdit(ByVal pRepositoryItemDateEdit As RepositoryItemDateEdit)
        pRepositoryItemDateEdit.Mask.EditMask = "d"
        pRepositoryItemDateEdit.DisplayFormat.FormatString = "d"
        pRepositoryItemDateEdit.DisplayFormat.FormatType = FormatType.DateTime
        pRepositoryItemDateEdit.EditFormat.FormatString = "d"
        pRepositoryItemDateEdit.EditFormat.FormatType = FormatType.DateTime
        pRepositoryItemDateEdit.Mask.MaskType = MaskType.DateTimeAdvancingCaret
    End Sub

    ''' <summary>
    ''' Formats a DateEdit with the general date/time format
    ''' </summary>
    ''' <param name="pDateEdit"></param>
    ''' <param name="pDisplayButtons">Show the first button of the editor</param>
    ''' <remarks></remarks>
    Public Shared Sub FormatDateTimeDateEdit(ByVal pDateEdit As DateEdit, Optional ByVal pDisplayButtons As Boolean = False)
        ' "g" is the current culture's general pattern: short date followed by short time.
        pDateEdit.Properties.Mask.EditMask = "g"
        pDateEdit.Properties.Mask.MaskType = MaskType.DateTimeAdvancingCaret
        pDateEdit.Properties.DisplayFormat.FormatString = "g"
        pDateEdit.Properties.DisplayFormat.FormatType = FormatType.DateTime
        pDateEdit.Properties.EditFormat.FormatString = "g"
        pDateEdit.Properties.EditFormat.FormatType = FormatType.DateTime
        If pDateEdit.Properties.Buttons.Count > 0 Then
            ' pDisplayButtons defaults to False, so the first button is hidden unless the caller
            ' asks for it.
            pDateEdit.Properties.Buttons(0).Visible = pDisplayButtons
        End If
    End Sub

End Class
