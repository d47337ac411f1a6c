' Adds validation to two typed tables of this dataset: a role-name table, and a role table whose
' new rows are stamped with a parent role-name ID. In each table, grid cell edits and whole-row
' checks both pass through one private IsColumnValid, which creates a CommonValidate on first use
' and hands it the row, column and value. A per-table m_SuspendValidation flag turns off both
' paths, and whole-row validation then returns False. On the role table, call SetUserRoleNameID
' before adding rows, because the TableNewRow handler copies the stored ID into each new row.
Partial Public Class UserRoleDataSet
    Implements ITableUpdate


    Partial Class tbl_UserRoleNameDataTable
        Implements ITableValidate
        Implements IXtraGridValidate


        ''' <summary>
        ''' While True, grid column checks are skipped, and ValidateUserRoleName returns False
        ''' without checking anything.
        ''' </summary>
        Private m_SuspendValidation As Boolean = False
        ''' <summary>
        ''' Built on the first IsColumnValid call and then reused, so any setup on it runs only once
        ''' per table instance.
        ''' </summary>
        Private m_Validator As CommonValidate


        Sub XtraGrid_ColumnChange(ByVal columnName As String, ByVal valueToValidate As Object, ByVal row As DataRow, ByVal valueArg As ValueUpdatedEventArgs) Implements IXtraGridValidate.XtraGrid_ColumnChange
            ' Deleted rows are not checked, and the Boolean from IsColumnValid is discarded, so
            ' any effect comes only from what the validator does to the row.
            If m_SuspendValidation Or row.RowState = DataRowState.Deleted Then Exit Sub

            IsColumnValid(valueToValidate, columnName, CType(row, tbl_UserRoleNameRow), valueArg)
        End Sub

        Private Function IsColumnValid(ByVal valueToValidate As Object, _
                                    ByVal columnName As String, _
                                    ByVal row As tbl_UserRoleNameRow, _
                                    Optional ByVal valueArg As ValueUpdatedEventArgs = Nothing) As Boolean
            'único Punto de validación
            If m_Validator Is Nothing Then
                ' No AddNotNullCol rules are registered for this table, unlike the role table.
                m_Validator = New CommonValidate()
            End If

            ' These three settings are overwritten on every call, so the validator holds the
            ' context of only one check at a time.
            m_Validator.CurrentRow = row
            m_Validator.CurrentCol = columnName
            m_Validator.CurrentValue = valueToValidate

            IsColumnValid = m_Validator.Validate(valueArg)

        End Function

        ''' <summary>
        ''' Judges the row by row.HasErrors after all columns are checked, not by the per-column
        ''' results, and returns True when errors exist, so True means invalid.
        ''' </summary>
        Public Function ValidateUserRoleName(ByVal row As tbl_UserRoleNameRow, Optional ByVal showException As Boolean = True) As Boolean
            If m_SuspendValidation Then Return False

            For Each col As DataColumn In Columns
                IsColumnValid(row(col.ColumnName), col.ColumnName, row)
            Next col

            ' With showException True, which is the default, an invalid row throws with its
            ' RowError text instead of returning True.
            If row.HasErrors And showException Then Throw New TorriTixException(row.RowError)
            Return row.HasErrors

        End Function

        Public Property SuspendValidation() As Boolean Implements ITableValidate.SuspendValidation
            Get
                Return m_SuspendValidation
            End Get
            Set(ByVal Value As Boolean)
                m_SuspendValidation = Value
            End Set
        End Property

        ''' <summary>
        ''' Casts before delegating, so passing a row from another table raises
        ''' InvalidCastException.
        ''' </summary>
        Public Function ValidateTable(ByVal row As System.Data.DataRow, Optional ByVal showException As Boolean = True) As Boolean Implements ITableValidate.ValidateTable
            Return ValidateUserRoleName(CType(row, tbl_UserRoleNameRow), showException)
        End Function

        ''' <summary>
        ''' Row-level grid changes trigger no validation for this table.
        ''' </summary>
        Public Sub XtraGrid_RowChange(ByVal row As Object) Implements IXtraGridValidate.XtraGrid_RowChange

        End Sub
    End Class


    Partial Class tbl_UserRoleDataTable

        Implements ITableValidate
        Implements IXtraGridValidate


        Private m_SuspendValidation As Boolean = False
        Private m_Validator As CommonValidate
        ''' <summary>
        ''' Holds 0 until SetUserRoleNameID is called, and new rows then receive that 0.
        ''' </summary>
        Private m_UserRoleNameID As Integer
        Public Sub SetUserRoleNameID(ByVal vUserRoleNameID As Integer)
            m_UserRoleNameID = vUserRoleNameID
        End Sub

        Sub XtraGrid_ColumnChange(ByVal columnName As String, ByVal valueToValidate As Object, ByVal row As DataRow, ByVal valueArg As ValueUpdatedEventArgs) Implements IXtraGridValidate.XtraGrid_ColumnChange
            If m_SuspendValidation Or row.RowState = DataRowState.Deleted Then Exit Sub

            IsColumnValid(valueToValidate, columnName, CType(row, tbl_UserRoleRow), valueArg)
        End Sub

        ''' <summary>
        ''' Every new tbl_UserRole row gets the ID from SetUserRoleNameID in col_UserRoleNameID.
        ''' </summary>
        Public Sub UserRoleNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow

            'Agregamos uno nuevo los datos de la columna de 
            e.Row.Item(col_UserRoleNameIDColumn) = m_UserRoleNameID

        End Sub

        Private Function IsColumnValid(ByVal valueToValidate As Object, _
                                    ByVal columnName As String, _
                                    ByVal row As tbl_UserRoleRow, _
                                    Optional ByVal valueArg As ValueUpdatedEventArgs = Nothing) As Boolean
            'único Punto de validación
            If m_Validator Is Nothing Then
                ' Registers the not-null rules once, for the role-name ID and the protection
                ' level, each paired with the given string.
                m_Validator = New CommonValidate()
                m_Validator.AddNotNullCol(col_UserRoleNameIDColumn.ColumnName, "UserRoleNameRequired")
                m_Validator.AddNotNullCol(col_ProtectionLevelEnumIDColumn.ColumnName, "ProtectionLevelRequired")
            End If

            m_Validator.CurrentRow = row
            m_Validator.CurrentCol = columnName
            m_Validator.CurrentValue = valueToValidate

            IsColumnValid = m_Validator.Validate(valueArg)

        End Function

        ''' <summary>
        ''' A row added before SetUserRoleNameID was called holds 0 in col_UserRoleNameID, which is
        ''' not null, so the role-name rule passes for it.
        ''' </summary>
        Public Function ValidateUserRole(ByVal row As tbl_UserRoleRow, Optional ByVal showException As Boolean = True) As Boolean
            If m_SuspendValidation Then Return False

            For Each col As DataColumn In Columns
                IsColumnValid(row(col.ColumnName), col.ColumnName, row)
            Next col

            If row.HasErrors And showException Then Throw New TorriTixException(row.RowError)
            Return row.HasErrors

        End Function

        Public Property SuspendValidation() As Boolean Implements ITableValidate.SuspendValidation
            Get
                Return m_SuspendValidation
            End Get
            Set(ByVal Value As Boolean)
                m_SuspendValidation = Value
            End Set
        End Property

        ''' <summary>
        ''' Like the role-name table, this casts before delegating and fails for rows of another
        ''' type.
        ''' </summary>
        Public Function ValidateTable(ByVal row As System.Data.DataRow, Optional ByVal showException As Boolean = True) As Boolean Implements ITableValidate.ValidateTable
            Return ValidateUserRole(CType(row, tbl_UserRoleRow), showException)
        End Function

        ''' <summary>
        ''' Row-level grid changes are ignored here as well.
        ''' </summary>
        Public Sub XtraGrid_RowChange(ByVal row As Object) Implements IXtraGridValidate.XtraGrid_RowChange

        End Sub
    End Class

End Class
