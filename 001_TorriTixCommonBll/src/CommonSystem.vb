Imports pvDal
Imports pvStdLib
Imports TorriTix.Common.Controls
Imports Torritix.Security
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Drawing.Printing


''' <summary>
''' Provides shared application services: the running application type and its connection string
''' helper, injected service objects, form access control, binding lists, per-user settings and a
''' phone-number web lookup. SetApplication has to run first, because CurrentApplication throws
''' until it does and TestMode builds its registry path from it. FormOpen sets the caption through
''' SetCaptionInForm and lets test computers and exempt forms through. It handles LDAP sign-in when
''' no user is signed in, then reads the role's protection level for the form or its form group;
''' read-only access goes on to CheckReadAccess and ControlMustBeEnabled. SaveForms and
''' ShowLastForms share m_LastOpenForms, so the forms hidden or closed by one are shown or closed by
''' the other.
''' </summary>
Public Class CommonSystem

    ''' <summary>
    ''' Filled through the FormControl setter and read through GetFormControl. SetCaptionInMainForm,
    ''' vUserDataset_SetCaption and SaveAndHideForms call it without a null check, so it must be set
    ''' before they run.
    ''' </summary>
    Private Shared m_FormControl As IFormControl
    ''' <summary>
    ''' Like m_FormControl, the property setter ignores Nothing, so once a controller is assigned it
    ''' cannot be cleared through the property.
    ''' </summary>
    Private Shared m_ReportController As IReportController
    ''' <summary>
    ''' Unlike the form control and report controller, this field and m_ContactLogHandler accept
    ''' Nothing through their setters, so assigning Nothing clears them.
    ''' </summary>
    Private Shared m_DepartmentClinicConsernDataFinderFactory As IDepartmentClinicConsernDataFinderFactory
    Private Shared m_ContactLogHandler As IContactLogHandler
    Private m_counter As Integer = 0

    Public Shared ReadOnly Property CurrentApplication As DevTypes.ApplicationType
        Get
            ' The backing field is a Nullable, so "never set" stays distinct from the enum's zero
            ' value; until SetApplication runs, every caller (including TestMode) gets this
            ' exception.
            If Not m_CurrentApplication.HasValue Then
                Throw New TorriTixException("Current application is not yet set")
            End If
            Return m_CurrentApplication.Value
        End Get
    End Property

    Public Shared ReadOnly Property CurrentConnectionStringHelper As Dal.ConnectionStringHelper
        Get
            ' Stays Nothing until SetApplication creates the helper for the chosen application
            ' type.
            Return m_CurrentConnectionStringHelper
        End Get
    End Property

    Public Shared Property TestMode As Boolean
        Get
            ' Reads HKCU\Software\TorriTix\<key>, where the key comes from GetApplicationKey; for
            ' TorriTixClinic the path is Software\TorriTix\Clinic. The subkey is opened read-only,
            ' and a missing subkey means False.
            Dim lAppKey As String = GetApplicationKey(CurrentApplication)
            Dim lApplicationKey = My.Computer.Registry.CurrentUser.OpenSubKey("Software\TorriTix\" & lAppKey, False)
            Dim TestRegKeyValue As String = String.Empty
            If lApplicationKey IsNot Nothing Then
                ' If the subkey exists but the value does not, the "False" default is parsed, so a
                ' missing value also reads as False.
                TestRegKeyValue = lApplicationKey.GetValue("TestMode", "False")
                Return Parser.TryParseBoolean(TestRegKeyValue)
            Else
                Return False
            End If

        End Get
        Set(ByVal value As Boolean)
            Dim lAppKey As String = GetApplicationKey(CurrentApplication)
            ' CreateSubKey opens the subkey, or creates it when absent, with write access, so the
            ' setter also works on a machine where the getter would find nothing.
            Dim lApplicationKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\TorriTix\" & lAppKey)
            If lApplicationKey IsNot Nothing Then
                ' Stored as the string produced by Boolean.ToString ("True" or "False"), which is
                ' the form the getter parses back.
                lApplicationKey.SetValue("TestMode", value.ToString(), Microsoft.Win32.RegistryValueKind.String)
            End If

        End Set
    End Property

    Public Shared Sub SetApplication(ByVal pApplicationType As DevTypes.ApplicationType)
        ' Both shared fields are replaced together, so a later call switches the application and
        ' discards the previous connection string helper.
        m_CurrentApplication = pApplicationType
        m_CurrentConnectionStringHelper = New Dal.ConnectionStringHelper(pApplicationType)
    End Sub

    Private Shared Function GetApplicationKey(ByVal pApplicationType As DevTypes.ApplicationType) As String
        ' Maps only the four listed application types to short registry subkey names; any other
        ' value throws, which makes both sides of TestMode throw for that application.
        Select Case pApplicationType
            Case DevTypes.ApplicationType.TorriTixClinic : Return "Clinic"
            Case DevTypes.ApplicationType.TorriTixPractice : Return "Practice"
            Case DevTypes.ApplicationType.TorriTixHorse : Return "Horse"
            Case DevTypes.ApplicationType.TorriTixAgent : Return "Agent"
            Case Else
                Throw New ArgumentException("Unknown application type", "pApplicationType")
        End Select
    End Function

    ''' <summary>
    ''' Get the name of the computer on which the application runs
    ''' </summary>
    ''' <remarks>
    ''' If the application runs on a remote computer, this function returns
    ''' the name of the remote computer. If the application runs on the local
    ''' computer (the default case), the name of the local computer is returned.
    ''' </remarks>
    Public Shared Function GetComputerName() As String
        Dim lComputerName As String = String.Empty

        ' In a terminal server session, the CLIENTNAME environment variable holds the name of the
        ' connecting client machine, so that name is preferred over the server's.
        If SystemInformation.TerminalServerSession = True Then
            lComputerName = Environ("CLIENTNAME")
        End If
        ' Runs when there is no session or CLIENTNAME is empty, so the result is never empty as
        ' long as My.Computer.Name is set.
        If String.IsNullOrEmpty(lComputerName) Then
            lComputerName = My.Computer.Name
        End If

        Return lComputerName

    End Function

    ''' <summary>
    ''' Get the email of sender default
    ''' </summary>
    Public Shared Function GetDefaultEmailSenderAddress() As Net.Mail.MailAddress
        ' A null or empty setting fails here with the "not set" text, before any parsing, so
        ' callers can tell a missing address from a malformed one.
        Dim lDefaultEmailSenderAddress = LookupSystem.DefaultEmailSenderAddress
        If String.IsNullOrEmpty(lDefaultEmailSenderAddress) Then
            Throw New TorriTixException(LanguageLib.GetErrorResText(ErrorsResKeys.DefaultEmailSenderAddressNotSet))
        End If
        Try
            ' The MailAddress constructor throws on a malformed address; the catch replaces that
            ' exception with the localized "invalid" message, and the original exception is not
            ' kept.
            Return New Net.Mail.MailAddress(lDefaultEmailSenderAddress)
        Catch ex As Exception
            Throw New TorriTixException(LanguageLib.GetErrorResText(ErrorsResKeys.DefaultEmailSenderAddressIsInvalidError))
        End Try
    End Function

    ''' <summary>
    ''' Get the main formControl
    ''' </summary>
    Public Shared Function GetFormControl() As IFormControl
        Return m_FormControl
    End Function

    ''' <summary>
    ''' Get the name for The key invoice Fee
    ''' </summary>
    Public Shared Function GetInvoiceFee() As String
        ' Returns localized resource text, while GetInvoiceFeeTax and GetObliterated below return
        ' fixed key strings rather than looked-up text.
        Return LanguageLib.GetText("InvoiceFee", DevTypes.ResourcesType.Other)
    End Function

    ''' <summary>
    ''' Get the name for The key invoice fee tax
    ''' </summary>
    Public Shared Function GetInvoiceFeeTax() As String
        Return "InvoiceFeeTax"
    End Function

    ''' <summary>
    ''' Get the name for The key Obliterated
    ''' </summary>
    Public Shared Function GetObliterated() As String
        Return "Obliterated"
    End Function

    ''' <summary>
    ''' Sets the main formControl
    ''' </summary>
    Public Shared WriteOnly Property FormControl As IFormControl
        Set(ByVal value As IFormControl)
            ' Nothing is ignored, so an earlier form control stays in place rather than being
            ' cleared.
            If Nothing IsNot value Then
                m_FormControl = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sets the main ReportControl
    ''' </summary>
    Public Shared Property ReportController As IReportController
        Get
            Return m_ReportController
        End Get
        Set(ByVal value As IReportController)
            ' Same rule as FormControl: Nothing leaves the current controller in place.
            If value IsNot Nothing Then
                m_ReportController = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Property that is used to find a department 
    ''' </summary>
    Public Shared Property DepartmentClinicConsernDataFinderFactory As IDepartmentClinicConsernDataFinderFactory
        Get
            Return m_DepartmentClinicConsernDataFinderFactory

        End Get
        Set(ByVal value As IDepartmentClinicConsernDataFinderFactory)
            ' No null check here, so Nothing clears the stored factory.
            m_DepartmentClinicConsernDataFinderFactory = value
        End Set
    End Property


    ''' <summary>
    ''' A Property that is used to write history activites to the database.
    ''' </summary>
    Public Shared Property ContactLogHandler As IContactLogHandler
        Get
            Return m_ContactLogHandler

        End Get
        Set(ByVal value As IContactLogHandler)
            ' Also stored without a null check; callers reading the property may get Nothing.
            m_ContactLogHandler = value
        End Set
    End Property
    ''' <summary>
    ''' Function used to get the background color for a focused element
    ''' </summary>
    Public Shared Sub GetBackgroundColor(ByRef control As EnterKeyHelper)
        Dim tempColor As String()
        ' The setting is expected as "R;G;B". For example, "255;255;200" is split on ';' and
        ' becomes Color.FromArgb(255, 255, 200).
        Dim readColor As String = LookupSystem.EnterBackground
        Try
            ' IIf turns a Nothing setting into "" so the Length test below cannot throw; an empty
            ' setting leaves the control's EnterColor unchanged.
            readColor = IIf(String.IsNullOrEmpty(readColor), "", readColor)
            If readColor.Length > 0 Then
                tempColor = readColor.Split(";")
                ' CByte throws OverflowException for a part above 255, and fewer than three parts
                ' gives IndexOutOfRangeException; either one reaches the caller through the
                ' rethrow below.
                control.EnterColor = Color.FromArgb(CByte(tempColor(0)), CByte(tempColor(1)), CByte(tempColor(2)))
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Function that choose a standard skin
    ''' </summary>
    ''' <returns>A string with the name of the skin</returns>
    Public Shared Function SkinName() As String
        ' Always the same fixed skin name; there is no lookup or setting behind it.
        Return "Caramel"
    End Function

    ''' <summary>
    ''' Function that convert enumerations for binding
    ''' </summary>
    ''' <param name="enumValue">The enum that should be converted for binding</param>
    ''' <param name="key">The key for the enumvalue should be in the resource as &lt;enumValue&gt;&lt;ordinalValue&gt; (not underscore)</param>
    Public Shared Function ConvertEnumForBinding( _
                ByVal enumValue As [Enum], _
                ByVal key As String, _
                Optional ByVal addNullValue As Boolean = True) As List(Of EnumerationValue)

        Dim enumList As New List(Of EnumerationValue)
        Dim ordinalValue As Integer
        Dim lString As String
        ' Only the type of enumValue matters; its actual value is never read, so any member of the
        ' enum can be passed.
        Dim names As String() = [Enum].GetNames(enumValue.GetType())
        If (addNullValue) Then
            ' The optional first entry pairs DBNull with empty text, which gives bound editors a
            ' "no value" choice mapped to a database null.
            enumList.Add(New EnumerationValue(DBNull.Value, ""))
        End If
        For Each enumName As String In names
            ' Each name is parsed back to its numeric value. Convert.ToInt32 throws
            ' OverflowException for an enum whose value lies outside the Int32 range, and names
            ' that share a value produce entries with the same number.
            ordinalValue = Convert.ToInt32([Enum].Parse(enumValue.GetType(), enumName))
            ' The resource key is the given key followed by the number. For example, key "Status"
            ' and a member with value 2 look up "Status2" and give EnumerationValue(2, that text).
            lString = LanguageLib.GetText(key & ordinalValue, DevTypes.ResourcesType.Other)
            enumList.Add(New EnumerationValue(ordinalValue, lString))
        Next
        Return enumList

    End Function
    ''' <summary>
    ''' Purpose of this function is to addint into arraylist from disk array and convert to enumerationvalues
    ''' </summary>
    ''' <returns>returns a list of enumerationvalue</returns>
    Public Shared Function ConvertDiskArrayForBinding(Optional ByVal addNullValue As Boolean = True) As List(Of EnumerationValue)
        Dim lEnumList As New List(Of EnumerationValue)
        Dim lStringArray As String()
        Dim lDiskArrayList As ArrayList
        Dim lDiskEntry As String
        ' Each entry from StdLib.GetDisk is a ';'-separated string that must have at least three
        ' parts, or the indexing below throws IndexOutOfRangeException.
        lDiskArrayList = StdLib.GetDisk()
        Dim i As Integer = 0

        If (addNullValue) Then
            lEnumList.Add(New EnumerationValue(DBNull.Value, ""))
        End If

        For Each lDiskEntry In lDiskArrayList
            lStringArray = lDiskEntry.Split(";")
            ' Part 1 becomes the value, part 0 the display text and part 2 the third argument. For
            ' example, "a;b;c" gives EnumerationValue("b", "a", "c").
            lEnumList.Add(New EnumerationValue(lStringArray(1), lStringArray(0), lStringArray(2)))
            i = i + 1
        Next
        Return lEnumList
    End Function


    ''' <summary>
    ''' Purpose of this function is to addint into arraylist from disk array and convert to enumerationvalues
    ''' </summary>
    ''' <returns>returns a list of enumerationvalue</returns>
    Public Shared Function ConvertDiskSimpleArrayForBinding(Optional ByVal addNullValue As Boolean = True) As List(Of EnumerationValue)
        Dim lEnumList As New List(Of EnumerationValue)
        Dim lDiskArrayList As ArrayList
        Dim lDiskEntry As String
        ' Unlike ConvertDiskArrayForBinding, these entries are plain strings and are used whole as
        ' display text.
        lDiskArrayList = StdLib.GetDiskSimple()
        Dim i As Integer = 0

        If (addNullValue) Then
            lEnumList.Add(New EnumerationValue(DBNull.Value, ""))
        End If

        For Each lDiskEntry In lDiskArrayList
            ' Values are zero-based positions in the source list, so the third entry gets 2. The
            ' optional DBNull entry does not take a number, so the numbering does not shift.
            lEnumList.Add(New EnumerationValue(i, lDiskEntry))
            i = i + 1
        Next
        Return lEnumList
    End Function
    ''' <summary>
    ''' Function that checks if the from are loaded
    ''' </summary>
    ''' <param name="formName">Send in the name for the form to check</param>
    ''' <returns>boolean if the form is loaded</returns>
    Public Shared Function IsLoaded(ByVal formName As String) As Boolean
        Dim f As Form
        Try
            ' Stops at the first open form whose Name matches. Any exception during the
            ' enumeration is swallowed, and the result is then False, just as when no form
            ' matches.
            For Each f In Application.OpenForms
                If f.Name = formName Then
                    Return True
                End If
            Next
        Catch ex As Exception
        End Try
        Return False
    End Function

    ''' <summary>
    ''' A freshly created Nullable has no value, which is the "not set" state that
    ''' CurrentApplication checks.
    ''' </summary>
    Private Shared m_CurrentApplication As DevTypes.ApplicationType? = New DevTypes.ApplicationType?
    ''' <summary>
    ''' Created only by SetApplication; until then CurrentConnectionStringHelper returns Nothing.
    ''' </summary>
    Private Shared m_CurrentConnectionStringHelper As Dal.ConnectionStringHelper = Nothing

    ''' <summary>
    ''' Sets the titlebar of the spesific form that send in
    ''' </summary>
    Public Shared Sub SetCaption(ByRef form As Form, Optional ByVal isReadOnly As Boolean = False)
        'Obsolete
    End Sub
    ''' <summary>
    ''' Function that tries to open up a specific form, depending on the account and the security role belonging to that form,
    ''' in the current connecting application.
    ''' </summary>
    ''' <param name="pForm">send in the from that should be tried to open</param>
    ''' <returns>If the form was opening or not depends on the setup in the rights for each specific form in the table for user accounts</returns>
    Public Shared Function FormOpen(ByRef pForm As Form, _
                                    Optional ByVal pSetCaption As Boolean = False, _
                                    Optional ByVal pGotoNewRec As Boolean = False) As DevTypes.FormOpenReturnType
        Dim lProtectionLevel As DevTypes.ProtectionLevel
        ' Both datasets are disposed in the Finally block, which also runs on every early Return
        ' below.
        Dim lUserRoleDataSet As New UserRoleDataSet()
        Dim lTestComputerName As New TestComputerNameDataSet
        Dim lFormID As Integer
        Dim lUserRoleNameID As Integer
        Dim lReturnType As DevTypes.FormOpenReturnType

        Try
            ' This setting, the bar customization and the caption lookup just after it all run
            ' before any access decision, so a form that ends up denied still gets its icon, bars
            ' and caption set.
            pForm.ShowIcon = False

            DevExStdLib.BarControlCustomize(pForm)

            'Find the form_ID
            lFormID = SetCaptionInForm(pForm)

            'Is the TestComputer to test.
            If lTestComputerName.FillTestComputername(My.Computer.Name) Then
                ' Reached when the local machine name (My.Computer.Name, not the terminal-server
                ' client name from GetComputerName) is registered as a test computer; access is
                ' granted before any user or role check.
                Return DevTypes.FormOpenReturnType.GranteAccess
            End If

            ' OpenWithoutAccessCheck returns 0 for the exempt forms and -1 otherwise, so only 0
            ' bypasses the checks.
            If OpenWithoutAccessCheck(pForm.Name.ToString) = 0 Then
                'The form must be opened for all, no access check
                Return DevTypes.FormOpenReturnType.GranteAccess
            End If


            'Check the Role
            If User.UserId = 0 Then
                'USer not logged In
                ' Check setting if the LDAP validation should be used.
                Dim lLdapReturnType As DevTypes.FormOpenReturnType = DevTypes.FormOpenReturnType.GranteAccess
                ' With no signed-in user, lLdapReturnType keeps its GranteAccess default. If the
                ' LDAP module is off and the blank-password flag is not 1, that default is
                ' returned and the role check below is skipped.
                If ExtraModule.LDAPValidatingModul() = True Then
                    Dim vUserDataset As New UserDataSet
                    ' The validation result is returned as it is for a new user; otherwise the
                    ' department and role checks below run in order, and the first one that holds
                    ' decides.
                    lLdapReturnType = TorriTixLDAPValidate.LDAPValidation(1)
                    If TorriTixLDAPValidate.NewUser = True Then
                        Return lLdapReturnType
                    Else
                        If TorriTixLDAPValidate.LdapNoDepartment = True Then
                            Return DevTypes.FormOpenReturnType.LdapNoDepartment
                        End If
                        ' A user who has no role after LDAP validation gets the validation result
                        ' back rather than NoRoleSelected.
                        If User.UserRoleNameID = 0 Then
                            Return lLdapReturnType
                        End If

                        If TorriTixLDAPValidate.m_LdapMultipleDepartment = True Then
                            Return DevTypes.FormOpenReturnType.LdapMultipleDepartment
                        End If
                        'If user is logged in from ldap and got to userlogin from switch to other departent this is true then...
                        If TorriTixLDAPValidate.OpenUserLoginForm = True Then
                            ' The flag is reset so that only one pass skips writing the login
                            ' record; the next time through this branch, the login is recorded
                            ' again.
                            TorriTixLDAPValidate.OpenUserLoginForm = False
                        Else
                            ' Uses StdLib.GetComputerName rather than this class's
                            ' GetComputerName. The handler lets the dataset raise SetCaption while
                            ' FillUserLogin records the user, role and current time, and
                            ' vUserDataset_SetCaption forwards that text to the main form.
                            Dim lComputerName As String = StdLib.GetComputerName()

                            AddHandler vUserDataset.SetCaption, AddressOf vUserDataset_SetCaption
                            vUserDataset.FillUserLogin(lComputerName, User.UserName, User.UserRoleNameID, Date.Now)

                        End If
                    End If
                ElseIf User.UserBlankPassword = 1 Then
                    ' Reached only when the LDAP module is off; a blank-password user is stopped
                    ' here before any role check.
                    Return DevTypes.FormOpenReturnType.BlankPassword
                Else
                    Return lLdapReturnType
                End If

            Else
                ' A signed-in user without a department may open only the department selection
                ' form, whose name is compared ignoring case; every other form returns
                ' LdapNoDepartment.
                If TorriTixLDAPValidate.LdapNoDepartment = True Then
                    If StringHelper.IsEqualIgnoreCase(pForm.Name, DevTypes.TorriTixForm.DepartmentSelectForm.ToString) Then
                        Return DevTypes.FormOpenReturnType.GranteAccess
                    Else
                        Return DevTypes.FormOpenReturnType.LdapNoDepartment
                    End If
                End If
            End If

            lUserRoleNameID = User.UserRoleNameID
            With lUserRoleDataSet
                Select Case lUserRoleNameID
                    ' Role ID 0 means no role is selected; the check comes before the
                    ' administrator test, so even an administrator with no role is refused.
                    Case 0
                        'This happens if no role is selected
                        'Access is denied to the form and all subbelonging forms
                        Return DevTypes.FormOpenReturnType.NoRoleSelected
                    Case Else
                        ' Administrators skip the protection-level lookup entirely.
                        If User.IsSystemAdministrator Then
                            'The system administrator has acccess to all forms 
                            Return DevTypes.FormOpenReturnType.GranteAccess
                        End If

                        ' Turning constraints off lets the partial fills below load rows without
                        ' raising ConstraintException.
                        .EnforceConstraints = False

                        'Fill the table for the specific form according to the selected role
                        .FillByUserRoleNameIDAndForm(lUserRoleNameID, lFormID)

                        ' A row for this exact form takes precedence; the form-group row is read
                        ' only when none exists, and with neither row access is refused. Only the
                        ' first row's level is used.
                        If .tbl_UserRole.Rows.Count = 0 Then

                            'Fill the table for the formgroup according to the selected role
                            .FillByUserRoleFormGroup(lUserRoleNameID, lFormID)

                            If .tbl_UserRole.Rows.Count = 0 Then
                                Return DevTypes.FormOpenReturnType.NoAccess
                            Else
                                ' The column value is converted implicitly to the ProtectionLevel
                                ' enum.
                                lProtectionLevel = .tbl_UserRole.Rows(0)(.tbl_UserRole.col_ProtectionLevelEnumIDColumn.ColumnName)
                            End If
                        Else
                            lProtectionLevel = .tbl_UserRole.Rows(0)(.tbl_UserRole.col_ProtectionLevelEnumIDColumn.ColumnName)
                        End If

                        ' Hidden refuses access and ReadOnly goes through CheckReadAccess; every
                        ' other level, Editable included, grants write access.
                        Select Case lProtectionLevel
                            Case DevTypes.ProtectionLevel.Hidden
                                'Hidden
                                Return DevTypes.FormOpenReturnType.NoAccess
                            ' The localized read-access text is appended after a space, so a
                            ' caption "X" becomes "X " plus that text. CheckReadAccess returns
                            ' GranteWriteAccess in both of its branches, so the read-only
                            ' restriction comes from what it does to the form, not from its return
                            ' value.
                            Case DevTypes.ProtectionLevel.ReadOnly
                                'Readonly
                                pForm.Text = pForm.Text & " " & LanguageLib.GetText("ReadAccess", DevTypes.ResourcesType.Other)

                                'If user only has read access we need to disable the write fields.
                                lReturnType = CheckReadAccess(pForm, pForm)

                                Return lReturnType

                            Case Else
                                Return DevTypes.FormOpenReturnType.GranteWriteAccess
                        End Select
                End Select
            End With
        Catch ex As Exception
            ' After the message is shown, no value is returned, so the function yields the enum's
            ' default (zero) value.
            ExceptionHandler.ShowMessage(ex)
        Finally
            ' These datasets are declared outside Try, so they exist here even when the failure
            ' happened early.
            lUserRoleDataSet.Dispose()
            lTestComputerName.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Function that checks if the user has write acces
    ''' </summary>
    ''' <param name="pForm">sends a form to the function</param>
    ''' <returns>true if user has writeaccess and false if not</returns>
    ''' <remarks>
    ''' Writeaccess depends on the user ability to save.
    ''' </remarks>
    Public Shared Function UserHasWriteAccess(ByVal pForm As Form) As Boolean
        Dim lResult As Boolean
        ' -1 remains only if FillForm never assigns a value; otherwise the looked-up ID replaces
        ' it.
        Dim lFormID As Integer = -1
        Dim lProtectionLevel As DevTypes.ProtectionLevel
        Using lFormNameDataset As New FormNameDataSet()
            lFormID = lFormNameDataset.FillForm(pForm.Name) 'Find the form_ID
        End Using

        Using lUserRoleDataSet = New UserRoleDataSet
            With lUserRoleDataSet
                ' The lookup order matches FormOpen: exact form first, then form group. Unlike
                ' FormOpen, the test-computer, exempt-form and administrator shortcuts do not
                ' apply.
                .EnforceConstraints = False
                .FillByUserRoleNameIDAndForm(User.UserRoleNameID, lFormID)
                If .tbl_UserRole.Rows.Count = 0 Then
                    .FillByUserRoleFormGroup(User.UserRoleNameID, lFormID)
                    If .tbl_UserRole.Rows.Count = 0 Then
                        ' When neither lookup finds a row, the result is True here, whereas
                        ' FormOpen refuses access in the same case. The Return still disposes the
                        ' dataset through Using.
                        Return True
                    End If
                    lProtectionLevel = .tbl_UserRole.Rows(0)(.tbl_UserRole.col_ProtectionLevelEnumIDColumn.ColumnName)
                Else
                    lProtectionLevel = .tbl_UserRole.Rows(0)(.tbl_UserRole.col_ProtectionLevelEnumIDColumn.ColumnName)
                End If
                'Check the security level for the form
                Select Case lProtectionLevel
                    Case DevTypes.ProtectionLevel.Editable
                        lResult = True
                    Case Else
                        lResult = False
                End Select
            End With
        End Using
        Return lResult
    End Function

    ''' <summary>
    ''' Function that Set the caption on the specific Form and sets the Form ID
    ''' </summary>
    ''' <param name="pForm">The form that the </param>
    ''' <returns>Returns the FormID</returns>
    Public Shared Function SetCaptionInForm(ByVal pForm As Form) As Integer
        Dim lFormID As Integer = 0

        ' FillForm both returns the form ID and loads the caption rows, so GetCaption(0), which
        ' takes the first row, depends on this call coming first.
        Using lFormNameDatset As New FormNameDataSet()

            'Find the form_ID
            lFormID = lFormNameDatset.FillForm(pForm.Name)
            pForm.Text = lFormNameDatset.GetCaption(0)
        End Using
        Return lFormID
    End Function
    ''' <summary>
    '''  Set the caption in the mainform
    ''' </summary>
    Public Shared Sub SetCaptionInMainForm(ByVal pForm As Form)
        'Set caption in mainform
        Dim lValue As String = String.Empty

        Dim lRoleName As String = String.Empty
        ' With no role row, lRoleName stays empty and the caption still shows the role label with
        ' nothing after it.
        Using lUserRoleDataset As New UserRoleDataSet
            lUserRoleDataset.FillUserRoleNameByID(User.UserRoleNameID)

            If lUserRoleDataset.tbl_UserRoleName.Rows.Count > 0 Then
                ' Administrator roles show the localized "Administrator" text instead of the
                ' stored role name.
                If lUserRoleDataset.tbl_UserRoleName(0).col_IsSystemAdministrator = 1 Then
                    lRoleName = LanguageLib.GetText("Administrator", DevTypes.ResourcesType.Other)
                Else
                    lRoleName = lUserRoleDataset.tbl_UserRoleName(0).col_UserRoleName
                End If
            End If
        End Using

        ' Produces, with localized labels, "App      User: name    Role: role"; a blank user name
        ' leaves only the application name.
        lValue = LanguageLib.GetText("AppName", DevTypes.ResourcesType.Mastertext)
        If User.UserName <> String.Empty Then
            lValue = lValue & "      " & LanguageLib.GetText("User", DevTypes.ResourcesType.Other) & LanguageLib.GetText("Colon", DevTypes.ResourcesType.Other) & " " & User.UserName & _
                    "    " & LanguageLib.GetText("Role", DevTypes.ResourcesType.Other) & LanguageLib.GetText("Colon", DevTypes.ResourcesType.Other) & " " & lRoleName
        End If

        ' The same text goes to the passed form and, through the form control, to the main form's
        ' formText field, so the form control must already be set.
        pForm.Text = lValue

        Dim lParams = New Object() {DevTypes.TorriTixField.formText, lValue}
        CommonSystem.GetFormControl.SetFormValue(DevTypes.TorriTixForm.MainForm, lParams, True)
    End Sub


    'Settingproperty for Role
    Private Shared Sub vUserDataset_SetCaption(ByVal sender As Object, ByVal e As ValueUpdatedEventArgs)

        ' Raised by UserDataSet while FormOpen records an LDAP login; passes the event's new value
        ' straight to the main form caption.
        Dim lParams = New Object() {DevTypes.TorriTixField.formText, e.NewValue}
        CommonSystem.GetFormControl.SetFormValue(DevTypes.TorriTixForm.MainForm, lParams, True)
    End Sub

    'Some forms should be opened without access check.
    '(The Text_box form must be opened if the developer whishes it)
    Private Shared Function OpenWithoutAccessCheck(ByVal name As String) As Integer
        ' Names are matched exactly against enum member names. Both listed groups return 0,
        ' meaning open without a check, and any other name returns -1.
        Select Case name
            Case DevTypes.TorriTixForm.InfoBox.ToString,
                  DevTypes.TorriTixForm.ClinicTimeLineForm.ToString,
                  DevTypes.TorriTixForm.PrintLineupForm.ToString, DevTypes.TorriTixForm.BaseForm.ToString

                Return 0
            Case DevTypes.TorriTixForm.SystemMessageForm.ToString,
                  DevTypes.TorriTixForm.TextBoxForm.ToString
                Return 0
            Case Else
                Return -1
        End Select
    End Function

    'Functionality depends on the user ability to save.
    'If user only has read access we need to disable save, Ny, delete
    ''' <summary>
    ''' Function that check if only have read access
    ''' </summary>
    Public Shared Function CheckReadAccess(ByRef form As Form, ByVal control As Control) As DevTypes.FormOpenReturnType
        Dim disableControls As Collection
        ' Forms in this list are switched to read-only as a whole through their own FormValue
        ' handler; each must implement IPVForm, or the cast throws InvalidCastException.
        Select Case form.Name
            Case DevTypes.TorriTixForm.AccountChartForm.ToString,
                 DevTypes.TorriTixForm.CashRegisterFilterForm.ToString,
                 DevTypes.TorriTixForm.CustomerForm.ToString,
                 DevTypes.TorriTixForm.CashierConcernForm.ToString,
                 DevTypes.TorriTixForm.ContactTypeForm.ToString,
                 DevTypes.TorriTixForm.CreditCardTypeForm.ToString,
                 DevTypes.TorriTixForm.ChangeAdditionForm.ToString,
                DevTypes.TorriTixForm.ExchangeRateForm.ToString,
                DevTypes.TorriTixForm.InsuranceCompanyForm.ToString,
                DevTypes.TorriTixForm.ExchangeRateWarningForm.ToString,
                DevTypes.TorriTixForm.CurrencyRegulationFilterForm.ToString,
                DevTypes.TorriTixForm.FormOrderClinicForm.ToString,
                DevTypes.TorriTixForm.JournalTypeForm.ToString,
                DevTypes.TorriTixForm.PastCustomerTransactionForm.ToString,
                DevTypes.TorriTixForm.PaymentHistoryForm.ToString,
                DevTypes.TorriTixForm.PriceGroupForm.ToString,
                DevTypes.TorriTixForm.ProductList.ToString,
                DevTypes.TorriTixForm.ReceiptStdInfoForm.ToString,
                DevTypes.TorriTixForm.ProductPriceForm.ToString,
                DevTypes.TorriTixForm.ProductPricesReadFromExcelForm.ToString,
                DevTypes.TorriTixForm.RoundingSuggestionForm.ToString,
                DevTypes.TorriTixForm.StockForm.ToString,
                DevTypes.TorriTixForm.SupplierForm.ToString,
                DevTypes.TorriTixForm.TaxCodeForm.ToString,
                DevTypes.TorriTixForm.WriteReceiptForm.ToString

                CType(form, IPVForm).FormValue(New Object() {DevTypes.TorriTixField.formReadOnly}, True)

                Return DevTypes.FormOpenReturnType.GranteWriteAccess

            Case Else
                ' This empty collection is replaced at once by the one ControlMustBeEnabled
                ' builds.
                disableControls = New Collection

                'Get the formsula for the form to set an control disabled.
                disableControls = ControlMustBeEnabled(form)

                'Disable control
                DevExStdLib.DisableControls(form, disableControls, False)

                Return DevTypes.FormOpenReturnType.GranteWriteAccess
        End Select
    End Function

    Private Shared Function ControlMustBeEnabled(ByVal form As Form) As Collection
        ' Each control name is upper-cased and used as both item and key. Collection keys are
        ' case-insensitive, and Add throws on a duplicate key, so no name may appear twice within
        ' one case.
        Dim myCollection As New Collection

        Select Case form.Name
            ' Select Case runs only the first case that matches the form name.
            Case DevTypes.TorriTixForm.BonusProgramForm.ToString
                myCollection.Add("LookupEditCustomer".ToUpper(), "LookupEditCustomer".ToUpper)

            Case DevTypes.TorriTixForm.FormOrderClinicForm.ToString
                myCollection.Add("JournalNoTorriTixUpDownUC".ToUpper(), "JournalNoTorriTixUpDownUC".ToUpper)
                ' Besides listing the control, this case also pushes True into the form through
                ' its IPVForm FormValue handler, so the form must implement IPVForm.
                CType(form, IPVForm).FormValue(New Object() {True}, True)

            Case DevTypes.TorriTixForm.CalculatePriceReturnForm.ToString
                myCollection.Add("SearchGroupControl".ToUpper(), "SearchGroupControl".ToUpper)
                myCollection.Add("SearchCollectionLookupedit".ToUpper(), "SearchCollectionLookupedit".ToUpper)

            Case DevTypes.TorriTixForm.CustomerForm.ToString
                myCollection.Add("CustomerLookupedit".ToUpper(), "CustomerLookupedit".ToUpper)
                myCollection.Add("CustomerTableLayoutPanel".ToUpper(), "CustomerTableLayoutPanel".ToUpper)

            Case DevTypes.TorriTixForm.SaleInsertForm.ToString
                myCollection.Add("SaleNoTorriTixUpDownUC".ToUpper(), "SaleNoTorriTixUpDownUC".ToUpper)
                myCollection.Add("LAstSalesGridControl".ToUpper(), "LAstSalesGridControl".ToUpper)
                myCollection.Add("pnlSaleMetaInfo".ToUpper(), "pnlSaleMetaInfo".ToUpper)
                myCollection.Add("pnlBackground".ToUpper(), "pnlBackground".ToUpper)
                myCollection.Add("pnlInitialValues".ToUpper(), "pnlInitialValues".ToUpper)
                myCollection.Add("pnlTop".ToUpper(), "pnlTop".ToUpper)

            Case DevTypes.TorriTixForm.SaleItemForm.ToString
                myCollection.Add("SaleItemListGridControl".ToUpper(), "SaleItemListGridControl".ToUpper)
                myCollection.Add("ShowActiveRadioGroup".ToUpper(), "ShowActiveRadioGroup".ToUpper)
                myCollection.Add("SearchTextEdit".ToUpper(), "SearchTextEdit".ToUpper)
                myCollection.Add("UpdatedAndSearchGroupControl".ToUpper(), "UpdatedAndSearchGroupControl".ToUpper)

            Case DevTypes.TorriTixForm.AccountChartForm.ToString
                myCollection.Add("SearchLookUpEdit".ToUpper(), "SearchLookUpEdit".ToUpper)

            Case DevTypes.TorriTixForm.DepartmentSelectForm.ToString
                myCollection.Add("DepartmentLookUpEdit".ToUpper(), "DepartmentLookUpEdit".ToUpper)

            Case DevTypes.TorriTixForm.ZipCodeForm.ToString
                myCollection.Add("SearchZipCodeTextEdit".ToUpper(), "SearchZipCodeTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.AccountingClientForm.ToString
                myCollection.Add("AccountClientLookupedit".ToUpper(), "AccountClientLookupedit".ToUpper)

            Case DevTypes.TorriTixForm.AccountChartForm.ToString
                myCollection.Add("AccountNumbertextEdit".ToUpper(), "AccountNumbertextEdit".ToUpper)
                myCollection.Add("AccountNametextEdit".ToUpper(), "AccountNametextEdit".ToUpper)

            Case DevTypes.TorriTixForm.AnimalBreedForm.ToString
                myCollection.Add("SearchAnimalBreedTextEdit".ToUpper(), "SearchAnimalBreedTextEdit".ToUpper)
                myCollection.Add("SearchAnimalSpeciesTextEdit".ToUpper(), "SearchAnimalSpeciesTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.AnimalColorForm.ToString
                myCollection.Add("SearchAnimalColorTextEdit".ToUpper(), "SearchAnimalColorTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.AnimalForm.ToString
                myCollection.Add("SearchAnimalColorTextEdit".ToUpper(), "SearchAnimalColorTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.AnimalSexForm.ToString
                myCollection.Add("AnimalSexTextEdit".ToUpper(), "AnimalSexTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.AnimalSpeciesForm.ToString
                myCollection.Add("SearchAnimalSpeciesTextEdit".ToUpper(), "SearchAnimalSpeciesTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.CashierConcernForm.ToString
                myCollection.Add("ConsernSearchLookupEdit".ToUpper(), "ConsernSearchLookupEdit".ToUpper)

            Case DevTypes.TorriTixForm.ContactTypeForm.ToString
                myCollection.Add("ContactTypeFilterTextEdit".ToUpper(), "ContactTypeFilterTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.CreditCardTypeForm.ToString
                myCollection.Add("CreditCardFilterTextEdit".ToUpper(), "CreditCardFilterTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.CustomerTypeForm.ToString
                myCollection.Add("CustomerTypeFilterTextEdit".ToUpper(), "CustomerTypeFilterTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.DepartmentSelectForm.ToString
                myCollection.Add("DepartmentLookupEdit".ToUpper(), "DepartmentLookupEdit".ToUpper)

            Case DevTypes.TorriTixForm.DiagnosisCodeForm.ToString
                myCollection.Add("CodeFilterTextEdit".ToUpper(), "CodeFilterTextEdit".ToUpper)
                myCollection.Add("DiagnosisFilterTextEdit".ToUpper(), "DiagnosisFilterTextEdit".ToUpper)
                myCollection.Add("PopDiagnosisFilterTextEdit".ToUpper(), "PopDiagnosisFilterTextEdit".ToUpper)


            Case DevTypes.TorriTixForm.InsuranceCompanyForm.ToString
                myCollection.Add("InsuranceCompanyTextEdit".ToUpper(), "InsuranceCompanyTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.JournalStandardTextCustomerTypeForm.ToString
                myCollection.Add("JournalStandardTextFilterTextEdit".ToUpper(), "JournalStandardTextFilterTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.JournalStatusForm.ToString
                myCollection.Add("txtJournalStatus".ToUpper(), "txtJournalStatus".ToUpper)

            Case DevTypes.TorriTixForm.MedicineAdminForm.ToString
                myCollection.Add("MedAdminTextEdit".ToUpper(), "MedAdminTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.OverviewOrderForm.ToString
                myCollection.Add("CustomerLookupEdit".ToUpper(), "CustomerLookupEdit".ToUpper)
                myCollection.Add("DateEdit1".ToUpper(), "DateEdit1".ToUpper)

            Case DevTypes.TorriTixForm.PriceGroupForm.ToString
                myCollection.Add("PriceGroupFilterTextEdit".ToUpper(), "PriceGroupFilterTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.PriceList.ToString
                myCollection.Add("SearchPricetextTextEdit".ToUpper(), "SearchPricetextTextEdit".ToUpper)
                myCollection.Add("SearchSpeciesLookupEdit".ToUpper(), "SearchSpeciesLookupEdit".ToUpper)
                myCollection.Add("SearchPriceGroupLookupEdit".ToUpper(), "SearchPriceGroupLookupEdit".ToUpper)
                myCollection.Add("SearchDepartmentLookupEdit".ToUpper(), "SearchDepartmentLookupEdit".ToUpper)

            Case DevTypes.TorriTixForm.ReceiptStdInfoForm.ToString
                myCollection.Add("ReceiptStdInfoFilterTextEdit".ToUpper(), "ReceiptStdInfoFilterTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.ReminderGroupForm.ToString
                myCollection.Add("ReminderGroupTextEdit".ToUpper(), "ReminderGroupTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.ReminderTextForm.ToString
                myCollection.Add("SearchLookupEdit".ToUpper(), "SearchLookupEdit".ToUpper)

            Case DevTypes.TorriTixForm.UnitForm.ToString
                myCollection.Add("UnitTextEdit".ToUpper(), "UnitTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.UserForm.ToString
                myCollection.Add("LookupEditUser".ToUpper(), "LookupEditUser".ToUpper)

            Case DevTypes.TorriTixForm.UserTitleForm.ToString
                myCollection.Add("SearchUserTitleTextEdit".ToUpper(), "SearchUserTitleTextEdit".ToUpper)

            Case DevTypes.TorriTixForm.UserTypeForm.ToString
                myCollection.Add("txtUserType".ToUpper(), "txtUserType".ToUpper)

            Case DevTypes.TorriTixForm.ClinicForm.ToString
                myCollection.Add("ClinicNameLookupEdit".ToUpper(), "ClinicNameLookupEdit".ToUpper)

            Case DevTypes.TorriTixForm.PopulationForm.ToString
                myCollection.Add("SearchTextEdit".ToUpper(), "SearchTextEdit".ToUpper)
                myCollection.Add("SearchDepartmentLookupEdit".ToUpper(), "SearchDepartmentLookupEdit".ToUpper)

            Case DevTypes.TorriTixForm.SaleItemListNewForm.ToString
                myCollection.Add("SaleItemListGridControl".ToUpper(), "SaleItemListGridControl".ToUpper)

            ' The longest list; it names the search fields, buttons, result grid and navigation
            ' control.
            Case DevTypes.TorriTixForm.FindCustomerForm.ToString
                myCollection.Add("LookUpEditFindAnimal".ToUpper(), "LookUpEditFindAnimal".ToUpper)
                myCollection.Add("LookUpEditFindCustomer".ToUpper(), "LookUpEditFindCustomer".ToUpper)
                myCollection.Add("LookUpEditFindDepartment".ToUpper(), "LookUpEditFindDepartment".ToUpper)
                myCollection.Add("LookUpEditFindStatus".ToUpper(), "LookUpEditFindStatus".ToUpper)
                myCollection.Add("SimpleButtonFindSearch".ToUpper(), "SimpleButtonFindSearch".ToUpper)
                myCollection.Add("SimpleButtonFindReset".ToUpper(), "SimpleButtonFindReset".ToUpper)
                myCollection.Add("GridControlSearchResults".ToUpper(), "GridControlSearchResults".ToUpper)
                myCollection.Add("NavBarControlMedicalRecords".ToUpper(), "NavBarControlMedicalRecords".ToUpper)
        End Select

        ' An unmatched form name gives an empty collection.
        Return myCollection
    End Function


    ''' <summary>
    ''' Holds the forms recorded by SaveAndHideForms, keyed by form name; ShowHidedForms reads the
    ''' collection and then clears it.
    ''' </summary>
    Private Shared m_LastOpenForms As Collection = Nothing

    ''' <summary>
    ''' Functiona and subs to save and rollback the users current forms and settings
    ''' </summary>
    Public Shared Sub SaveForms(Optional ByVal pCloseForm As Boolean = False)
        ' With pCloseForm True, the saved forms are closed instead of hidden.
        SaveAndHideForms(pCloseForm)
    End Sub

    Public Shared Sub ShowLastForms(Optional ByVal pCloseForms As Boolean = False)
        ' Pair this with SaveForms(False) to bring hidden forms back; with pCloseForms True the
        ' recorded forms are closed instead.
        ShowHidedForms(pCloseForms)
    End Sub
    Public Shared Sub CloseHidedForms()
        ' Closes the recorded forms rather than showing them, then clears the record like
        ' ShowLastForms.
        ShowLastForms(True)
    End Sub

    Private Shared Sub SaveAndHideForms(ByVal pCloseForm As Boolean)
        Dim lForms As New Collection
        For Each form As Form In Application.OpenForms
            ' A form is recorded only if it has a name, its name is not already in the collection
            ' (so the first open form with that name wins) and it is not one of the listed forms,
            ' which stay open.
            If form.Name.Length > 0 AndAlso _
               Not lForms.Contains(form.Name) AndAlso _
               (Not (StringHelper.IsEqual(form.Name, DevTypes.TorriTixForm.MainForm.ToString)) And _
               Not (StringHelper.IsEqual(form.Name, DevTypes.TorriTixForm.OrderForm.ToString)) And _
               Not (StringHelper.IsEqual(form.Name, DevTypes.TorriTixForm.DepartmentSelectForm.ToString)) And _
               Not (StringHelper.IsEqual(form.Name, DevTypes.TorriTixForm.CustomerForm.ToString)) And _
               Not (StringHelper.IsEqual(form.Name, DevTypes.TorriTixForm.CurrencySalesFormatsForm.ToString)) And _
               Not (StringHelper.IsEqual(form.Name, DevTypes.TorriTixForm.FirstForm.ToString)) And _
               Not (StringHelper.IsEqual(form.Name, DevTypes.TorriTixForm.FirstForm.ToString)) And _
               Not (StringHelper.IsEqual(form.Name, DevTypes.TorriTixForm.LoginForm.ToString)) And _
               Not (StringHelper.IsEqual(form.Name, DevTypes.TorriTixForm.ClinicTimeLineForm))) Then

                lForms.Add(form, form.Name)
            End If
        Next

        Dim frm As Form
        For Each frm In lForms
            Select Case frm.Name
                ' A second exclusion list: these names are recorded but never saved or hidden.
                Case "", DevTypes.TorriTixForm.MainForm.ToString, "DebugForm", DevTypes.TorriTixForm.BaseForm.ToString, DevTypes.TorriTixForm.SystemMessageForm.ToString
                Case Else

                    ' Only IPVForm forms are saved and then hidden or closed; other recorded forms
                    ' stay as they are but remain in the list that ShowHidedForms later shows or
                    ' closes.
                    If TypeOf frm Is IPVForm Then
                        ' The form name is parsed as a TorriTixForm member, case-sensitively, so a
                        ' name that is not a member throws ArgumentException and stops the loop.
                        GetFormControl().Save(CType(System.Enum.Parse(GetType(DevTypes.TorriTixForm), frm.Name), DevTypes.TorriTixForm), New Object() {})

                        If pCloseForm Then
                            frm.Close()
                        Else
                            frm.Hide()
                        End If
                    End If
            End Select
        Next
        ' Replaces any earlier list, so forms hidden by a previous call are no longer tracked.
        m_LastOpenForms = lForms
    End Sub

    ''' <summary>
    ''' Show forms jacket
    ''' </summary>
    Private Shared Sub ShowHidedForms(Optional ByVal pCloseForms As Boolean = False)
        ' With nothing recorded, this does nothing, and the clear below is skipped.
        If m_LastOpenForms Is Nothing Then Return
        If m_LastOpenForms.Count = 0 Then Return
        For Each frm As Form In m_LastOpenForms
            Select Case frm.Name
                ' Main form, debug form and unnamed forms are never shown or closed here.
                Case "", DevTypes.TorriTixForm.MainForm.ToString, "DebugForm"
                Case Else
                    If Not pCloseForms Then
                        frm.Show()
                    Else
                        frm.Close()
                    End If
            End Select
        Next

        ' Clearing makes a second call a no-op until SaveAndHideForms records forms again.
        m_LastOpenForms.Clear()
    End Sub

    ''' <summary>
    ''' Save usersetting
    ''' </summary>
    Public Shared Sub SaveUserSetting(ByVal pUserID As Integer, _
                                      ByVal pFormName As String, _
                                      ByVal pWidth As Integer, _
                                      ByVal pHeight As Integer, _
                                      ByVal pDpi As Integer, _
                                      ByVal pControlName As String, _
                                      ByVal pControlType As String, _
                                      ByVal pPropertyName As String, _
                                      ByVal pPropertyValue As String)
        Dim lControlID As Integer
        Dim lFormID As Integer = 0
        Dim lFormNameDataset As New FormNameDataSet
        Dim lFormControlID As Integer
        Dim lUserSettingDataSet As New UserSetting.DataSet1
        Dim lUserSettingID As Integer
        ' A form name that is not found (ID 0 or less) means nothing is written.
        lFormID = lFormNameDataset.FillForm(pFormName)
        If lFormID > 0 Then
            ' Width, height and DPI are passed into the setting lookup alongside the user and
            ' form. The final True is also passed by ReadUserSetting for this lookup, but not for
            ' its control lookups.
            lUserSettingID = lUserSettingDataSet.GetUserSettingID(pUserID, lFormID, pWidth, pHeight, pDpi, True)
            ' The form itself is stored as a control row whose name and type are both the form
            ' name and which has no parent; the real control is then stored under that row.
            lFormControlID = lUserSettingDataSet.GetControlID(pFormName, pFormName, Nothing, lUserSettingID, True)
            lControlID = lUserSettingDataSet.GetControlID(pControlName, pControlType, lFormControlID, lUserSettingID, True)
            ' The property value is written against the control row found or created just above.
            lUserSettingDataSet.WriteProperty(lControlID, pPropertyName, pPropertyValue)
            lUserSettingDataSet.Dispose()
        End If
        lFormNameDataset.Dispose()
    End Sub

    ''' <summary>
    ''' Read usersetting
    ''' </summary>
    Public Shared Function ReadUserSetting(ByVal pUserID As Integer, _
                                           ByVal pFormName As String, _
                                           ByVal pWidth As Integer, _
                                           ByVal pHeight As Integer, _
                                           ByVal pDpi As Integer, _
                                           ByVal pControlName As String, _
                                           ByVal pControlType As String, _
                                           ByVal pPropertyName As String) As String
        Dim lControlID As Integer
        Dim lFormID As Integer = 0
        Dim lFormNameDataset As New FormNameDataSet
        Dim lFormControlID As Integer
        Dim lUserSettingDataSet As New UserSetting.DataSet1
        Dim lUserSettingID As Integer
        Dim lPropertyValue As String = ""
        lFormID = lFormNameDataset.FillForm(pFormName)
        If lFormID > 0 Then
            lUserSettingID = lUserSettingDataSet.GetUserSettingID(pUserID, lFormID, pWidth, pHeight, pDpi, True)
            If lUserSettingID > 0 Then
                ' Here the control lookups pass False, unlike SaveUserSetting, and the result is
                ' read only when both a setting ID and a control ID are non-zero.
                lFormControlID = lUserSettingDataSet.GetControlID(pFormName, pFormName, Nothing, lUserSettingID, False)
                lControlID = lUserSettingDataSet.GetControlID(pControlName, pControlType, lFormControlID, lUserSettingID, False)
                If lControlID <> 0 Then
                    lPropertyValue = lUserSettingDataSet.ReadProperty(lControlID, pPropertyName)
                End If
            End If
            lUserSettingDataSet.Dispose()
        End If
        lFormNameDataset.Dispose()
        ' An empty string covers every "not found" case: unknown form, no setting ID or no control
        ' ID.
        Return lPropertyValue

    End Function


    Public Shared Function GetAddressDetailsFromGulesider(ByVal pPhoneNumber As String, ByVal pmain As IFormControl) As List(Of String)

        Try
            Dim lreturnValues As New List(Of String)
            Dim lAddress As String = ""
            Dim lResponse As HttpWebResponse
            ' Shows the page in the main form and then fetches the same address separately for
            ' parsing.
            pmain.Navigate(My.Settings.GulesiderAddress & pPhoneNumber, False)
            Dim lRequest As HttpWebRequest = HttpWebRequest.Create(My.Settings.GulesiderAddress & pPhoneNumber)
            lRequest.Timeout = 10000
            ' The request has a 10-second timeout; a timeout or HTTP error goes to the catch and
            ' makes the function return Nothing.
            lResponse = lRequest.GetResponse
            ' Only this exact content-type string leads to a second request whose body is read as
            ' ISO-8859-1. Any other content type leaves lAddress empty, so neither pattern matches
            ' and an empty list is returned.
            If lResponse.ContentType = "text/html; charset=ISO-8859-1" Then
                lResponse.Close()
                lRequest = HttpWebRequest.Create(My.Settings.GulesiderAddress & pPhoneNumber)
                lRequest.Timeout = 10000
                lResponse = lRequest.GetResponse
                Dim lstreamreader As New StreamReader(lResponse.GetResponseStream, System.Text.Encoding.GetEncoding("ISO-8859-1"))
                lAddress = lstreamreader.ReadToEnd
            End If
            lResponse.Close()
            ' Group 4 of the name pattern is the single value wanted, so a Count of 1 means the
            ' name was found.
            Dim lNameValues As List(Of String) = StringHelper.GetRegexGroupsIfMatch("(<h2 class=""name"">\s+)(.+\s+)(.+)\s+(.+)\s+(.+)", _
                                                                                     lAddress, 4)
            If lNameValues.Count = 1 Then
                Dim lFullName As String = lNameValues.Item(0)
                ' The greedy first group takes everything up to the last space. For example, "A B
                ' C" gives "A B" and "C" as the two values added.
                Dim lTagArray As List(Of String) = StringHelper.GetRegexGroupsIfMatch("(.+)( )(.+)", lFullName, 1, 3)
                lreturnValues.Add(lTagArray.Item(0))
                lreturnValues.Add(lTagArray.Item(1))
            End If

            ' Groups 2, 4 and 6 are the text before the comma and the two parts after it, split at
            ' the last space. "Road 5, 1234 City" gives "Road 5", "1234" and "City".
            Dim lAreaValues As List(Of String) = StringHelper.GetRegexGroupsIfMatch("(<p class=""address"">)\s+(.+)(,)\s+(.+)( )(.+)\s+(</p>)", _
                                                                                    lAddress, 2, 4, 6)
            If lAreaValues.Count = 3 Then
                lreturnValues.Add(lAreaValues.Item(0))
                lreturnValues.Add(lAreaValues.Item(1))
                lreturnValues.Add(lAreaValues.Item(2))
                ' The phone number is added only when the address matched. A full result is
                ' therefore two name parts, three address parts and the phone number; a partial
                ' match can give just two or just four entries.
                lreturnValues.Add(pPhoneNumber)
            End If
            Return lreturnValues
        Catch ex As Exception
            ' Callers must handle Nothing as well as an empty or partial list.
            Return Nothing
        End Try
    End Function

    Public Shared Sub OpenDocument(ByVal DocName As String)
        Try
            ' Process.Start with a path opens it through the shell's file association; any failure
            ' is ignored, and the caller gets no sign of it.
            Process.Start(DocName)
        Catch
            ' Do nothing
        End Try
    End Sub

    Public Shared ReadOnly Property InstalledApplication As IList(Of DevTypes.ApplicationType)
        Get
            ' A new list is built on every read; only the Clinic and Practice types are checked.
            Dim lApplicationList As IList(Of DevTypes.ApplicationType) = New List(Of DevTypes.ApplicationType)
            Dim lResultList As IList(Of DevTypes.ApplicationType) = New List(Of DevTypes.ApplicationType)

            lApplicationList.Add(DevTypes.ApplicationType.TorriTixClinic)
            lApplicationList.Add(DevTypes.ApplicationType.TorriTixPractice)

            For Each lApplication In lApplicationList
                ' Unlike TestMode, this uses HKLM and the enum name itself as the subkey, for
                ' example Software\TorriTix\TorriTixClinic.
                Dim lApplicationKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\TorriTix\" & lApplication.ToString(), False)

                ' An application counts as installed only when its subkey exists and holds at
                ' least four values.
                If lApplicationKey IsNot Nothing AndAlso lApplicationKey.ValueCount >= 4 Then
                    lResultList.Add(lApplication)
                End If
            Next

            Return lResultList
        End Get
    End Property

End Class
