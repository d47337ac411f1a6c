' Holds the current language code, turns resource keys into text, fills numbered placeholders such
' as {1} in messages, and shows information, confirmation and input boxes. Text passes through
' InsertParameter before every box. Message and confirm boxes switch to TorriTixMessageBoxEx
' titled with AppName while a smart-card or automatic log-out is in progress. Help files are
' looked up in a folder named after Languagecode.
Imports pvEnterKeyLib.Win32
Imports TorriTix.Common.DevTypes
Imports TorriTix.Common.Resources
Imports System.Windows.Forms

Partial Public Class LanguageLib

#Region "Properties"

#Region "List & Enum"
#End Region

#Region "Member Declarations"
  ''' <summary>
  ''' Empty means no language was chosen, and Languagecode then falls back to m_DefaultLanguageCode.
  ''' </summary>
  Private Shared m_LanguageCode As String = ""
  Private Shared m_DefaultLanguageCode As String = "en"
#End Region
#End Region

#Region "Constant Declarations"
  Private Const HELPFILE As String = "HelpFiles\"
#End Region

#Region "Event Declarations"
  Public Shared Event UICultureChanged()
#End Region
  ''' <summary>
  ''' The setter raises UICultureChanged on every assignment, even when the value is unchanged or
  ''' empty.
  ''' </summary>
  Public Shared Property Languagecode() As String
    Get
      If String.IsNullOrEmpty(m_LanguageCode) Then
        Return m_DefaultLanguageCode
      End If
      Return m_LanguageCode
    End Get
    Set(Value As String)
      m_LanguageCode = Value
      RaiseEvent UICultureChanged()
    End Set
  End Property

  Public Shared Property DefaultLanguageCode() As String
    Get
      Return m_DefaultLanguageCode
    End Get
    Set(Value As String)
      m_DefaultLanguageCode = Value
    End Set
  End Property

  ''' <summary>
  ''' Builds the placeholder for a one-based parameter number; for example, 2 gives "{2}".
  ''' </summary>
  Public Shared Function GetPrmNum(ByVal value As Integer) As String
    GetPrmNum = "{" & value.ToString & "}"
  End Function


  ''' <summary>
  ''' Shows Yes/No buttons titled with AppName, and the appName argument is not read.
  ''' </summary>
  Public Shared Function ShowPVMsgBox(ByVal value As String, ByVal appName As String, ByVal icon As MessageBoxIcon, ByVal ParamArray prmValue() As String) As DialogResult
    ShowPVMsgBox = TorriTixMessageBoxEx.Show(LanguageLib.AppName, InsertParameter(value, prmValue), MessageBoxButtons.YesNo, icon, MessageBoxDefaultButton.Button1, 5)
  End Function

  Public Shared Function Translate(text As String, countryCode As String) As String
    Return ""

  End Function

  ''' <summary>
  ''' The enum member's name is used as the Glossary key, so renaming a member changes which key is
  ''' looked up.
  ''' </summary>
  Public Shared Function TranslateWeekDays(pWeekDays As WeekDays) As String
    Return GetText(pWeekDays.ToString, ResourcesType.Glossary)
  End Function

  ''' <summary>
  ''' Any connection string containing "Practice" yields a fixed title; otherwise the title comes
  ''' from the Glossary key "AppName".
  ''' </summary>
  Public Shared ReadOnly Property AppName() As String
    Get
      If My.Settings.TorriTix_ClinicConnectionString.Contains("Practice") Then
        Return ("TorriTix Practice")
      Else
        Return GetText("AppName", ResourcesType.Glossary)
      End If

    End Get
  End Property

#Region "ShowInput"
  ''' <summary>
  ''' Placeholders are filled before the prompt is shown, and appName becomes the dialog title.
  ''' </summary>
  Public Shared Function ShowInput(ByVal text As String, ByVal appName As String, ByVal ParamArray prmValue() As String) As String
    Return InputBox(InsertParameter(text, prmValue), appName)
  End Function


#End Region

#Region "ShowConfirm"
  ''' <summary>
  ''' Every ShowConfirm overload ends in Confirm with Yes/No/Cancel buttons. Overloads without an
  ''' icon use Question, and those without a default button use Button1.
  ''' </summary>
  Public Shared Function ShowConfirm(ByVal text As String, ByVal icon As MessageBoxIcon, ByVal appName As String, ByVal ParamArray prmValue() As String) As DialogResult
    Return Confirm(text, icon, appName, MessageBoxDefaultButton.Button1, prmValue)
  End Function

  Public Shared Function ShowConfirm(ByVal text As String, ByVal appName As String, ByVal ParamArray prmValue() As String) As DialogResult
    Return Confirm(text, MessageBoxIcon.Question, appName, MessageBoxDefaultButton.Button1, prmValue)
  End Function

  Public Shared Function ShowConfirm(ByVal text As String, ByVal icon As MessageBoxIcon, ByVal appName As String, ByVal defaultButton As MessageBoxDefaultButton, ByVal ParamArray prmValue() As String) As DialogResult
    Return Confirm(text, icon, appName, defaultButton, prmValue)
  End Function

  Public Shared Function ShowConfirm(ByVal text As String, ByVal appName As String, ByVal defaultButton As MessageBoxDefaultButton, ByVal ParamArray prmValue() As String) As DialogResult
    Return Confirm(text, MessageBoxIcon.Question, appName, defaultButton, prmValue)
  End Function

  Private Shared Function Confirm(ByVal text As String, ByVal icon As MessageBoxIcon, ByVal appName As String, ByVal defaultButton As MessageBoxDefaultButton, ByVal ParamArray prmValue() As String) As DialogResult
    Dim textMsg As String = InsertParameter(text, prmValue)
    ' During smart-card log-out or automatic log-out, the TorriTixMessageBoxEx box is used with
    ' AppName. The passed appName and defaultButton are not used on that path.
    If Torritix.Security.User.SmartCardLogOutInProgress = True Or Torritix.Security.User.IsAutomaticLoggedOutUser Then
      Return TorriTixMessageBoxEx.Show(LanguageLib.AppName, textMsg, MessageBoxButtons.YesNoCancel, icon, MessageBoxDefaultButton.Button1, 5)
    End If
    Return DevExpress.XtraEditors.XtraMessageBox.Show(textMsg, appName, MessageBoxButtons.YesNoCancel, icon, defaultButton)

  End Function

#End Region

#Region "ShowMsg"

  Public Shared Sub ShowMsg(ByVal value As String, ByVal appName As String, ByVal icon As MessageBoxIcon, ByVal ParamArray prmValue() As String)
    ShowThisMsg(value, icon, appName, prmValue)
  End Sub

  Public Shared Sub ShowMsg(ByVal value As String, ByVal appName As String, ByVal ParamArray prmValue() As String)
    ShowThisMsg(value, MessageBoxIcon.Information, appName, prmValue)
  End Sub

  ''' <summary>
  ''' Placeholders are filled first, then the first character is upper-cased; for example, "saved
  ''' {1}" with "x" becomes "Saved x".
  ''' </summary>
  Public Shared Sub ShowThisMsg(ByVal text As String, ByVal icon As MessageBoxIcon, ByVal appName As String, ByVal ParamArray prmValue() As String)
    Dim textMsg As String = InsertParameter(text, prmValue)
    textMsg = UCase(Left(textMsg, 1)) & Right(textMsg, Len(textMsg) - 1)
    If Torritix.Security.User.SmartCardLogOutInProgress = True Or Torritix.Security.User.IsAutomaticLoggedOutUser Then
      Call TorriTixMessageBoxEx.Show(LanguageLib.AppName, textMsg, MessageBoxButtons.OK, icon, MessageBoxDefaultButton.Button1, 5)
    Else
      DevExpress.XtraEditors.XtraMessageBox.Show(textMsg, appName, MessageBoxButtons.OK, icon)
    End If

  End Sub

  ''' <summary>
  ''' Placeholder {n} is replaced by prmValue(n - 1) at every occurrence; for example, "Move {1} to
  ''' {2}" with "A" and "B" gives "Move A to B". Placeholders without a value stay in the text, and
  ''' an empty array returns the text unchanged. Any exception, such as one from a Nothing array, is
  ''' swallowed, and the text replaced so far is returned.
  ''' </summary>
  Public Shared Function InsertParameter(ByVal text As String, ByVal ParamArray prmValue() As String) As String
    Dim i As Integer
    Dim str As String
    Dim newVal As String = ""
    newVal = text

    Try
      For i = prmValue.GetLowerBound(0) To prmValue.GetUpperBound(0)
        str = prmValue(i)
        newVal = Replace(newVal, GetPrmNum(i + 1), str)
      Next
    Catch ex As Exception
    End Try

    Return newVal
  End Function

  ''' <summary>
  ''' Errors, CommonRes, General and Labels read ErrorsRes, Glossary and Mastertext read GlossaryRes, Common
  ''' keys stand in ErrorsRes or StringsRes, every other type reads StringsRes.
  ''' </summary>
  Public Shared Function GetText(ByVal name As String, Optional ByVal resType As ResourcesType = ResourcesType.Strings) As String
    Dim resText As String = ""
    Select Case resType
      Case ResourcesType.Errors, ResourcesType.ErrorRes, ResourcesType.CommonRes, ResourcesType.General, ResourcesType.Labels
        resText = Common.Resources.CommonResources.ErrorsRes.GetString(name)
      Case ResourcesType.Common
        ' If() keeps the ErrorsRes text unless that lookup returns Nothing, and only then reads
        ' StringsRes.
        resText = If(Common.Resources.CommonResources.ErrorsRes.GetString(name), Common.Resources.CommonResources.StringsRes.GetString(name))
      Case ResourcesType.Glossary, ResourcesType.GlossaryRes, ResourcesType.Mastertext
        resText = Common.Resources.CommonResources.GlossaryRes.GetString(name)
      Case Else
        resText = Common.Resources.CommonResources.StringsRes.GetString(name)
    End Select


    Return resText
  End Function

  ''' <summary>
  ''' Here and in the next three lookups, the enum member name is the resource key.
  ''' </summary>
  Public Shared Function GetMergeCodeRes(pResourceKey As MergeCodeResKeys) As String
    Return Common.Resources.CommonResources.MergeCodesRes.GetString(pResourceKey.ToString)
  End Function

  Public Shared Function GetErrorResText(pResourceKey As ErrorsResKeys) As String
    Return TorriTix.Common.Resources.CommonResources.ErrorsRes.GetString(pResourceKey.ToString)
  End Function

  Public Shared Function GetStringsResText(pResourceKey As StringsResKeys) As String
    Return TorriTix.Common.Resources.CommonResources.StringsRes.GetString(pResourceKey.ToString)
  End Function

  Public Shared Function GetGlossaryResText(pResourceKey As GlossaryResKeys) As String
    Return TorriTix.Common.Resources.CommonResources.GlossaryRes.GetString(pResourceKey.ToString)
  End Function

#End Region

#Region "ShowHelp"
  ''' <summary>
  ''' HelpFilesHelper maps the category to a file name and a section keyword, and the string
  ''' overload then builds the full path.
  ''' </summary>
  Public Shared Sub ShowHelp(pParent As Control, pHelpCategory As HelpFilesHelper.HelpCategories)
    Call ShowHelp(pParent, HelpFilesHelper.Instance(pHelpCategory), HelpFilesHelper.Instance.HelpSection(pHelpCategory))
  End Sub

  Public Shared Sub ShowHelp(pParent As Control, pHelpFileName As String, Optional pKeyWord As String = "")
    ' The path is the application folder, then HelpFiles\, the current Languagecode and the file
    ' name; for example, C:\App, "nb" and "main.chm" give C:\App\HelpFiles\nb\main.chm.
    ShowHelp(pParent, New IO.FileInfo(EnsureBackslash(My.Application.Info.DirectoryPath) & HELPFILE & Languagecode & "\" & pHelpFileName), pKeyWord)
  End Sub

  Public Shared Sub ShowHelp(pParent As Control, pHelpFile As IO.FileInfo, Optional pKeyWord As String = "")
    Dim helpFile As String = String.Empty
    Try
      helpFile = pHelpFile.FullName
      ' A missing file is skipped without any message, and an empty keyword opens the file without
      ' a topic.
      If My.Computer.FileSystem.FileExists(helpFile) Then
        If Not String.IsNullOrEmpty(pKeyWord) Then
          Call Help.ShowHelp(pParent, helpFile, pKeyWord)
        Else
          Call Help.ShowHelp(pParent, helpFile)
        End If
      End If
    Catch ex As Exception
      Throw
    End Try
  End Sub

#End Region

End Class
