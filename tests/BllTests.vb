''' <summary>
''' Closes the next modal dialog the code under test shows (message, confirm, input box; the newest, so a box over a dialog goes first), after
''' keeping its caption and texts; an input text goes into the dialog's first text box first.
''' </summary>
Friend Class DialogCloser
    Implements IDisposable

    ''' <summary>
    ''' A Forms timer raises Tick on the UI thread only while that thread pumps messages. A modal
    ''' box's own loop pumps them, so the tick runs while the code under test is blocked in
    ''' ShowDialog or MessageBox.
    ''' </summary>
    Private WithEvents m_Timer As New Timer With {.Interval = 150}
    Private m_Result As DialogResult
    Private m_InputText As String
    ''' <summary>
    ''' Counts the boxes still to answer. The timer stops when this reaches zero, so any box shown
    ''' after that stays open.
    ''' </summary>
    Private m_BoxesLeft As Integer
    ''' <summary>
    ''' Holds the caption, the private string fields and the child texts of each answered box, in
    ''' the order they were gathered. AllText joins them with "|" so tests can check with Contains.
    ''' </summary>
    Public ReadOnly Texts As New List(Of String)

    ''' <summary>Answers the next pBoxes modal boxes with pResult.</summary>
    Public Sub New(pResult As DialogResult, Optional pInputText As String = Nothing, Optional pBoxes As Integer = 1)
        m_Result = pResult
        m_InputText = pInputText
        m_BoxesLeft = pBoxes
        ' Polling starts in the constructor, so the closer has to exist before the call that shows
        ' the box. Any box still open at a tick is caught, whenever it appeared.
        m_Timer.Start()
    End Sub

    Public ReadOnly Property AllText As String
        Get
            Return String.Join("|", Texts)
        End Get
    End Property

    Private Sub m_Timer_Tick(sender As Object, e As EventArgs) Handles m_Timer.Tick
        ' Reverse puts the newest open form first, so a box shown over a dialog is answered before
        ' the dialog under it. ToList takes a snapshot before any form gets its result.
        For Each lForm As Form In Application.OpenForms.Cast(Of Form).Reverse.ToList
            ' The DialogResult check skips a form already answered on an earlier tick that has not
            ' closed yet. Without it, that form would be counted and collected a second time.
            If lForm.Modal AndAlso lForm.Visible AndAlso lForm.DialogResult = DialogResult.None Then
                m_BoxesLeft -= 1
                ' With pBoxes = 2, the first answered box takes the count to 1 and the second to
                ' 0. The timer stops there, and a third box is left open.
                If m_BoxesLeft = 0 Then m_Timer.Stop()
                Texts.Add(lForm.Text)
                ' Texts are gathered before the result is set, while the form and its controls
                ' still exist.
                Collect(lForm)
                ' The input text goes into the first text box found depth-first, before the form
                ' closes, so the code under test can read it back. A form without a text box is
                ' answered anyway.
                If m_InputText IsNot Nothing Then
                    Dim lBox = FindTextBox(lForm)
                    If lBox IsNot Nothing Then lBox.Text = m_InputText
                End If
                ' Setting DialogResult on a modal form ends its modal loop. That is how ShowDialog
                ' or the box call returns m_Result to the code under test.
                lForm.DialogResult = m_Result
                ' Only one box is handled per tick. The next one, if any, is handled on the
                ' following tick, 150 ms later.
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recurses through the whole control tree. For each control it adds the non-public string
    ''' instance fields of its own type, then each child's Text, so text that is not shown in any
    ''' child's Text is caught too. Fields that hold Nothing end up as empty entries in AllText.
    ''' </summary>
    Private Sub Collect(pControl As Control)
        For Each lField In pControl.GetType.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If lField.FieldType Is GetType(String) Then Texts.Add(CStr(lField.GetValue(pControl)))
        Next
        For Each lChild As Control In pControl.Controls
            Texts.Add(lChild.Text)
            Collect(lChild)
        Next
    End Sub

    ''' <summary>
    ''' Depth-first search: a child's own subtree is searched before its next sibling. The first
    ''' TextBoxBase found is returned, and Nothing when the tree has none.
    ''' </summary>
    Private Function FindTextBox(pControl As Control) As TextBoxBase
        For Each lChild As Control In pControl.Controls
            If TypeOf lChild Is TextBoxBase Then Return CType(lChild, TextBoxBase)
            Dim lFound = FindTextBox(lChild)
            If lFound IsNot Nothing Then Return lFound
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Disposing the timer also stops it. A closer whose boxes never came stops polling when its
    ''' Using block ends.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        m_Timer.Dispose()
    End Sub
End Class

''' <summary>
''' A form of the program: named after its DevTypes.TorriTixForm value.
''' </summary>
Friend Class PVForm
    Inherits Form
    Implements IPVForm

    ''' <summary>
    ''' The IPVForm members do nothing and GetID gives 0. The tests need only a shown Form that
    ''' implements the interface and has a Name, which SaveForms passes on to IFormControl.
    ''' </summary>
    Public Sub Requery() Implements IPVForm.Requery
    End Sub
    Public Sub CloseForm() Implements IPVForm.CloseForm
    End Sub
    Public Sub GotoRec(pId As Long) Implements IPVForm.GotoRec
    End Sub
    Public Sub SaveRec() Implements IPVForm.SaveRec
    End Sub
    Public Function GetID() As Long Implements IPVForm.GetID
        Return 0
    End Function
    Public Sub FormValue(ByRef pValues() As Object, Optional pSetValue As Boolean = True) Implements IPVForm.FormValue
    End Sub
End Class

''' <summary>
''' Tests run against shared static state: the language, the log-out flag, events and registry keys.
''' Tests that change this state put it back in Finally blocks.
''' </summary>
Public Class BllTests

    <Fact>
    Public Sub B3_GetTextReadsEveryResourceTypeCallersPass()
        Assert.Equal("Invoice fee", CommonSystem.GetInvoiceFee())
        ' Text must match the string resource with the same key. Common, Other, Messages and
        ' ThisApplication must all give the same text for "Role".
        Assert.Equal(LanguageLib.GetStringsResText(StringsResKeys.AskDelete), LanguageLib.GetText("AskDelete", DevTypes.ResourcesType.Text))
        Assert.Equal("TorriTix Clinic", LanguageLib.GetText("AppName", DevTypes.ResourcesType.Mastertext))
        For Each lType In {DevTypes.ResourcesType.Common, DevTypes.ResourcesType.Other, DevTypes.ResourcesType.Messages, DevTypes.ResourcesType.ThisApplication}
            Assert.Equal("Role", LanguageLib.GetText("Role", lType))
        Next
        Assert.False(String.IsNullOrEmpty(LanguageLib.GetText("ValueRequired", DevTypes.ResourcesType.CommonRes)))
        Assert.Equal("Sunday", LanguageLib.TranslateWeekDays(DevTypes.WeekDays.Sunday))
    End Sub

    <Fact>
    Public Sub B3_MessageConfirmAndInputBoxesFillPlaceholders()
        Using lCloser As New DialogCloser(DialogResult.OK)
            ' The first argument after the text is the caption, and the later ones fill {1} and
            ' {2} in order. The expected "Delete Rex on Monday?" also shows that the first letter
            ' is raised to upper case.
            LanguageLib.ShowMsg("delete {1} on {2}?", "Clinic", "Rex", "Monday")
            Assert.Contains("Delete Rex on Monday?", lCloser.AllText)
            Assert.Contains("Clinic", lCloser.AllText)
        End Using
        Using lCloser As New DialogCloser(DialogResult.No)
            ' The closer answers No, and ShowConfirm must return that same result from the box.
            Assert.Equal(DialogResult.No, LanguageLib.ShowConfirm("Save {1}?", "Clinic", "Rex"))
            Assert.Contains("Save Rex?", lCloser.AllText)
        End Using
        ' The closer types "Fido" into the box's first text box before answering OK, and ShowInput
        ' must return that text.
        Using lCloser As New DialogCloser(DialogResult.OK, "Fido")
            Assert.Equal("Fido", LanguageLib.ShowInput("Name of {1}?", "Clinic", "the dog"))
            Assert.Contains("Name of the dog?", lCloser.AllText)
        End Using
        ' The expected "x and x" shows that both {1} and {2} end up as "x" when "{2}" and "x" are
        ' passed.
        Assert.Equal("x and x", LanguageLib.InsertParameter("{1} and {2}", "{2}", "x"))
    End Sub

    <Fact>
    Public Sub B3_BoxClosesItselfDuringSmartCardLogOut()
        TorriTix.Security.User.SmartCardLogOutInProgress = True
        Try
            Dim lWatch = Diagnostics.Stopwatch.StartNew
            ' No closer is used here. With the log-out flag set, the box must close itself and
            ' answer Yes. The 4 to 30 second range checks that it waits a while, without returning
            ' at once or hanging.
            Dim lResult = LanguageLib.ShowConfirm("Log out {1}?", MessageBoxIcon.Question, "Clinic", "Anna")
            Assert.Equal(DialogResult.Yes, lResult)
            Assert.InRange(lWatch.Elapsed.TotalSeconds, 4.0, 30.0)
        Finally
            ' The flag is process-wide, so it is reset even when an assertion fails.
            TorriTix.Security.User.SmartCardLogOutInProgress = False
        End Try
    End Sub

    <Fact>
    Public Sub B4_LanguageSwitchRaisesUICultureChanged()
        Dim lRaised As Integer = 0
        ' Counts raises of UICultureChanged. Two assignments must raise exactly two events, and
        ' the handler is removed in Finally because the event is shared.
        Dim lHandler As LanguageLib.UICultureChangedEventHandler = Sub() lRaised += 1
        AddHandler LanguageLib.UICultureChanged, lHandler
        Try
            LanguageLib.Languagecode = "no"
            Assert.Equal("no", LanguageLib.Languagecode)
            ' When the code is set to empty, it reads back as DefaultLanguageCode.
            LanguageLib.Languagecode = ""
            Assert.Equal(LanguageLib.DefaultLanguageCode, LanguageLib.Languagecode)
            Assert.Equal(2, lRaised)
        Finally
            RemoveHandler LanguageLib.UICultureChanged, lHandler
        End Try
        Using lForm As New TorriTix.Common.Forms.frmVarSearchString
            ' Both texts are changed first, so a text that comes back shows that
            ' ReapplyResourcesToForm reset it.
            lForm.Text = "changed"
            lForm.cmdOK.Text = "changed"
            ' The caption comes from the database (tbl_FormName); the controls' texts from the form's resources.
            Record.Exception(Sub() CurrentCultureChangedHandler.ReapplyResourcesToForm(lForm, Nothing))
            ' Record.Exception above stops a failing caption lookup from ending the test. Only the
            ' button text, which comes from the form's resources, is asserted.
            Assert.Equal("OK", lForm.cmdOK.Text)
        End Using
    End Sub

    <Fact>
    Public Sub B5_MissingHelpFileIsIgnored()
        Using lForm As New Form
            ' The test passes as long as neither call throws when the help file is missing.
            LanguageLib.ShowHelp(lForm, "NoSuchFile.chm", "Topic")
            LanguageLib.ShowHelp(lForm, HelpFilesHelper.HelpCategories.Journal)
        End Using
        Assert.Equal("Journal", HelpFilesHelper.Instance.HelpSection(HelpFilesHelper.HelpCategories.Journal))
    End Sub

    <Fact>
    Public Sub B6_HolidaysNorwegianAndEaster()
        Dim lNorwegian = Holidays.CreateInstance(New CultureInfo("nb-NO"))
        ' CreateInstance picks the class by culture: nb-NO gives HolidaysNo, and en-GB gives a
        ' different class.
        Assert.IsType(Of HolidaysNo)(lNorwegian)
        Assert.IsNotType(Of HolidaysNo)(Holidays.CreateInstance(New CultureInfo("en-GB")))
        ' 31 March 2024 and 20 April 2025 are the Western Easter Sundays of those years.
        Assert.Equal(#3/31/2024#, lNorwegian.GetEasterDay(2024))
        Assert.Equal(#4/20/2025#, lNorwegian.GetEasterDay(2025))
        ' 17 May 2024 is a Friday holiday. 1 April 2024, the day after Easter Sunday, must have a
        ' holiday name.
        Assert.True(lNorwegian.IsHoliday(#5/17/2024#, False))
        Assert.False(String.IsNullOrEmpty(lNorwegian.GetHoliday(#4/1/2024#)))
        ' 12 June 2024 is a plain Wednesday. 16 June 2024 is a Sunday, and it is expected to count
        ' only because the second argument is True.
        Assert.False(lNorwegian.IsHoliday(#6/12/2024#, False))
        Assert.True(lNorwegian.IsHoliday(#6/16/2024#, True))
        ' The Sunday before Lent is 49 days before Easter: 11 February in 2024, not 26 February.
        Assert.Equal("Fastelavenssøndag", lNorwegian.GetHoliday(#2/11/2024#))
        ' 31 March minus 49 days: going back 31 days gives 29 February, and 18 more gives 11
        ' February. 26 February, 34 days before Easter, must not count.
        Assert.False(lNorwegian.IsHoliday(#2/26/2024#, False))
        ' The en-GB instance gives the same Sunday an English name.
        Assert.Equal("Quinquagesima Sunday, Sunday before Lent", Holidays.CreateInstance(New CultureInfo("en-GB")).GetHoliday(#2/11/2024#))
    End Sub

    <Fact>
    Public Sub B7_FieldRulesOnADataRow()
        Dim lTable As New DataTable("tbl_Test")
        For Each lName In {"Name", "Code", "Born", "Weight", "Age", "Phone", "Timeout"}
            lTable.Columns.Add(lName, GetType(String))
        Next
        Dim lRow = lTable.NewRow
        lTable.Rows.Add(lRow)
        ' Each rule names a column and a resource key for its error text. The default property
        ' with a number sets a length rule for Phone.
        Dim lValidator As New CommonValidate
        lValidator.AddNotNullCol("Name", "ValueRequired")
        lValidator.AddUniqueCol("Code", "ValueRequired")
        lValidator.IsDate("Born", "DateOutOfRange")
        lValidator.IsNumber("Weight", "ValueRequired")
        lValidator.MinValue("Weight", "ValueRequired") = "1"
        lValidator("Phone", "ValueTooLong") = 5
        lValidator.Pattern("Age", "ValueRequired") = "^[0-9]+$"
        lValidator.IsInteger("Timeout", ErrorsResKeys.AdvancedSearchConnectionTimeoutNotIntegerError)
        ' Unique columns are decided by the caller through CheckUnique. A ReturnValue of True
        ' marks the value as taken, so "taken" fails and "free" passes.
        AddHandler lValidator.CheckUnique, Sub(s, e) e.ReturnValue = (e.NewValue = "taken")
        ' Validate works on the Current* properties, so every check sets row, column and value
        ' before validating one field.
        Dim lCheck = Function(pColumn As String, pValue As Object) As Boolean
                         lValidator.CurrentRow = lRow
                         lValidator.CurrentCol = pColumn
                         lValidator.CurrentValue = pValue
                         Return lValidator.Validate()
                     End Function
        Assert.False(lCheck("Name", DBNull.Value))
        ' A failing check puts the rule's resource text on the row as that column's error.
        Assert.Equal(LanguageLib.GetText("ValueRequired", DevTypes.ResourcesType.CommonRes), lRow.GetColumnError("Name"))
        Assert.True(lCheck("Name", "Rex"))
        ' A passing check clears the column error back to "".
        Assert.Equal("", lRow.GetColumnError("Name"))
        Assert.False(lCheck("Code", "taken"))
        Assert.True(lCheck("Code", "free"))
        Assert.False(lCheck("Born", "no date"))
        Assert.True(lCheck("Born", New Date(2020, 1, 2).ToString))
        Assert.False(lCheck("Weight", "heavy"))
        ' "0.5" is a number but lies below MinValue "1", so it fails. "12" passes both rules.
        Assert.False(lCheck("Weight", "0.5"))
        Assert.True(lCheck("Weight", "12"))
        ' The length was set to 5, yet "12345" fails and "1234" passes, so a value must stay
        ' shorter than that number.
        Assert.False(lCheck("Phone", "12345"))
        Assert.True(lCheck("Phone", "1234"))
        Assert.False(lCheck("Age", "7y"))
        Assert.True(lCheck("Age", "7"))
        Assert.False(lCheck("Timeout", "soon"))
        ' A rule given an ErrorsResKeys value takes its text from the error resources, not from
        ' CommonRes.
        Assert.Equal(LanguageLib.GetErrorResText(ErrorsResKeys.AdvancedSearchConnectionTimeoutNotIntegerError), lRow.GetColumnError("Timeout"))
        ' ItemArray follows column order: Name is DBNull and the other six values pass.
        ' ValidateRow must throw for the whole row and also leave errors on it.
        lRow.ItemArray = {DBNull.Value, "free", "2020-01-02", "12", "7", "1234", "30"}
        Assert.Throws(Of TorriTixException)(Sub() lValidator.ValidateRow(lRow))
        Assert.True(lRow.HasErrors)
    End Sub

    ''' <summary>
    ''' A mapped entity with one reference property and one nullable property, enough to see dirty
    ''' state per property.
    ''' </summary>
    <Table(Name:="tbl_Animal")>
    Public Class Animal
        Inherits LinqToSqlBase
        <Column> Public Property col_Name As String
        <Column> Public Property col_Weight As Integer?
    End Class

    <Fact>
    Public Sub B10_LinqToSqlBaseSnapshotDirtyAndValidation()
        ' Values set in the initializer come before BeginEdit, so IsDirty is False before any edit
        ' starts.
        Dim lAnimal As New Animal With {.col_Name = "Rex", .col_Weight = 10}
        Assert.False(lAnimal.IsDirty)
        ' BeginEdit takes the snapshot that IsDirty compares with and that CancelEdit restores.
        lAnimal.BeginEdit()
        lAnimal.col_Name = Nothing
        Assert.True(lAnimal.IsDirty)
        Assert.True(lAnimal.IsDirty("col_Name"))
        Assert.False(lAnimal.IsDirty("col_Weight"))
        ' The rule is added after the value was cleared, and HasErrors must already be True. Item
        ' gives the error text for a property, and Error includes it.
        lAnimal.AddRequiredField("col_Name")
        Assert.True(lAnimal.HasErrors)
        Assert.Equal(LanguageLib.GetErrorResText(ErrorsResKeys.RequiredValue), lAnimal.Item("col_Name"))
        Assert.Contains(lAnimal.Item("col_Name"), lAnimal.Error)
        ' CancelEdit must bring back "Rex" and clear the dirty state. When no error is left, Error
        ' is Nothing, not "".
        lAnimal.CancelEdit()
        Assert.Equal("Rex", lAnimal.col_Name)
        Assert.False(lAnimal.IsDirty)
        Assert.Null(lAnimal.Error)
    End Sub

    <Fact>
    Public Sub B11_CheckBoxClickSelectsAndQuickSecondClickIsADoubleClick()
        Dim lTable As New DataTable()
        lTable.Columns.Add("Selected", GetType(Boolean))
        lTable.Columns.Add("Name", GetType(String))
        lTable.Rows.Add(False, "Rex")
        lTable.Rows.Add(False, "Bella")
        Using lForm As New Form With {.Size = New Drawing.Size(400, 300)}
            Dim lGrid As New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Fill}
            lForm.Controls.Add(lGrid)
            lGrid.DataSource = lTable
            lForm.Show()
            Dim lView = DirectCast(lGrid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim lHelper As New TorriTixXtraGridHelper(lGrid, lView)
            Dim lDoubleClicked As New List(Of Integer)
            AddHandler lHelper.DoubleClick, Sub(s, r, c) lDoubleClicked.Add(r)
            lView.FocusedRowHandle = 1
            ' The mouse goes to the DataGridView that the grid holds. OnMouseDown is protected, so
            ' it is invoked by reflection, 5 pixels inside the cell of column 0, row 1.
            Dim lDataGrid = lGrid.Controls.OfType(Of DataGridView).Single
            Dim lCell = lDataGrid.GetCellDisplayRectangle(0, 1, False)
            Dim lOnMouseDown = GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance)
            lOnMouseDown.Invoke(lDataGrid, {New MouseEventArgs(MouseButtons.Left, 1, lCell.X + 5, lCell.Y + 5, 0)})
            Dim lEditor = DirectCast(lView.ActiveEditor, DevExpress.XtraEditors.CheckEdit)
            ' A single press must open a CheckEdit on the cell and tick it, and it must not count
            ' as a double click.
            Assert.True(lEditor.Checked)
            Assert.Empty(lDoubleClicked)
            ' A second press on the editor's first child, made right after, must be reported once
            ' as a double click on row 1.
            lOnMouseDown.Invoke(lEditor.Controls(0), {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            Assert.Equal(1, Assert.Single(lDoubleClicked))
        End Using
    End Sub

    <Fact>
    Public Sub B16_ApplicationTestModeInstalledApplicationAndComputerName()
        CommonSystem.SetApplication(DevTypes.ApplicationType.TorriTixPractice)
        Assert.Equal(DevTypes.ApplicationType.TorriTixPractice, CommonSystem.CurrentApplication)
        Assert.Equal(DevTypes.ApplicationType.TorriTixPractice, CommonSystem.CurrentConnectionStringHelper.ApplicationType)
        ' TestMode must be written under the current user's key for the current application and
        ' read back as the string "True".
        CommonSystem.TestMode = True
        Assert.True(CommonSystem.TestMode)
        Assert.Equal("True", Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\TorriTix\Practice").GetValue("TestMode"))
        CommonSystem.TestMode = False
        Assert.False(CommonSystem.TestMode)
        Assert.Equal(Environment.MachineName, CommonSystem.GetComputerName(), StringComparer.OrdinalIgnoreCase)
        ' Writing under LocalMachine can be refused. On UnauthorizedAccessException or
        ' IOException, lKey stays Nothing and the installed-application part is skipped.
        Dim lKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            lKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\TorriTix\TorriTixClinic")
        Catch ex As Exception When TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is IO.IOException
        End Try
        If lKey IsNot Nothing Then
            For Each lName In {"Path", "Version", "Server", "Database"}
                ' The key is given the four values Path, Version, Server and Database before
                ' InstalledApplication is expected to list that application. The key is then
                ' removed again.
                lKey.SetValue(lName, "x")
            Next
            Assert.Contains(DevTypes.ApplicationType.TorriTixClinic, CommonSystem.InstalledApplication)
            Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("Software\TorriTix\TorriTixClinic")
        End If
        ' No installation key for Practice is written here, so setting it as the current
        ' application must not make it appear as installed.
        Assert.DoesNotContain(DevTypes.ApplicationType.TorriTixPractice, CommonSystem.InstalledApplication)
    End Sub

    <Fact>
    Public Sub B17_BindingListsFromEnumsAndDrives()
        Dim lList = CommonSystem.ConvertEnumForBinding(DevTypes.Sex.Male, "Sex")
        ' Six entries are expected, and the first one is empty, with DBNull as its value. Index 2
        ' must have the value 31 and the text "Male".
        Assert.Equal(6, lList.Count)
        Assert.Equal(DBNull.Value, lList(0).Value)
        Assert.Equal(31, lList(2).Value)
        Assert.Equal("Male", lList(2).DisplayText)
        Dim lDrives = CommonSystem.ConvertDiskSimpleArrayForBinding(False)
        Assert.Contains(lDrives, Function(v) CStr(v.DisplayText) = "/")
    End Sub

    <Fact>
    Public Sub B18_SaveHidesFormsThenShowsOrClosesThem()
        Dim lRecorder As New CallRecorder(Of IFormControl)
        ' The recorder writes each call on IFormControl as text such as
        ' "Save(UnitForm,System.Object[])", so the order of calls can be checked.
        CommonSystem.FormControl = lRecorder.Instance
        Dim lUnit As New PVForm With {.Name = "UnitForm"}
        Dim lUser As New PVForm With {.Name = "UserForm"}
        lUnit.Show()
        lUser.Show()
        CommonSystem.SaveForms()
        ' Only the Save calls are compared. They must come in the order the forms were shown, and
        ' SaveForms must also hide both forms.
        Assert.Equal({"Save(UnitForm,System.Object[])", "Save(UserForm,System.Object[])"}, lRecorder.Calls.Where(Function(c) c.StartsWith("Save(")))
        Assert.False(lUnit.Visible Or lUser.Visible)
        CommonSystem.ShowLastForms()
        Assert.True(lUnit.Visible And lUser.Visible)
        CommonSystem.SaveForms()
        ' A second SaveForms hides the forms again, and CloseHidedForms must then close them,
        ' leaving no PVForm open.
        CommonSystem.CloseHidedForms()
        Assert.Empty(Application.OpenForms.OfType(Of PVForm))
    End Sub

    <Fact>
    Public Sub B28_SearchStringDialogReturnsTheText()
        Using lForm As New TorriTix.Common.Forms.frmVarSearchString
            lForm.SearchString = "Rex"
            ' ShowDialog blocks until the closer answers OK on a tick. The SearchString set before
            ' showing must still be there afterwards.
            Using New DialogCloser(DialogResult.OK)
                Assert.Equal(DialogResult.OK, lForm.ShowDialog())
            End Using
            Assert.Equal("Rex", lForm.SearchString)
        End Using
    End Sub

    <Fact>
    Public Sub B29_InterModuleMessagesAndReportCriteria()
        Dim lOpened As New List(Of DevTypes.TorriTixForm)
        Dim lAnimal As Integer = 0
        Dim lOpen As InterModuleMessaging.OnOpenFormEventHandler = Sub(f) lOpened.Add(f)
        Dim lLookup As InterModuleMessaging.OnAnimalIsLookedUpEventHandler = Sub(a, c) lAnimal = a
        AddHandler InterModuleMessaging.OnOpenForm, lOpen
        AddHandler InterModuleMessaging.OnAnimalIsLookedUp, lLookup
        Try
            ' AnimalLookupInitiate must raise OnOpenForm once, with the lookup form, and pass its
            ' first argument, 7, to OnAnimalIsLookedUp.
            InterModuleMessaging.AnimalLookupInitiate(7, 3)
            Assert.Equal(DevTypes.TorriTixForm.frmAnimalLookup, Assert.Single(lOpened))
            Assert.Equal(7, lAnimal)
        Finally
            RemoveHandler InterModuleMessaging.OnOpenForm, lOpen
            RemoveHandler InterModuleMessaging.OnAnimalIsLookedUp, lLookup
        End Try
        Dim lCriteria As New ReportCriteriaHelper
        lCriteria.AddCriteria("Species", "Dog")
        ' The operator is passed as the text of the Between value. The expected dates use
        ' ToShortDateString, so the check holds in any culture.
        lCriteria.AddDateCriteria(CStr(LookupSystem.ComparativeOperatorsInDatabaseIntValues.Between), #1/2/2024#, #1/5/2024#)
        Dim lText = lCriteria.GetFormattedCriteria()
        Assert.Contains("Species: Dog", lText)
        Assert.Contains("Date between " & #1/2/2024#.ToShortDateString & " and " & #1/5/2024#.ToShortDateString, lText)
    End Sub

    <Fact>
    Public Sub B30_SettingsEditorChangesASettingByName()
        Dim lOld = TorriTix.Common.Dal.Misc.GetConnectionString()
        Try
            SettingsEditor.Edit("TorriTix_ClinicConnectionString", "Data Source=here;Initial Catalog=Practice")
            Assert.Equal("Data Source=here;Initial Catalog=Practice", TorriTix.Common.Dal.Misc.GetConnectionString())
            Assert.Equal("TorriTix Practice", LanguageLib.AppName)
            ' An unknown setting name must throw.
            Assert.ThrowsAny(Of Exception)(Sub() SettingsEditor.Edit("NoSuchSetting", "x"))
        Finally
            ' The old connection string is restored even on failure, because the setting is shared
            ' by later tests.
            SettingsEditor.Edit("TorriTix_ClinicConnectionString", lOld)
        End Try
    End Sub

    <Fact>
    Public Sub B31_CenterMsgBoxIsFollowedThrough()
        ' The centring runs on user32/kernel32 (Windows only); elsewhere the first call into them fails.
        Using lForm As New Form With {.Bounds = New Drawing.Rectangle(100, 100, 400, 300)}
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                LanguageLib.MDIMessagebox.CenterMsgBox(lForm)
            Else
                Assert.ThrowsAny(Of Exception)(Sub() LanguageLib.MDIMessagebox.CenterMsgBox(lForm))
            End If
        End Using
    End Sub

    ''' <summary>
    ''' SqlException has no public constructor, so one is built by reflection. An internal SqlError
    ''' gets the given number, class 16 and fixed texts, goes into a private SqlErrorCollection, and
    ''' CreateException wraps it with "1" as the server version.
    ''' </summary>
    Private Shared Function NewSqlException(pNumber As Integer) As SqlClient.SqlException
        Dim lError = CType(Activator.CreateInstance(GetType(SqlClient.SqlError), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing,
                                                    New Object() {pNumber, CByte(0), CByte(16), "server", "raw text", "proc", 1, Nothing}, Nothing), SqlClient.SqlError)
        Dim lErrors = CType(Activator.CreateInstance(GetType(SqlClient.SqlErrorCollection), True), SqlClient.SqlErrorCollection)
        GetType(SqlClient.SqlErrorCollection).GetMethod("Add", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lErrors, {lError})
        Return CType(GetType(SqlClient.SqlException).GetMethod("CreateException", BindingFlags.NonPublic Or BindingFlags.Static, Nothing, {GetType(SqlClient.SqlErrorCollection), GetType(String)}, Nothing).Invoke(Nothing, {lErrors, "1"}), SqlClient.SqlException)
    End Function

    ''' <summary>
    ''' Each row pairs an error number with a piece of the expected friendly text. Number 0 stands
    ''' for a ConstraintException in place of an SqlException.
    ''' </summary>
    <Theory>
    <InlineData(547, "referenced another place")>
    <InlineData(2627, "duplicate record")>
    <InlineData(229, "sufficient permissions")>
    <InlineData(0, "Constraint error in database")>
    Public Sub B1_ShowMessageGivesTheFriendlyText(pNumber As Integer, pText As String)
        Dim lException As Exception = If(pNumber = 0, New ConstraintException("raw"), NewSqlException(pNumber))
        Using lCloser As New DialogCloser(DialogResult.OK)
            ExceptionHandler.ShowMessage(lException)
            Assert.Contains(pText, lCloser.AllText)
            ' The application name must appear in the box as well as the friendly text.
            Assert.Contains(LanguageLib.AppName, lCloser.AllText)
        End Using
    End Sub

End Class
