' Reapplies localized strings to an open Windows Forms form after the current culture changes.
' ReapplyResourcesToForm builds a ComponentResourceManager from the form's type and walks the
' control tree recursively. Each control, along with the items of grids, ribbons, layouts, bar
' managers and split panels, goes to ApplyCommonResources. That method looks up keys of the form
' "name.Property" and writes any non-empty value back by reflection. User controls switch to a
' resource manager built from their own type, and anything implementing ICustomLocalizationHandler
' is asked to refresh itself for strings the resources do not cover.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Reflection
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports System.Windows.Forms
Imports System.Drawing
Imports TorriTix.Common.Bll.Exceptions
Public Class CurrentCultureChangedHandler

  ''' <summary>
  ''' This is the entry point, and pMain is not used in the body. Caption setting runs after the
  ''' resource pass over all children and components, and the form's own custom handler runs last,
  ''' after everything beneath it has been updated.
  ''' </summary>
  Public Shared Sub ReapplyResourcesToForm(ByVal pForm As Form, ByVal pMain As IFormControl)
    Dim resources As New ComponentResourceManager(pForm.GetType)
    ReapplyResourcesToChildren(resources, pForm)
    HandleComponents(pForm, resources)
    ' A form named MainForm, compared without regard to case, gets its caption from
    ' SetCaptionInMainForm; every other form uses SetCaptionInForm.
    If StringHelper.IsEqualIgnoreCase(pForm.Name, "MainForm") = False Then
      CommonSystem.SetCaptionInForm(pForm)
    Else
      CommonSystem.SetCaptionInMainForm(pForm)
    End If

    If TypeOf pForm Is ICustomLocalizationHandler Then
      DirectCast(pForm, ICustomLocalizationHandler).HandleCurrentCultureChanged()
    End If
  End Sub

  ''' <summary>
  ''' Reads the non-public instance field called components, the container the Windows Forms
  ''' designer generates for non-visual components, and localizes what it holds. If the type has no
  ''' such field, or its value is not an IContainer, nothing happens. Among the components, only
  ''' BarManager instances and ICustomLocalizationHandler implementers are acted on.
  ''' </summary>
  Private Shared Sub HandleComponents(ByVal pParent As Object, ByVal pResources As ComponentResourceManager)
    Dim components As IContainer = Nothing
    Dim members As MemberInfo() = pParent.GetType().GetMember("components", BindingFlags.NonPublic Or BindingFlags.Instance)
    If members.Length > 0 Then
      ' GetField reads the field's current value. That value can be Nothing, which the TypeOf
      ' check below filters out.
      Dim valueFromContainer As Object = pParent.GetType().InvokeMember("components", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.GetField, Nothing, pParent, Nothing)
      If TypeOf valueFromContainer Is IContainer Then
        components = valueFromContainer
      End If
    End If
    If components IsNot Nothing Then
      For Each componentItem As Component In components.Components
        If TypeOf componentItem Is BarManager Then
          HandleBarManager(pResources, componentItem)
        End If
        If TypeOf componentItem Is ICustomLocalizationHandler Then
          DirectCast(componentItem, ICustomLocalizationHandler).HandleCurrentCultureChanged()
        End If
      Next
    End If
  End Sub

  ''' <summary>
  ''' This is a depth-first walk over the child controls. Each child's descendants are handled
  ''' before the child itself. Every non-user-control child also has its components container
  ''' checked, so nested containers are covered at any depth.
  ''' </summary>
  Private Shared Sub ReapplyResourcesToChildren(ByVal pResources As ComponentResourceManager, ByVal pParent As Control)
    For Each child As Control In pParent.Controls
      ' A user control's designer strings live in resources of its own type, not the parent's. It
      ' is therefore handed off with a fresh resource manager instead of being walked with
      ' pResources.
      If TypeOf child Is UserControl Then
        HandleUserControl(DirectCast(child, UserControl))
      Else
        ReapplyResourcesToChildren(pResources, child)
        ' A child with an empty Name has no resource key and is skipped here, though its
        ' descendants were already visited above.
        If child.Name <> String.Empty Then
          ApplyCommonResources(pResources, child, child.Name)
        End If
        If TypeOf child Is SplitContainerControl Then
          HandleSplitContainerControl(pResources, child)
        ElseIf TypeOf child Is RibbonControl Then
          HandleRibbonControl(pResources, child)
        ElseIf TypeOf child Is GridControl Then
          HandleGridControl(pResources, child)
        ElseIf TypeOf child Is SplitContainer Then
          HandleSplitContainer(pResources, child)
        ElseIf TypeOf child Is LayoutControl Then
          HandleLayoutControl(pResources, child)
        End If
        ' These editors keep their caption, text and hints on their Properties repository item,
        ' keyed as name.Properties.Caption and so on, rather than on the control itself.
        If TypeOf child Is CheckEdit OrElse TypeOf child Is LookUpEdit Then
          HandleDevExpressControlWithRepositoryItem(pResources, child)
        End If
        HandleComponents(child, pResources)
      End If
    Next
  End Sub

  ''' <summary>
  ''' The user control's own strings are stored under the $this prefix in its resources, for example
  ''' $this.Text. Its children are walked first with the same manager.
  ''' </summary>
  Private Shared Sub HandleUserControl(ByVal pUserControl As UserControl)
    Dim objResources As ComponentResourceManager = New ComponentResourceManager(pUserControl.GetType)
    ReapplyResourcesToChildren(objResources, pUserControl)
    ApplyCommonResources(objResources, pUserControl, "$this")
    HandleComponents(pUserControl, objResources)
  End Sub

  Private Shared Sub HandleDevExpressControlWithRepositoryItem(ByVal pResources As ComponentResourceManager, ByVal pControl As Control)
    Dim repositoryItem As RepositoryItem = Nothing

    If TypeOf pControl Is CheckEdit Then
      repositoryItem = DirectCast(pControl, CheckEdit).Properties
    ElseIf TypeOf pControl Is LookUpEdit Then
      repositoryItem = DirectCast(pControl, LookUpEdit).Properties
    Else
      ' ReapplyResourcesToChildren calls this method only for CheckEdit and LookUpEdit, so this
      ' branch is reached only by other callers passing other control types.
      Throw New TorriTixException("HandleDevExpressControlWithRepositoryItem doesn't implement " & pControl.GetType.Name)
    End If

    If repositoryItem IsNot Nothing Then
      ApplyStringPropertyIfExists(pResources, repositoryItem, pControl.Name & ".Properties", "Caption")
      ApplyStringPropertyIfExists(pResources, repositoryItem, pControl.Name & ".Properties", "Text")
      ApplyStringPropertyIfExists(pResources, repositoryItem, pControl.Name & ".Properties", "Hint")
      ApplyStringPropertyIfExists(pResources, repositoryItem, pControl.Name & ".Properties", "ToolTip")
    End If
  End Sub

#Region "Handlers"

  ''' <summary>
  ''' Bar items are keyed by Name, while whole bars are keyed by BarName.
  ''' </summary>
  Private Shared Sub HandleBarManager(ByVal pResources As ComponentResourceManager, ByVal pBarManager As BarManager)
    For Each item As BarItem In pBarManager.Items
      ApplyCommonResources(pResources, item, item.Name)
    Next
    For Each item As Bar In pBarManager.Bars
      ApplyCommonResources(pResources, item, item.BarName)
    Next
  End Sub

  ''' <summary>
  ''' Panel keys are built from the container's name plus .Panel1 or .Panel2, for example
  ''' splitMain.Panel1.Text.
  ''' </summary>
  Private Shared Sub HandleSplitContainerControl(ByVal pResources As ComponentResourceManager, ByVal pSplitContainerControl As SplitContainerControl)
    ApplyCommonResources(pResources, pSplitContainerControl.Panel1, pSplitContainerControl.Name & ".Panel1")
    ApplyCommonResources(pResources, pSplitContainerControl.Panel2, pSplitContainerControl.Name & ".Panel2")
  End Sub

  ''' <summary>
  ''' Covers the ribbon's bar items, each page and its groups, and its repository items.
  ''' </summary>
  Private Shared Sub HandleRibbonControl(ByVal pResources As ComponentResourceManager, ByVal pRibbonControl As RibbonControl)
    For Each item As BarItem In pRibbonControl.Items
      ApplyCommonResources(pResources, item, item.Name)
    Next
    For Each page As RibbonPage In pRibbonControl.Pages
      ApplyCommonResources(pResources, page, page.Name)
      For Each group As RibbonPageGroup In page.Groups
        ApplyCommonResources(pResources, group, group.Name)
      Next
    Next
    For Each rep As RepositoryItem In pRibbonControl.RepositoryItems
      ApplyCommonResources(pResources, rep, rep.Name)
    Next
  End Sub

  ''' <summary>
  ''' Handles the top-level layout items. Groups recurse through HandleLayoutControlGroup, so nested
  ''' groups are reached at any depth, and other items are localized directly.
  ''' </summary>
  Private Shared Sub HandleLayoutControl(ByVal pResources As ComponentResourceManager, ByVal pLayoutControl As LayoutControl)
    If Not pLayoutControl.Items Is Nothing Then
      For Each item As BaseLayoutItem In pLayoutControl.Items
        If TypeOf item Is LayoutControlGroup Then
          HandleLayoutControlGroup(pResources, item)
        Else
          ApplyCommonResources(pResources, item, item.Name)
        End If
      Next
    End If
  End Sub

  Private Shared Sub HandleLayoutControlGroup(ByVal pResources As ComponentResourceManager, ByVal pLayoutControlGroup As LayoutControlGroup)
    ApplyCommonResources(pResources, pLayoutControlGroup, pLayoutControlGroup.Name)
    If Not pLayoutControlGroup.Items Is Nothing Then
      For Each item As BaseLayoutItem In pLayoutControlGroup.Items
        If TypeOf item Is LayoutControlGroup Then
          HandleLayoutControlGroup(pResources, item)
        Else
          ApplyCommonResources(pResources, item, item.Name)
        End If
      Next
    End If
  End Sub

  ''' <summary>
  ''' Each entry in ViewCollection is cast to GridView by the loop. Columns are localized before
  ''' their view.
  ''' </summary>
  Private Shared Sub HandleGridControl(ByVal pResources As ComponentResourceManager, ByVal pGridControl As GridControl)
    For Each view As GridView In pGridControl.ViewCollection
      For Each column As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
        ApplyCommonResources(pResources, column, column.Name)
      Next
      ApplyCommonResources(pResources, view, view.Name)
    Next
  End Sub

  ''' <summary>
  ''' Uses the same Panel1/Panel2 keying as the DevExpress split container, here applied to the
  ''' standard Windows Forms SplitContainer.
  ''' </summary>
  Private Shared Sub HandleSplitContainer(ByVal pResources As ComponentResourceManager, ByVal pSplitContainer As SplitContainer)
    ApplyCommonResources(pResources, pSplitContainer.Panel1, pSplitContainer.Name & ".Panel1")
    ApplyCommonResources(pResources, pSplitContainer.Panel2, pSplitContainer.Name & ".Panel2")
  End Sub

#End Region

#Region "Private helper methods"

  ''' <summary>
  ''' Tries four text-bearing property names on any object. Each lookup is independent, so an object
  ''' lacking Hint or ToolTip simply skips those. ICustomLocalizationHandler objects are then asked
  ''' to refresh whatever else they show.
  ''' </summary>
  Private Shared Sub ApplyCommonResources(ByVal pResources As ComponentResourceManager, ByVal pObject As Object, ByVal pObjectName As String)
    ApplyStringPropertyIfExists(pResources, pObject, pObjectName, "Caption")
    ApplyStringPropertyIfExists(pResources, pObject, pObjectName, "Text")
    ApplyStringPropertyIfExists(pResources, pObject, pObjectName, "Hint")
    ApplyStringPropertyIfExists(pResources, pObject, pObjectName, "ToolTip")

    If TypeOf pObject Is ICustomLocalizationHandler Then
      DirectCast(pObject, ICustomLocalizationHandler).HandleCurrentCultureChanged()
    End If
  End Sub

  ''' <summary>
  ''' Builds the key from the object name and property, so btnSave plus Text gives btnSave.Text.
  ''' GetString returns Nothing for a missing key, and a missing or empty value leaves the current
  ''' text unchanged. The property is found by public name through reflection, and nothing is
  ''' written if it is absent. Any exception, such as a property that is not of type String, is
  ''' logged and swallowed so one bad item does not stop the rest of the form being localized.
  ''' </summary>
  Private Shared Sub ApplyStringPropertyIfExists(ByVal pResources As ComponentResourceManager, ByVal pObject As Object, ByVal pObjectName As String, ByVal pPropertyName As String)
    Try
      Dim localizedText As String = pResources.GetString(pObjectName & "." & pPropertyName)
      If String.IsNullOrEmpty(localizedText) = False Then
        Dim propertyInfo As PropertyInfo = pObject.GetType().GetProperty(pPropertyName)
        If propertyInfo IsNot Nothing Then
          propertyInfo.SetValue(pObject, localizedText, Nothing)
        End If
      End If
    Catch ex As System.Exception
      ExceptionHandler.LogError(ex)
    End Try
  End Sub

#End Region

End Class
