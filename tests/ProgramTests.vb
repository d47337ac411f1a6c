' The program (009): MainForm on a real window, the .msi written through the WindowsInstaller
' stand-in and read back with msiinfo.
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test gets its own shown MainForm and its
    ''' own temporary folder, and Dispose removes both.
    ''' </summary>
    Private m_Form As MainForm
    Private m_Folder As String

    Public Sub New()
        m_Folder = Path.Combine(Path.GetTempPath(), "ProgramTests" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(m_Folder)
        m_Form = New MainForm
        m_Form.Show()
        ' Showing the form runs its Load and creates its handles; DoEvents then processes the
        ' queued messages before a test reads any control.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Form.Dispose()
        Directory.Delete(m_Folder, True)
    End Sub

    <Fact>
    Public Sub LabelsFollowTheApplication()
        Assert.Contains("TorriTix Clinic", FindControl("DescriptionLabelControl").Text)
        Assert.Contains("ClinicClientSetup.msi", FindControl("DescriptionLabelControl").Text)
        Assert.Equal("3a. Enter Clinic connection string:", FindControl("Step3aLabelControl").Text)
        ChooseApplication("Practice")
        Assert.Contains("TorriTix Practice", FindControl("DescriptionLabelControl").Text)
        Assert.Contains("PracticeSetup.msi", FindControl("DescriptionLabelControl").Text)
        Assert.Equal("3a. Enter Practice connection string:", FindControl("Step3aLabelControl").Text)
    End Sub

    <Fact>
    Public Sub SetupFileButtonFillsTheChosenFile()
        Dim lMsi As String = MakeMsi("Clinic")
        Dim lDialog As String = AnswerDialog(Sub() ClickEditorButton(FindControl("SetupFileButtonEdit")),
                                             Sub(f)
                                                 ' The file name goes into the dialog's first
                                                 ' editable combo box and is confirmed through the
                                                 ' dialog's accept button, as pressing Enter would.
                                                 AllControls(f).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = lMsi
                                                 DirectCast(f.AcceptButton, Button).PerformClick()
                                             End Sub)
        Assert.Equal("Select setup file to modify", lDialog)
        Assert.Equal(lMsi, FindControl("SetupFileButtonEdit").Text)
    End Sub

    <Theory>
    <InlineData("ClinicConnectionStringButtonEdit")>
    <InlineData("BinariesConnectionStringButtonEdit")>
    Public Sub ConnectionButtonsOpenTheConnectionDialog(pName As String)
        ' Set beforehand, so the test can show that cancelling the dialog leaves the edit's text
        ' untouched.
        FindControl(pName).Text = "kept"
        Dim lType As Type = Nothing
        AnswerDialog(Sub() ClickEditorButton(FindControl(pName)), Sub(f)
                                                         lType = f.GetType()
                                                         DirectCast(f.CancelButton, Button).PerformClick()
                                                     End Sub)
        Assert.Equal(GetType(TorriTix.Common.SqlSmo.ConnectionDevExForm), lType)
        Assert.Equal("kept", FindControl(pName).Text)
    End Sub

    <Theory>
    <InlineData("Clinic")>
    <InlineData("Practice")>
    Public Sub SaveWritesTheConnectionPropertiesIntoTheMsi(pApplication As String)
        Dim lMsi As String = MakeMsi(pApplication)
        ChooseApplication(pApplication)
        FindControl("SetupFileButtonEdit").Text = lMsi
        ' The same two edits serve both applications; only the choice made above decides which
        ' Property row the first edit's value lands in.
        FindControl("ClinicConnectionStringButtonEdit").Text = "app-encrypted"
        FindControl("BinariesConnectionStringButtonEdit").Text = "binaries-encrypted"
        ' With the extra second that InRange takes off, a stamp passes from two seconds before the
        ' click up to the moment it is checked, so a value written at whole-second precision still
        ' fits.
        Dim lBefore As DateTime = Now.AddSeconds(-1)
        Assert.Contains("The setup file is now modified and ready to be deployed.", ClickSave())
        Dim lProperties As Dictionary(Of String, String) = ReadProperties(lMsi)
        Assert.Equal("app-encrypted", lProperties(pApplication & "ConnectionString"))
        Assert.Equal("binaries-encrypted", lProperties("BinariesConnectionString"))
        Assert.InRange(DateTime.Parse(lProperties(pApplication & "ConnectionStringVersion")), lBefore.AddSeconds(-1), Now)
        Assert.InRange(DateTime.Parse(lProperties("BinariesConnectionStringVersion")), lBefore.AddSeconds(-1), Now)
        ' MakeMsi filled every row with "other", so this shows that the row of the application not
        ' chosen was left as it was.
        Assert.Equal("other", lProperties(If(pApplication = "Clinic", "Practice", "Clinic") & "ConnectionString"))
    End Sub

    <Fact>
    Public Sub SaveWithoutAFileShowsItsErrorAndWritesNothing()
        Dim lMsi As String = MakeMsi("Clinic")
        Dim lBefore As Dictionary(Of String, String) = ReadProperties(lMsi)
        FindControl("ClinicConnectionStringButtonEdit").Text = "app-encrypted"
        FindControl("BinariesConnectionStringButtonEdit").Text = "binaries-encrypted"
        FindControl("SetupFileButtonEdit").Text = ""
        ' The checks run in order: empty path, missing file, then an empty connection string, and
        ' each one is answered by its own message box.
        Assert.Contains("Please select setup file to modify.", ClickSave())
        Dim lMissing As String = Path.Combine(m_Folder, "missing.msi")
        FindControl("SetupFileButtonEdit").Text = lMissing
        Assert.Contains(String.Format("Cannot find the file {0}.", lMissing), ClickSave())
        Assert.False(File.Exists(lMissing))
        FindControl("SetupFileButtonEdit").Text = lMsi
        FindControl("BinariesConnectionStringButtonEdit").Text = ""
        Assert.Contains("Please enter the connection strings.", ClickSave())
        ' None of the failed saves changed a single property of the real file.
        Assert.Equal(lBefore, ReadProperties(lMsi))
    End Sub

#Region "Helpers"
    Private Function FindControl(pName As String) As Control
        ' Searches all descendants and uses the first match; an unknown name throws from the index
        ' instead of returning Nothing.
        Return m_Form.Controls.Find(pName, True)(0)
    End Function

    Private Sub ChooseApplication(pName As String)
        ' The radio button is picked by its caption; DoEvents lets messages posted by the click
        ' run before the caller reads the labels.
        AllControls(FindControl("ApplicationRadioGroup")).OfType(Of RadioButton).First(Function(r) r.Text = pName).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks Save, closes the message box it shows and returns the box's texts.</summary>
    Private Function ClickSave() As String
        ' The closer must exist before the click, because PerformClick does not return while the
        ' modal message box is open.
        Using lCloser As New DialogCloser(DialogResult.OK)
            DirectCast(FindControl("SaveSimpleButton"), Button).PerformClick()
            Return lCloser.AllText
        End Using
    End Function

    ''' <summary>A real .msi with a Property table holding the connection properties of both applications.</summary>
    Private Function MakeMsi(pName As String) As String
        ' Windows Installer IDT layout: a row of column names, then a row of column types (s72 is
        ' a string of up to 72 characters, l0 a localizable string without a length limit), then
        ' the table name followed by its key column.
        Dim lIdt As New StringBuilder("Property" & vbTab & "Value" & vbCrLf & "s72" & vbTab & "l0" & vbCrLf & "Property" & vbTab & "Property" & vbCrLf)
        ' Every property starts as "other", so a test can tell a written value from an untouched
        ' one.
        For Each lName As String In {"ProductName", "ClinicConnectionString", "PracticeConnectionString", "BinariesConnectionString", "ClinicConnectionStringVersion", "PracticeConnectionStringVersion", "BinariesConnectionStringVersion"}
            lIdt.Append(lName & vbTab & "other" & vbCrLf)
        Next
        File.WriteAllText(Path.Combine(m_Folder, "Property.idt"), lIdt.ToString())
        Dim lMsi As String = Path.Combine(m_Folder, pName & "Setup.msi")
        ' The -i switch imports the .idt into the named .msi; both paths are quoted in case the
        ' temporary folder contains spaces.
        RunTool("msibuild", """" & lMsi & """ -i """ & Path.Combine(m_Folder, "Property.idt") & """")
        Return lMsi
    End Function

    Private Shared Function ReadProperties(pMsi As String) As Dictionary(Of String, String)
        ' The export prints the same layout, so Skip(3) drops the three header rows and each
        ' remaining row splits on its tab into name and value; RemoveEmptyEntries drops the
        ' trailing empty line.
        Return RunTool("msiinfo", "export """ & pMsi & """ Property").Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Skip(3).Select(Function(l) l.Split(ControlChars.Tab)).ToDictionary(Function(p) p(0), Function(p) p(1))
    End Function

    Private Shared Function RunTool(pTool As String, pArguments As String) As String
        Dim lInfo As New ProcessStartInfo(pTool, pArguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using lProcess As Process = Process.Start(lInfo)
            ' All output is read before WaitForExit, so a tool that fills the pipe cannot block
            ' while this code waits for it to exit; a nonzero exit code fails the test.
            Dim lOutput As String = lProcess.StandardOutput.ReadToEnd()
            lProcess.WaitForExit()
            Assert.Equal(0, lProcess.ExitCode)
            Return lOutput
        End Using
    End Function
#End Region

End Class

''' <summary>Finds and drives the controls and dialogs of a real window, as a user does.</summary>
Friend Module FormDriver

    Public Function AllControls(pParent As Control) As IEnumerable(Of Control)
        ' Yields the descendants depth first, each control before its own children, and leaves out
        ' pParent itself.
        Return pParent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Clicks the (first) button of a button edit, as a user does.</summary>
    Public Sub ClickEditorButton(pEdit As Control)
        AllControls(pEdit).OfType(Of Button).First().PerformClick()
    End Sub

    ''' <summary>
    ''' Runs pAction, which opens a modal dialog, and hands that dialog to each of pSteps in turn,
    ''' one a timer tick, so that the dialog's own loop runs between them. A failing step closes the
    ''' dialog and fails the test. Returns the dialog's caption.
    ''' </summary>
    Public Function AnswerDialog(pAction As Action, ParamArray pSteps As Action(Of Form)()) As String
        Dim lCaption As String = Nothing
        Dim lStep As Integer = 0
        Dim lError As Exception = Nothing
        ' A Windows Forms timer ticks on the UI thread through the message loop, so it keeps
        ' firing while pAction sits in the dialog's modal loop.
        Dim lTimer As New Timer With {.Interval = 100}
        AddHandler lTimer.Tick, Sub()
                                    ' The most recently opened form that is both modal and visible
                                    ' is taken as the dialog; ticks that come before it appears
                                    ' return without using up a step.
                                    Dim lDialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                    If lDialog Is Nothing Then Exit Sub
                                    lStep += 1
                                    ' The timer stops once the last step is handed out, so no
                                    ' later tick reaches past pSteps; with an empty pSteps, the
                                    ' first tick indexes past the array and goes through the catch
                                    ' below.
                                    If lStep = pSteps.Length Then lTimer.Stop()
                                    ' Read before the step runs, so the caption survives a step
                                    ' that closes the dialog.
                                    lCaption = lDialog.Text
                                    Try
                                        pSteps(lStep - 1)(lDialog)
                                    Catch ex As Exception
                                        lTimer.Stop()
                                        lError = ex
                                        ' Closing the dialog lets pAction return; without this,
                                        ' the modal loop would keep the test waiting.
                                        lDialog.Close()
                                    End Try
                                End Sub
        lTimer.Start()
        Try
            pAction()
        Finally
            lTimer.Dispose()
        End Try
        ' Rethrown with its original stack trace, so the test fails at the step that threw; the
        ' caption stays Nothing if no dialog was ever seen.
        If lError IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(lError).Throw()
        Return lCaption
    End Function

End Module
