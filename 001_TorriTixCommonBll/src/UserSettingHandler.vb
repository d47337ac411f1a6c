' Reads and applies per-user control settings for a form identified by a TorriTixForm value. Both
' paths first turn the value's ToString text into a numeric form id through FormNameDataSet and
' stop unless that id is positive. They then pass the form, user, form id and control details to a
' UserSetting.UserSettings instance. The shorter overload fills in the current user's id.
Imports System.Windows.Forms
Imports TorriTix.Common.UserSetting

Public Class UserSettingHandler
    Public Shared Function GetPropertyForControl(ByVal pFormInstance As Form, ByVal pTorriTixForm As TorriTix.Common.DevTypes.TorriTixForm, ByVal pControlName As String, ByVal pPropertyName As String) As String
        Return UserSettingHandler.GetPropertyForControl(pFormInstance, pTorriTixForm, pControlName, pPropertyName, Torritix.Security.User.UserId)
    End Function
    Public Shared Function GetPropertyForControl(ByVal pFormInstance As Form, ByVal pTorriTixForm As TorriTix.Common.DevTypes.TorriTixForm, ByVal pControlName As String, ByVal pPropertyName As String, ByVal pUserId As Integer) As String
        Using fds As New FormNameDataSet
            Dim formId As Integer = fds.GetFormIdByName(pTorriTixForm.ToString, Nothing)
            ' A missing or non-positive form id falls through to the final Return Nothing instead
            ' of raising an error.
            If formId > 0 Then
                Dim userSettingsHandler As New UserSetting.UserSettings()
                Return userSettingsHandler.GetPropertyValueForControl(pFormInstance, pUserId, formId, pControlName, pPropertyName)
            End If
        End Using
        Return Nothing
    End Function

    Public Shared Sub ApplyUserSettingsToControl(ByVal pUsedInForm As Common.DevTypes.TorriTixForm, ByVal pControl As Control, ByVal pReqursive As Boolean)
        ' Nothing is looked up or applied unless the current user id is above zero.
        If Torritix.Security.User.UserId > 0 Then
            Dim formid As Integer = 0
            Using f As New FormNameDataSet
                formid = f.GetFormIdByName(pUsedInForm.ToString, Nothing)
            End Using
            If formid > 0 Then
                Dim us As UserSetting.UserSettings
                us = New UserSetting.UserSettings
                ' Client-side mode is switched on before the form's settings are loaded, and
                ' loading comes before applying; pControl.FindForm() supplies the host form.
                us.UseClientSide = True
                us.LoadForm(pControl.FindForm(), Torritix.Security.User.UserId, formid)
                us.ApplyUserSettingsToControl(pControl, Torritix.Security.User.UserId, formid, pReqursive)
                us = Nothing
            End If
        End If
    End Sub
End Class
