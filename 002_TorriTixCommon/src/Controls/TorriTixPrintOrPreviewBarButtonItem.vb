' Drop-down bar button that lets the user pick Print or Preview, remembers the last pick per user
' in the registry, and shows it in the button's glyph and hint. Once a bar manager is attached
' outside the designer, OnManagerChanged builds a two-item popup menu and loads the stored choice.
' Picking a menu item sets CurrentChoice. Its change handler swaps the glyph, rewrites the hint,
' saves the value unless it is being loaded, and raises CurrentChoiceChanged. The item then fires
' its own click. Callers read OpenReportType to learn which action to run.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Design

Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Data
Imports DevExpress.LookAndFeel

Imports Microsoft.Win32

Imports TorriTix.Common.Resources.CommonResources

Namespace Controls

    '''-----------------------------------------------------------------------------
    ''' <summary>
    ''' Button/dropdown item for use in BarManager with which you can choose between
    ''' Print or Preview.
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''-----------------------------------------------------------------------------
    Public Class TorriTixPrintOrPreviewBarButtonItem
        Inherits BarButtonItem

        '#Region "Events"

        Public Event CurrentChoiceChanged As EventHandler
        Public Event PopupMenuItemTextChanged As EventHandler
        Public Event RegistryKeyChanged As EventHandler

        '#End Region '"Events"

        '#Region "Items"
        Protected WithEvents m_PopupMenu As PopupMenu
        ''' <summary>
        ''' Created in InitializePopupMenu only when a manager exists; the Handles clauses on the
        ''' click handlers attach through these WithEvents fields.
        ''' </summary>
        Friend WithEvents m_PreviewBarItem As BarItem
        Friend WithEvents m_PrintBarItem As BarItem

        '#End Region '"Items"

        '#Region "Properties"

        Private m_CurrentChoice As PrintOrPreview
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <System.ComponentModel.Browsable(False)> _
        Public Property CurrentChoice() As PrintOrPreview
            Get
                Return m_CurrentChoice
            End Get
            Set(ByVal Value As PrintOrPreview)
                ' Only a real change triggers side effects, so assigning the same value neither
                ' saves to the registry nor raises the event; the field starts as Print, the first
                ' enum member.
                If m_CurrentChoice <> Value Then
                    m_CurrentChoice = Value
                    OnCurrentChoiceChanged()
                End If
            End Set
        End Property

        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property OpenReportType() As DevTypes.OpenReportType
            Get
                ' Maps the enum one to one: Print gives Print, any other value gives Preview.
                Dim lOpenReportType As DevTypes.OpenReportType = DevTypes.OpenReportType.Print
                If Me.CurrentChoice = PrintOrPreview.Print Then
                    lOpenReportType = DevTypes.OpenReportType.Print
                Else
                    lOpenReportType = DevTypes.OpenReportType.Preview
                End If
                Return lOpenReportType
            End Get
        End Property

        ''' <summary>
        ''' Set only around assigning a value loaded from the registry, so OnCurrentChoiceChanged
        ''' does not write that value straight back.
        ''' </summary>
        Private m_ChoiceReadFromRegistry As Boolean = False
        ''' <summary>
        ''' Computed once in the constructor; while true, caption and hint updates are skipped.
        ''' </summary>
        Private m_DesignMode As Boolean = False

        ''' <summary>
        ''' Value name used whenever RegistryKey is empty, so all items left at the default share
        ''' one remembered choice.
        ''' </summary>
        Private Const cDefaultChoiceRegistryKey As String = "DefaultPrintChoice"

        Private m_RegistryKey As String
        <Category("TorriTix"), _
        Description("Registry key under which the users default choice (Print or Preview) will be stored. " & _
                    "Change to something unique if this control should have its own default choice."), _
        Browsable(True), _
        DefaultValue(GetType(String), cDefaultChoiceRegistryKey)> _
        Public Property RegistryKey() As String
            Get
                Return m_RegistryKey
            End Get
            Set(ByVal Value As String)
                ' A new name reloads the choice stored under that name instead of keeping the
                ' current one.
                If m_RegistryKey <> Value Then
                    m_RegistryKey = Value
                    OnRegistryKeyChanged()
                End If
            End Set
        End Property

        Private m_PopupMenuItemText As String
        <Category("TorriTix"), _
        Description("Text to insert for {0} in Print {0} and Preview {0}..."), _
        Browsable(True), _
        DefaultValue(GetType(String), "")> _
        Public Property PopupMenuItemText() As String
            Get
                Return m_PopupMenuItemText
            End Get
            Set(ByVal Value As String)
                ' Changing the text rebuilds both menu captions and the hint.
                If m_PopupMenuItemText <> Value Then
                    m_PopupMenuItemText = Value
                    OnPoupMenuItemTextChanged()
                End If
            End Set
        End Property

        '#End Region '"Properties"

        Private components As System.ComponentModel.IContainer

        Public Sub New()
            ButtonStyle = BarButtonStyle.DropDown
            Me.Glyph = My.Resources.previewIcon
            ' UsageMode reports Designtime while a designer hosts the component.
            m_DesignMode = System.ComponentModel.LicenseManager.UsageMode = System.ComponentModel.LicenseUsageMode.Designtime
        End Sub

        ''' <summary>
        ''' Needs Manager because the PopupMenu is created on it; without one nothing is built and
        ''' the item stays a drop-down with no menu.
        ''' </summary>
        Private Sub InitializePopupMenu()
            If Me.Manager IsNot Nothing Then
                '//Create the popup menu and its items.
                m_PopupMenu = New PopupMenu(Me.Manager)
                Me.DropDownControl = m_PopupMenu
                m_PreviewBarItem = New BarButtonItem()
                m_PrintBarItem = New BarButtonItem()
                '//Assigning the items to the popup menu.
                m_PopupMenu.LinksPersistInfo.AddRange(New LinkPersistInfo() {New LinkPersistInfo(m_PreviewBarItem) _
                                                            , New LinkPersistInfo(m_PrintBarItem) _
                                                            })
                'preview bar item
                Dim lPreviewCaption As String = GlossaryRes.GetString("Preview")
                m_PreviewBarItem.Glyph = My.Resources.previewIcon
                ' If the resources return Preview and Print and the text is Invoice, the captions
                ' become Preview Invoice... and Print Invoice; with no text, Preview gets the
                ' ellipsis alone.
                If m_PopupMenuItemText = String.Empty Then
                    m_PreviewBarItem.Caption = lPreviewCaption & "..."
                Else
                    m_PreviewBarItem.Caption = lPreviewCaption & " " & m_PopupMenuItemText & "..."
                End If

                'print bar item
                Dim lPrintCaption As String = GlossaryRes.GetString("Print")
                m_PrintBarItem.Glyph = My.Resources.printIcon
                m_PrintBarItem.Caption = lPrintCaption & " " & m_PopupMenuItemText
            End If
        End Sub

        ''' <summary>
        ''' Reads the stored choice as text from the per-user subkey and parses it into
        ''' PrintOrPreview; a missing subkey or value yields Preview.
        ''' </summary>
        Private Sub GetChoiceFromRegistry()
            '//Open registry in HKCU\Software\TorriTix\Clinic and get RegistryKey value
            Try
                Dim lKeyName As String = m_RegistryKey
                If lKeyName = String.Empty Then lKeyName = cDefaultChoiceRegistryKey
                Dim regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey("Software\TorriTix\Clinic", False)
                Dim value As String = "Preview"
                If Not regKey Is Nothing Then
                    value = CStr(regKey.GetValue(lKeyName, "Preview"))
                    regKey.Close()
                End If
                '//convert to enum-value
                m_ChoiceReadFromRegistry = True
                ' Enum.Parse is case-sensitive here, so a stored value such as print in lowercase
                ' throws and ends in the Catch.
                Me.CurrentChoice = CType([Enum].Parse(GetType(PrintOrPreview), value), PrintOrPreview)
                m_ChoiceReadFromRegistry = False
            Catch ex As Exception
                '//set current choice to Preview
                Me.CurrentChoice = PrintOrPreview.Preview
                ' If parsing threw, the flag was still true during the fallback assignment, so
                ' Preview is not saved; if opening the key threw, the flag was false and Preview
                ' is saved.
                m_ChoiceReadFromRegistry = False
            End Try
        End Sub

        ''' <summary>
        ''' Writes the enum name as a string value, creating the subkey if needed; any registry
        ''' error is swallowed so it never reaches the caller.
        ''' </summary>
        Private Sub SaveChoiceToRegistry()
            '/save user's current choice in registry
            Try
                Dim lKeyName As String = m_RegistryKey
                If lKeyName = String.Empty Then lKeyName = cDefaultChoiceRegistryKey
                Dim regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\TorriTix\Clinic")
                regKey.SetValue(lKeyName, Me.m_CurrentChoice.ToString, RegistryValueKind.String)
                regKey.Close()
            Catch ex As Exception
            End Try
        End Sub

        Protected Sub OnCurrentChoiceChanged()
            ' IIf evaluates both resource images before choosing, and its Object result is cast
            ' back to Image.
            Me.Glyph = CType(IIf(m_CurrentChoice = PrintOrPreview.Preview, My.Resources.previewIcon, My.Resources.printIcon), Image)
            Me.SetToolTip()

            If Not m_ChoiceReadFromRegistry Then Me.SaveChoiceToRegistry()
            RaiseEvent CurrentChoiceChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Repeats the caption logic of InitializePopupMenu so that later text changes update the
        ''' existing menu items.
        ''' </summary>
        Protected Sub OnPoupMenuItemTextChanged()
            If Not m_DesignMode Then
                Dim lPreviewCaption As String = GlossaryRes.GetString("Preview")
                If Me.m_PopupMenuItemText = String.Empty Then
                    m_PreviewBarItem.Caption = lPreviewCaption & "..."
                Else
                    m_PreviewBarItem.Caption = lPreviewCaption & " " & m_PopupMenuItemText & "..."
                End If
                Dim lPrintCaption As String = GlossaryRes.GetString("Print")
                m_PrintBarItem.Caption = lPrintCaption & " " & m_PopupMenuItemText
                Me.SetToolTip()
                RaiseEvent PopupMenuItemTextChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Sub OnRegistryKeyChanged()
            Me.GetChoiceFromRegistry()
            RaiseEvent RegistryKeyChanged(Me, EventArgs.Empty)
        End Sub

        Protected Sub SetToolTip()
            If Not m_DesignMode Then
                'preview
                Dim lText As String = String.Empty
                ' The hint is the glossary word for the current choice plus the extra text; for
                ' example, Print with the text Report gives Print Report.
                If m_CurrentChoice = PrintOrPreview.Preview Then
                    lText = GlossaryRes.GetString("Preview")
                ElseIf m_CurrentChoice = PrintOrPreview.Print Then
                    lText = GlossaryRes.GetString("Print")
                End If
                If m_PopupMenuItemText <> String.Empty Then
                    lText &= " " & m_PopupMenuItemText
                End If
                Me.Hint = lText
            End If
        End Sub

        Enum PrintOrPreview
            Print
            Preview
        End Enum

#Region "Item Events"

        Private Sub PreviewBarItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles m_PreviewBarItem.ItemClick
            Me.CurrentChoice = PrintOrPreview.Preview
            ' The choice is set first, so handlers of this item's click, raised through its first
            ' link, already see the new CurrentChoice and OpenReportType.
            MyBase.OnClick(Me.Links(0))
        End Sub

        Private Sub PrintBarItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles m_PrintBarItem.ItemClick
            Me.CurrentChoice = PrintOrPreview.Print
            MyBase.OnClick(Me.Links(0))
        End Sub

#End Region

        Protected Overrides Sub OnManagerChanged()
            MyBase.OnManagerChanged()
            ' Runs on every manager change: the menu is built and the choice loaded unless the
            ' item is sited in a designer.
            If Me.Site Is Nothing OrElse (Me.Site IsNot Nothing AndAlso Not (Me.Site.DesignMode)) Then
                '//only when this item is not being used at design time
                InitializePopupMenu()
                GetChoiceFromRegistry()
            End If
        End Sub

        Private Sub InitializeComponent()
        End Sub


    End Class

End Namespace
