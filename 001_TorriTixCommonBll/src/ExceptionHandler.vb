' Turns exceptions into user-facing message boxes and writes them to the error log. ShowMessage
' builds the text with FormatMessage, which gives full details when a debugger is attached and
' otherwise picks friendlier text, using GetSqlErrorMessage for a SqlException. ShowThisMessage
' then hides the main window's wait form and shows the box over the active MDI child when there is
' one. Logging runs only after the modal box is closed.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports System.Windows.Forms

Public Class ExceptionHandler
    Private Const REFERENCE_ERROR As Integer = -2146232060

    Public Shared Sub ShowMessage(ByVal ex As Exception)
        ShowThisMessage(FormatMessage(ex), MessageBoxIcon.Error)
        Logger.WriteErrLog(ex)
    End Sub

    Public Shared Sub ShowMessage(ByVal ex As Exception, ByVal icon As MessageBoxIcon)
        ShowThisMessage(FormatMessage(ex), icon)
        Logger.WriteErrLog(ex)
    End Sub

    ''' <summary>
    ''' Writes to the error log without showing anything to the user.
    ''' </summary>
    Public Shared Sub LogError(ByVal ex As Exception)
        Logger.WriteErrLog(ex)
    End Sub

    Private Shared Function FormatMessage(ByVal ex As Exception) As String
        Dim message As String = "{0} " + ControlChars.CrLf + ControlChars.CrLf + "Source: {1} " + ControlChars.CrLf + "Exception type: {2}"

        ' With a debugger attached, the message, source and type name are always shown, so the
        ' checks below apply only otherwise; a ConstraintException under a debugger still shows
        ' its own text.
        If Diagnostics.Debugger.IsAttached Then
            message = String.Format(message, ex.Message, ex.Source, ex.GetType().Name)
        ElseIf TypeOf ex Is ConstraintException Then
            message = "Constraint error in database"
        ElseIf TypeOf ex Is SqlException Then
            message = GetSqlErrorMessage(DirectCast(ex, SqlException))

            ' GetSqlErrorMessage returns an empty string when no error in the collection has a
            ' mapped number, so the raw SQL message is used instead.
            If message.Length = 0 Then
                message = ex.Message
            End If
        Else
            message = ex.Message
        End If

        Return message
    End Function

    Private Shared Function GetSqlErrorMessage(ByVal ex As SqlException) As String
        Dim sqlError As New StringBuilder()

        ' A SqlException can carry several errors, and each mapped one adds its own line, so two
        ' errors numbered 547 give the reference text twice; unmapped numbers add nothing.
        For Each err As SqlError In ex.Errors
            Select Case err.Number
                Case 547
                    sqlError.Append("This record is referenced another place in the system and can't be deleted." + Environment.NewLine)
                    Exit Select
                Case 229, 230
                    sqlError.Append("You do not have sufficient permissions to perform that action." + Environment.NewLine)
                    Exit Select
                Case 2627
                    sqlError.Append("Please make sure this is not a duplicate record." + Environment.NewLine)
                    Exit Select
                Case 3621

            End Select
        Next

        Return sqlError.ToString()
    End Function

    Private Shared Sub ShowThisMessage(ByVal message As String, ByVal icon As MessageBoxIcon)
        HideWaitInMain()
        ' Without an open form named "Main" or an active MDI child, the box is shown with no owner
        ' window.
        If GetActiveForm() Is Nothing Then
            DevExpress.XtraEditors.XtraMessageBox.Show(message, LanguageLib.AppName, MessageBoxButtons.OK, icon)
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show(GetActiveForm(), message, LanguageLib.AppName, MessageBoxButtons.OK, icon)
        End If
    End Sub

    Private Shared Sub HideWaitInMain()
        ' The form is found by the name "Main", and CType throws if that form does not implement
        ' iMDIParent.
        If Application.OpenForms("Main") IsNot Nothing Then
            CType(Application.OpenForms("Main"), iMDIParent).HideWaitForm()
        End If
    End Sub

    Private Shared Function GetActiveForm() As Form
        If Application.OpenForms("Main") IsNot Nothing Then
            Return Application.OpenForms("Main").ActiveMdiChild
        Else
            Return Nothing
        End If
    End Function
End Class
