' Contract for the object that manages MDI child forms for the main window. It opens forms as
' children or as dialogs, either from an instance or from a Type. Those opens can be
' single-instance and can go through an access-rights check. It drives open forms by Type to
' requery, set values, go to a record, save and close. It also covers login, logout and auto
' logout, shutting down forms and the application, drawing suspension, and a main timer with
' web-service activity events. Finally it loads DevExpress XtraReport instances either from a
' parameter object or from a report kind, name and language.
Imports TorriTix.Common.Bll.Msg
Imports TorriTix.CommonRes
Imports TorriTix.Classes
Imports TorriTix.Common.Forms
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports TorriTix.Security

Public Interface iMDIParentHandler

#Region " Get form instance "

    Function GetInstance() As iMDIParentHandler

#End Region

#Region " Open mdi form "

    ''' <summary>
    ''' This Sub overload takes an already built form. The Function overload further down takes a
    ''' Type, returns the form and adds pShowWaitForm. pSingleInstance defaults to True in both.
    ''' </summary>
    Sub OpenMdiChildInMain(ByVal pForm As Form, Optional ByVal pOwner As IWin32Window = Nothing, Optional ByVal pAllowUserCustomization As Boolean = True, Optional ByVal pSingleInstance As Boolean = True)

    Sub PreloadMdiChildInMain(ByVal pFormType As Type, Optional ByVal HideOnClose As Boolean = False)

    Sub ExecuteAutoLogout()

#End Region

#Region " Login / Logout"

    Sub LogOut(Optional ByVal SaveSettings As Boolean = True)

    Sub SetAgriaAnswerCheckInterval(ByVal pCheckIntervalInMinutes As Integer)

#End Region

#Region " Redraw "

    Sub ResumeDrawing(ByVal target As Control)

    Sub SuspendDrawing(ByVal target As Control)

#End Region

#Region " Login "

    Function Login(Optional ByVal PromptForMultipleAccountClientSelection As Boolean = False) As DialogResult

#End Region

#Region " Shutdown appplication "

    Function ShutdownOpenForms() As Boolean

    Function ShutdownApplication() As Boolean

#End Region

    Function OpenMdiChildInMain(ByVal pFormType As Type, Optional ByVal pOwner As IWin32Window = Nothing, Optional ByVal pAllowUserCustomization As Boolean = True, Optional ByVal pSingleInstance As Boolean = True, Optional ByVal pShowWaitForm As Boolean = True) As Form

    ''' <summary>
    ''' The dialog overloads mirror the child overloads. They add pSkipAuthorization, which defaults
    ''' to False, and return a DialogResult rather than the form.
    ''' </summary>
    Function OpenMdiDialogInMain(ByVal pFormType As Type, Optional ByVal pOwner As IWin32Window = Nothing, Optional ByVal pAllowUserCustomization As Boolean = True, Optional ByVal pSkipAuthorization As Boolean = False, Optional ByVal pSingleInstance As Boolean = True) As DialogResult

    Function OpenMdiDialogInMain(ByVal pForm As Form, Optional ByVal pOwner As IWin32Window = Nothing, Optional ByVal pAllowUserCustomization As Boolean = True, Optional ByVal pSkipAuthorization As Boolean = False, Optional ByVal pSingleInstance As Boolean = True) As DialogResult

    Function ShutDownAndSaveForm(ByVal pForm As Form) As Boolean

    ''' <summary>
    ''' The result type is the FormAccessEnum of the Authorization type imported from
    ''' TorriTix.Security.
    ''' </summary>
    Function CheckUserAccessRightsToFormAndShowAccordingly(ByVal pForm As Form, ByVal pOwner As IWin32Window, Optional ByVal pAllowUserCustomization As Boolean = True) As Authorization.FormAccessEnum

    Function GetOpenInstanceOfMdiChild(ByVal pForm As Type) As Form

    ''' <summary>
    ''' The second overload adds a Parameters object. Both overloads default HideOnClose to False.
    ''' </summary>
    Function OpenSingleInstance(ByVal pForm As Type, Optional ByVal HideOnClose As Boolean = False) As Form

    Function OpenSingleInstance(ByVal pForm As Type, ByVal Parameters As Object, Optional ByVal HideOnClose As Boolean = False) As Form

    Function GetFormInstance(ByVal pForm As Type) As Form

#Region " Requery "

    ''' <summary>
    ''' Requery, SetFormValue, CloseForm, GotoRec and SaveRec address a form by its Type rather than
    ''' by an instance, so callers need no reference to the open form.
    ''' </summary>
    Sub Requery(ByVal pForm As Type)

#End Region

#Region " Set form value "

    ''' <summary>
    ''' pValues is ByRef, so an implementation may replace the array the caller passed in. pSetValue
    ''' defaults to True.
    ''' </summary>
    Sub SetFormValue(ByVal pForm As Type, ByRef pValues As Object(), Optional ByVal pSetValue As Boolean = True)

#End Region

#Region " Close form "

    Sub CloseForm(ByVal pForm As Type)

#End Region

#Region " Goto record "

    ''' <summary>
    ''' pId is a Long here, while the record IDs in iMDIParent are Integer.
    ''' </summary>
    Sub GotoRec(ByVal pForm As Type, ByVal pId As Long)

#End Region

#Region " Save "

    Sub SaveRec(ByVal pForm As Type)

#End Region

#Region " Force Reset Dialog "

    Sub ForceResetDialog(ByVal sender As Object)

#End Region

    Sub RequeryJournal()

#Region " Messenger and TextCast "

    Event ShowWebServiceActivity(ByVal pText As String)

    Event HideWebServiceActivity()

    ''' <summary>
    ''' The interval is in minutes, the same unit SetAgriaAnswerCheckInterval uses.
    ''' </summary>
    Sub StartMainTimer(ByVal pIntervalInMinutes As Integer)

    Sub StopMainTimer()

#End Region

#Region " DevExpress reports "

    ''' <summary>
    ''' PrintReport takes a single parameter object. The GetReport overloads add a design-mode flag,
    ''' a sub-report flag and, in the last overload, a language code.
    ''' </summary>
    Function PrintReport(ByVal pPrintReportParameter As PrintReportParameter) As XtraReport

    ''' <summary>
    ''' pReportLayoutId is ByRef in every GetReport overload, so each can hand the layout ID back to
    ''' the caller.
    ''' </summary>
    Function GetReport(ByVal pPrintReportParameter As PrintReportParameter, ByVal pForDesign As Boolean, ByVal pIsSubReport As Boolean, ByRef pReportLayoutId As Integer) As XtraReport

    Function GetReport(ByVal pReport As DevTypes.TorriTixReport, ByVal pReportName As String, ByVal pForDesign As Boolean, ByVal pIsSubReport As Boolean, ByRef pReportLayoutId As Integer, ByVal pReportParameter As ReportParameter) As XtraReport

    ''' <summary>
    ''' This matches the previous overload with pLanguageCode added before the ByRef layout ID.
    ''' </summary>
    Function GetReport(ByVal pReport As DevTypes.TorriTixReport, ByVal pReportName As String, ByVal pForDesign As Boolean, ByVal pIsSubReport As Boolean, ByVal pLanguageCode As String, ByRef pReportLayoutId As Integer, ByVal pReportParameter As ReportParameter) As XtraReport

#End Region

End Interface
