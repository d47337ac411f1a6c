' Writes connection strings into a Windows Installer package's Property table before the package
' is deployed. The radio group picks Clinic or Practice, which sets the label texts and the
' property-name prefix used on save. The user picks an .msi file and builds two connection strings
' through a connection dialog, each passed through ConnectionStringHelper.EncryptConnectionString.
' On save, after validation, the package is opened in transacted mode and four Property rows are
' updated in order through one shared database handle. Each step releases its view and record, and
' the database is released on failure or after the last step.
Imports TorriTix.Common.SqlSmo
Imports TorriTix.Common.Dal
Imports DevExpress.XtraEditors.Controls

Public Class MainForm

    ''' <summary>
    ''' {0} takes the product name and {1} the setup file name; both are filled in by
    ''' OnApplicationChanged.
    ''' </summary>
    Private m_DescriptionLabelText As String = "This tool modifies the database connections used by {0}. " & vbNewLine & "Run this tool on the {1} file before deploying it to client machines."
    Private m_Step3aLabelText As String = "3a. Enter {0} connection string:"

    Private Sub OnApplicationChanged()

        ' These start as the raw templates, so a radio value other than "Clinic" or "Practice"
        ' leaves literal {0} placeholders in the labels.
        Dim desc, step3a As String
        desc = m_DescriptionLabelText
        step3a = m_Step3aLabelText

        Select Case CStr(ApplicationRadioGroup.EditValue)
            Case "Clinic"
                desc = String.Format(m_DescriptionLabelText, "TorriTix Clinic", "ClinicClientSetup.msi")
                step3a = String.Format(m_Step3aLabelText, "Clinic")
            Case "Practice"
                desc = String.Format(m_DescriptionLabelText, "TorriTix Practice", "PracticeSetup.msi")
                step3a = String.Format(m_Step3aLabelText, "Practice")
        End Select

        DescriptionLabelControl.Text = desc
        Step3aLabelControl.Text = step3a

    End Sub

    Private Sub SaveSimpleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSimpleButton.Click

        ' Defaults to "Clinic" so any other radio value still yields a usable prefix; "Practice"
        ' yields PracticeConnectionString and PracticeConnectionStringVersion.
        Dim key As String = "Clinic"
        Select Case CStr(ApplicationRadioGroup.EditValue)
            Case "Clinic"
                key = "Clinic"
            Case "Practice"
                key = "Practice"
        End Select

        If String.IsNullOrEmpty(SetupFileButtonEdit.Text) Then
            MessageBox.Show("Please select setup file to modify.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Both boxes are required because both Property rows are written on every save.
        If String.IsNullOrEmpty(ClinicConnectionStringButtonEdit.Text) OrElse String.IsNullOrEmpty(BinariesConnectionStringButtonEdit.Text) Then
            MessageBox.Show("Please enter the connection strings.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim newFile As New System.IO.FileInfo(SetupFileButtonEdit.Text)
        If Not newFile.Exists Then
            MessageBox.Show(String.Format("Cannot find the file {0}.", newFile.FullName), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim installer As WindowsInstaller.Installer = Nothing
        installer = DirectCast(CreateObject("WindowsInstaller.Installer"), WindowsInstaller.Installer)

        Dim msidb As WindowsInstaller.Database = Nothing
        Dim vw As WindowsInstaller.View = Nothing
        Dim rec As WindowsInstaller.Record = Nothing
        Dim msiFile As System.IO.FileInfo
        Try
            msiFile = New System.IO.FileInfo(SetupFileButtonEdit.Text)
            ' In transact mode, changes are kept only once Commit is called; releasing the handle
            ' without a Commit discards them.
            msidb = installer.OpenDatabase(msiFile.FullName, WindowsInstaller.MsiOpenDatabaseMode.msiOpenDatabaseModeTransact)
            ' The prefix picks the row, e.g. "Clinic" gives ClinicConnectionString. If no row
            ' matches, Fetch returns Nothing, the next line raises, and control goes to the Catch.
            vw = msidb.OpenView("SELECT `Property`.`Value` FROM `Property` WHERE `Property`.`Property`='" & key & "ConnectionString'")
            vw.Execute()
            rec = vw.Fetch()
            ' The view's only column is Value, so StringData(1) replaces it. This box's text is
            ' written for either application; its Step3a label names the selected one.
            rec.StringData(1) = ClinicConnectionStringButtonEdit.Text
            vw.Modify(WindowsInstaller.MsiViewModify.msiViewModifyUpdate, rec)
            vw.Close()
        Catch
            ReleaseComHandle(msidb)
            msidb = Nothing
            Throw
        Finally
            ' The view and record are released after each step, whether it succeeded or not, so
            ' the next block can reuse the variables.
            ReleaseComHandle(rec)
            ReleaseComHandle(vw)
            vw = Nothing
            rec = Nothing
        End Try

        Try
            vw = msidb.OpenView("SELECT `Property`.`Value` FROM `Property` WHERE `Property`.`Property`='BinariesConnectionString'")
            vw.Execute()
            rec = vw.Fetch()
            rec.StringData(1) = BinariesConnectionStringButtonEdit.Text
            vw.Modify(WindowsInstaller.MsiViewModify.msiViewModifyUpdate, rec)
            vw.Close()
            ' This first Commit saves both connection-string rows; the two version rows are
            ' committed separately afterwards.
            msidb.Commit()
        Catch
            ReleaseComHandle(msidb)
            msidb = Nothing
            Throw
        Finally
            ReleaseComHandle(rec)
            ReleaseComHandle(vw)
            vw = Nothing
            rec = Nothing
        End Try

        Try
            vw = msidb.OpenView("SELECT `Property`.`Value` FROM `Property` WHERE `Property`.`Property`='" & key & "ConnectionStringVersion'")
            vw.Execute()
            rec = vw.Fetch()
            ' Stores the current local time as text, formatted by the current culture.
            rec.StringData(1) = Now.ToString
            vw.Modify(WindowsInstaller.MsiViewModify.msiViewModifyUpdate, rec)
            vw.Close()
            msidb.Commit()
        Catch
            ReleaseComHandle(msidb)
            msidb = Nothing
            Throw
        Finally
            ReleaseComHandle(rec)
            ReleaseComHandle(vw)
            vw = Nothing
            rec = Nothing
        End Try

        Try
            vw = msidb.OpenView("SELECT `Property`.`Value` FROM `Property` WHERE `Property`.`Property`='BinariesConnectionStringVersion'")
            vw.Execute()
            rec = vw.Fetch()
            rec.StringData(1) = Now.ToString
            vw.Modify(WindowsInstaller.MsiViewModify.msiViewModifyUpdate, rec)
            vw.Close()
            msidb.Commit()
        Finally
            ReleaseComHandle(rec)
            ReleaseComHandle(vw)
            ReleaseComHandle(msidb)
            msidb = Nothing
            vw = Nothing
            rec = Nothing
            installer = Nothing
        End Try

        ' Reached only after all four rows have been updated and committed.
        MessageBox.Show("The setup file is now modified and ready to be deployed.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Ignores Nothing and non-COM objects, so it can be called on variables that were never
    ''' assigned.
    ''' </summary>
    Private Shared Sub ReleaseComHandle(ByVal o As Object)
        If o IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(o) Then
            System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
        End If
    End Sub

    Private Sub SetupFileButtonEdit_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SetupFileButtonEdit.ButtonClick
        If MsiOpenFileDialog.ShowDialog(Me) = DialogResult.OK Then
            SetupFileButtonEdit.Text = MsiOpenFileDialog.FileName
        End If
    End Sub

    Private Sub ClinicConnectionStringButtonEdit_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ClinicConnectionStringButtonEdit.ButtonClick
        Dim frm As New ConnectionDevExForm
        If frm.ShowDialog(Me) = DialogResult.OK Then
            ' Only the encrypted form is kept in the box, and that is what Save writes to the
            ' package.
            ClinicConnectionStringButtonEdit.Text = ConnectionStringHelper.EncryptConnectionString(frm.ConnectionString)
        End If
    End Sub

    Private Sub BinariesConnectionStringButtonEdit_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles BinariesConnectionStringButtonEdit.ButtonClick
        Dim frm As New ConnectionDevExForm
        If frm.ShowDialog(Me) = DialogResult.OK Then
            BinariesConnectionStringButtonEdit.Text = ConnectionStringHelper.EncryptConnectionString(frm.ConnectionString)
        End If
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EnterKeyHelper1.EnterColor = Color.Yellow
        ' Runs once on load so both labels are filled before any selection change.
        OnApplicationChanged()
    End Sub


    Private Sub ApplicationRadioGroup_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicationRadioGroup.EditValueChanged
        OnApplicationChanged()
    End Sub

End Class
