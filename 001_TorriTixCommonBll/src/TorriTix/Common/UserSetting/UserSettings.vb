Namespace Global.TorriTix.Common.UserSetting

    ''' <summary>
    ''' Per-user settings of a form's controls in the clinic database: one row per user, form and
    ''' screen size (tbl_UserSetting), one per control (tbl_UserSettingControl, the form itself is
    ''' the parent of its controls) and one per property (tbl_UserSettingProperty).
    ''' </summary>
    Public Class DataSet1
        Inherits DataSet

        ''' <summary>
        ''' The row must match user, form, width, height and dpi exactly, so a form that is one
        ''' pixel wider finds a different row. With pCreate set and no match, the method inserts a
        ''' row and reads the new id through SCOPE_IDENTITY in the same batch.
        ''' </summary>
        Public Function GetUserSettingID(ByVal pUserID As Integer, ByVal pFormID As Integer, ByVal pWidth As Integer, ByVal pHeight As Integer, ByVal pDpi As Integer, ByVal pCreate As Boolean) As Integer
            ' A lambda rather than an array, because one SqlParameter can belong to only one
            ' command. Each lParams() call builds fresh parameters for the next query.
            Dim lParams = Function() New SqlParameter() {New SqlParameter("@UserID", pUserID), New SqlParameter("@FormID", pFormID), New SqlParameter("@Width", pWidth), New SqlParameter("@Height", pHeight), New SqlParameter("@Dpi", pDpi)}
            Dim lID As Object = SqlHelper.ExecuteScalar(Misc.GetConnectionString, CommandType.Text, "SELECT col_ID FROM tbl_UserSetting WHERE col_UserID = @UserID AND col_FormID = @FormID AND col_Width = @Width AND col_Height = @Height AND col_Dpi = @Dpi", lParams())
            If (lID Is Nothing OrElse IsDBNull(lID)) AndAlso pCreate Then
                lID = SqlHelper.ExecuteScalar(Misc.GetConnectionString, CommandType.Text, "INSERT INTO tbl_UserSetting (col_UserID, col_FormID, col_Width, col_Height, col_Dpi) VALUES (@UserID, @FormID, @Width, @Height, @Dpi); SELECT CAST(SCOPE_IDENTITY() AS int)", lParams())
            End If
            ' ExecuteScalar returns Nothing when no row matched. Both Nothing and DBNull become 0,
            ' which callers read as "not stored".
            Return If(lID Is Nothing OrElse IsDBNull(lID), 0, CInt(lID))
        End Function

        ''' <summary>
        ''' Works like GetUserSettingID, but at control level. A control is matched on name, type,
        ''' parent and user setting row.
        ''' </summary>
        Public Function GetControlID(ByVal pName As String, ByVal pType As String, ByVal pParentID As Integer?, ByVal pUserSettingID As Integer, ByVal pCreate As Boolean) As Integer
            Dim lParams = Function() New SqlParameter() {New SqlParameter("@Name", pName), New SqlParameter("@Type", pType), New SqlParameter("@ParentID", If(pParentID.HasValue, CObj(pParentID.Value), DBNull.Value)), New SqlParameter("@UserSettingID", pUserSettingID)}
            ' The IS NULL branch exists because col_ParentID = NULL never matches. Without it, a
            ' control stored with no parent, such as the form's own row, would never be found.
            Dim lID As Object = SqlHelper.ExecuteScalar(Misc.GetConnectionString, CommandType.Text, "SELECT col_ID FROM tbl_UserSettingControl WHERE col_UserSettingID = @UserSettingID AND col_Name = @Name AND col_Type = @Type AND (col_ParentID = @ParentID OR (col_ParentID IS NULL AND @ParentID IS NULL))", lParams())
            If (lID Is Nothing OrElse IsDBNull(lID)) AndAlso pCreate Then
                lID = SqlHelper.ExecuteScalar(Misc.GetConnectionString, CommandType.Text, "INSERT INTO tbl_UserSettingControl (col_UserSettingID, col_ParentID, col_Name, col_Type) VALUES (@UserSettingID, @ParentID, @Name, @Type); SELECT CAST(SCOPE_IDENTITY() AS int)", lParams())
            End If
            Return If(lID Is Nothing OrElse IsDBNull(lID), 0, CInt(lID))
        End Function

        ''' <summary>
        ''' Tries an update first and inserts only when no row was updated, so sequential writes
        ''' keep one row per control and property name. A Nothing value is stored as NULL.
        ''' </summary>
        Public Sub WriteProperty(ByVal pControlID As Integer, ByVal pPropertyName As String, ByVal pValue As String)
            Dim lParams = Function() New SqlParameter() {New SqlParameter("@ControlID", pControlID), New SqlParameter("@Name", pPropertyName), New SqlParameter("@Value", If(pValue, CObj(DBNull.Value)))}
            If SqlHelper.ExecuteNonQuery(Misc.GetConnectionString, CommandType.Text, "UPDATE tbl_UserSettingProperty SET col_Value = @Value WHERE col_ControlID = @ControlID AND col_Name = @Name", lParams()) = 0 Then
                SqlHelper.ExecuteNonQuery(Misc.GetConnectionString, CommandType.Text, "INSERT INTO tbl_UserSettingProperty (col_ControlID, col_Name, col_Value) VALUES (@ControlID, @Name, @Value)", lParams())
            End If
        End Sub

        ''' <summary>
        ''' The stored value, or "" when the property was never written.
        ''' </summary>
        Public Function ReadProperty(ByVal pControlID As Integer, ByVal pPropertyName As String) As String
            ' Passes the parameters directly, because this method runs only one query.
            Dim lValue As Object = SqlHelper.ExecuteScalar(Misc.GetConnectionString, CommandType.Text, "SELECT col_Value FROM tbl_UserSettingProperty WHERE col_ControlID = @ControlID AND col_Name = @Name", New SqlParameter("@ControlID", pControlID), New SqlParameter("@Name", pPropertyName))
            ' A stored NULL also reads as "", so it looks the same as a property that was never
            ' written.
            Return If(lValue Is Nothing OrElse IsDBNull(lValue), "", CStr(lValue))
        End Function

    End Class

    ''' <summary>
    ''' Reads the stored settings of a user's form and applies them to its controls. With
    ''' UseClientSide, LoadForm reads the whole form once and later calls use that copy.
    ''' </summary>
    Public Class UserSettings

        ''' <summary>
        ''' Keys are "ControlName.PropertyName", compared without case. Only LoadForm fills it, and
        ''' only with non-empty values.
        ''' </summary>
        Private m_Loaded As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Property UseClientSide() As Boolean

        ''' <summary>
        ''' With UseClientSide set and a copy loaded, the value comes from memory and no query runs.
        ''' Otherwise the control is looked up by name on the form, its ids are looked up without
        ''' creating rows, and the property is read from the database.
        ''' </summary>
        Public Function GetPropertyValueForControl(ByVal pForm As Form, ByVal pUserID As Integer, ByVal pFormID As Integer, ByVal pControlName As String, ByVal pPropertyName As String) As String
            ' An empty copy, either never loaded or loaded from a form with nothing stored, falls
            ' back to the database on every call.
            If Me.UseClientSide AndAlso m_Loaded.Count > 0 Then
                Dim lValue As String = Nothing
                ' A key missing from the copy gives "", the same as a property never written.
                Return If(m_Loaded.TryGetValue(pControlName & "." & pPropertyName, lValue), lValue, "")
            End If
            Dim lControl As Control = FindControl(pForm, pControlName)
            ' A name that matches nothing on the form returns "" without any query.
            If lControl Is Nothing Then Return ""
            Using lDataSet As New DataSet1
                Dim lControlID As Integer = GetControlID(lDataSet, pForm, pUserID, pFormID, lControl)
                Return If(lControlID = 0, "", lDataSet.ReadProperty(lControlID, pPropertyName))
            End Using
        End Function

        Public Sub LoadForm(ByVal pForm As Form, ByVal pUserID As Integer, ByVal pFormID As Integer)
            ' The copy is cleared first, so a Nothing form leaves it empty. The database path is
            ' then used until a later load finds values.
            m_Loaded.Clear()
            If pForm Is Nothing Then Return
            Using lDataSet As New DataSet1
                For Each lControl As Control In AllControls(pForm)
                    ' Looks up the user setting row again for each control. Controls with no
                    ' stored row give 0 and are skipped.
                    Dim lControlID As Integer = GetControlID(lDataSet, pForm, pUserID, pFormID, lControl)
                    If lControlID <> 0 Then
                        For Each lProperty As PropertyDescriptor In TypeDescriptor.GetProperties(lControl)
                            ' The same filter as ApplyUserSettingsToControl: only writable
                            ' properties whose converter accepts text.
                            If Not lProperty.IsReadOnly AndAlso lProperty.Converter.CanConvertFrom(GetType(String)) Then
                                Dim lValue As String = lDataSet.ReadProperty(lControlID, lProperty.Name)
                                ' Empty values are not kept. The copy therefore gives "" for them,
                                ' as the database path does.
                                If lValue <> "" Then m_Loaded(lControl.Name & "." & lProperty.Name) = lValue
                            End If
                        Next
                    End If
                Next
            End Using
        End Sub

        ''' <summary>
        ''' Sets every stored property of pControl (and, with pRecursive, of its child controls).
        ''' </summary>
        Public Sub ApplyUserSettingsToControl(ByVal pControl As Control, ByVal pUserID As Integer, ByVal pFormID As Integer, ByVal pRecursive As Boolean)
            If pControl Is Nothing Then Return
            ' pControl itself comes first, and then, with pRecursive, all of its descendants in
            ' AllControls order.
            Dim lControls As New List(Of Control) From {pControl}
            If pRecursive Then lControls.AddRange(AllControls(pControl))
            For Each lControl As Control In lControls
                For Each lProperty As PropertyDescriptor In TypeDescriptor.GetProperties(lControl)
                    If Not lProperty.IsReadOnly AndAlso lProperty.Converter.CanConvertFrom(GetType(String)) Then
                        ' FindForm returns Nothing for a control that is not on a form. On the
                        ' database path FindControl then returns Nothing, so the value is "".
                        Dim lValue As String = GetPropertyValueForControl(lControl.FindForm, pUserID, pFormID, lControl.Name, lProperty.Name)
                        If Not String.IsNullOrEmpty(lValue) Then
                            ' Stored text is parsed with the invariant culture, e.g. "True" for a
                            ' Boolean, so values do not depend on the user's regional settings.
                            lProperty.SetValue(lControl, lProperty.Converter.ConvertFromInvariantString(lValue))
                        End If
                    End If
                Next
            Next
        End Sub

        ''' <summary>
        ''' Follows the chain: the user setting row for the form's current size and dpi, then the
        ''' form's own control row (name and type both the form's name, no parent), then the control
        ''' with the form as its parent, even when it sits inside a panel. Nothing is created.
        ''' </summary>
        Private Shared Function GetControlID(ByVal pDataSet As DataSet1, ByVal pForm As Form, ByVal pUserID As Integer, ByVal pFormID As Integer, ByVal pControl As Control) As Integer
            Dim lDpi As Integer
            Using lGraphics As Drawing.Graphics = pForm.CreateGraphics
                ' DpiX is a Single, typically 96 at 100% scaling, and CInt rounds it to the whole
                ' number used in the lookup.
                lDpi = CInt(lGraphics.DpiX)
            End Using
            Dim lUserSettingID As Integer = pDataSet.GetUserSettingID(pUserID, pFormID, pForm.Width, pForm.Height, lDpi, False)
            ' With no stored row for this size and dpi, nothing further is queried.
            If lUserSettingID = 0 Then Return 0
            Dim lFormControlID As Integer = pDataSet.GetControlID(pForm.Name, pForm.Name, Nothing, lUserSettingID, False)
            If pControl Is pForm Then Return lFormControlID
            Return pDataSet.GetControlID(pControl.Name, pControl.GetType.Name, lFormControlID, lUserSettingID, False)
        End Function

        Private Shared Function FindControl(ByVal pForm As Form, ByVal pName As String) As Control
            If pForm Is Nothing Then Return Nothing
            ' The form matches its own name before any child does.
            If pForm.Name = pName Then Return pForm
            ' The search covers all descendants and takes the first match, so two controls with
            ' the same name both get the settings of the first one found.
            Dim lFound() As Control = pForm.Controls.Find(pName, True)
            Return If(lFound.Length > 0, lFound(0), Nothing)
        End Function

        ''' <summary>
        ''' Returns descendants only, not pParent itself, in depth-first order: each child, then its
        ''' own children, then the next sibling.
        ''' </summary>
        Private Shared Function AllControls(ByVal pParent As Control) As List(Of Control)
            Dim lList As New List(Of Control)
            For Each lChild As Control In pParent.Controls
                lList.Add(lChild)
                lList.AddRange(AllControls(lChild))
            Next
            Return lList
        End Function

    End Class

End Namespace
