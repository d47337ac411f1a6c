' Provides a drop-down toolbar button whose menu switches between letter, e-mail and SMS, and
' remembers the last pick in the current user's registry. When the button is attached to a bar
' manager outside the designer, it builds the three menu entries and reads the saved choice. Every
' change to CurrentChoice goes through OnCurrentChoiceChanged, which swaps the icons, rebuilds the
' hint and writes the choice back unless it came from the registry itself. Menu captions and the
' hint both put the optional PopupMenuItemText before the localized glossary word.
Imports DevExpress.XtraBars
Imports CommonResources = TorriTix.Common.Resources.CommonResources
Namespace Controls
    ''' <summary>
    ''' Drop-down bar button that picks letter, e-mail or SMS. Icon and tooltip follow the choice,
    ''' and the choice is kept per user under HKCU\Software\TorriTix\Clinic.
    ''' </summary>
    Public Class TorriTixCommunicationTypeBarButtonItem
        Inherits BarButtonItem

#Region "Declarations"
        Public Event CurrentChoiceChanged As EventHandler
        Public Event PopupMenuItemTextChanged As EventHandler
        Public Event RegistryKeyChanged As EventHandler
        Friend WithEvents _
            m_PopupMenu As PopupMenu, _
            m_LetterBarItem As BarItem, _
            m_MailBarItem As BarItem, _
            m_SmsBarItem As BarItem
        ''' <summary>
        ''' Starts at the enum's default value until GetChoiceFromRegistry or a menu click assigns
        ''' it.
        ''' </summary>
        Private m_CurrentChoice As DevTypes.CommunicationType
        ''' <summary>
        ''' Set only while GetChoiceFromRegistry assigns CurrentChoice, so that reading a value does
        ''' not immediately write it back.
        ''' </summary>
        Private m_ChoiceReadFromRegistry As Boolean = False
        ''' <summary>
        ''' Captured once at construction; while True, caption and hint updates are skipped.
        ''' </summary>
        Private m_DesignMode As Boolean = False
        ''' <summary>
        ''' Used both as the designer default for RegistryKey and as the value name whenever
        ''' RegistryKey is empty or Nothing.
        ''' </summary>
        Private Const cDefaultChoiceRegistryKey As String = "DefaultCommunicationTypeChoice"
        Private Const cLetterGlossaryResKey As String = "Letter"
        Private Const cEmailGlossaryResKey As String = "Email"
        Private Const cSmsGlossaryResKey As String = "Sms"
        Private m_PopupMenuItemText As String
#End Region
        Public Sub New()
            MyBase.ButtonStyle = BarButtonStyle.DropDown
            MyBase.Glyph = My.Resources.Printer_16x16_Image
            MyBase.LargeGlyph = My.Resources.Printer_32x32_Image
            ' Design-time detection uses the license manager because Site is not yet available
            ' inside the constructor.
            m_DesignMode = (ComponentModel.LicenseManager.UsageMode = ComponentModel.LicenseUsageMode.Designtime)
        End Sub

#Region "Properties"
        <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <ComponentModel.Browsable(False)> _
        Public Property CurrentChoice() As DevTypes.CommunicationType
            Get
                Return m_CurrentChoice
            End Get
            Set(ByVal Value As DevTypes.CommunicationType)
                ' The side effects (icons, hint, registry write, event) run only on a real change,
                ' so assigning the current value again does nothing.
                If m_CurrentChoice <> Value Then
                    m_CurrentChoice = Value
                    OnCurrentChoiceChanged()
                End If
            End Set
        End Property

        <ComponentModel.Description("Registry key under which the users default choice (Letter, email or SMS) will be stored. Change to something unique if this control should have its own default choice.")> _
        <ComponentModel.DefaultValue(GetType(String), cDefaultChoiceRegistryKey)> _
        <ComponentModel.Category("TorriTix")> _
        <ComponentModel.Browsable(True)> _
        Public Property RegistryKey() As String
            Get
                Return m_RegistryKey
            End Get
            Set(ByVal Value As String)
                ' VB string comparison treats Nothing and "" as equal, so changing from an unset
                ' key to an empty one does not trigger a registry reload.
                If m_RegistryKey <> Value Then
                    m_RegistryKey = Value
                    ' Changing the key re-reads the stored choice under the new value name at
                    ' once.
                    OnRegistryKeyChanged()
                End If
            End Set
        End Property
        <ComponentModel.DefaultValue(GetType(String), ""), ComponentModel.Category("TorriTix"), ComponentModel.Browsable(True), ComponentModel.Description("Text to insert for {0} in {0} letter, {0} email and {0} SMS")> _
        Public Property PopupMenuItemText() As String
            Get
                Return m_PopupMenuItemText
            End Get
            Set(ByVal Value As String)
                If m_PopupMenuItemText <> Value Then
                    m_PopupMenuItemText = Value
                    OnPoupMenuItemTextChanged()
                End If
            End Set
        End Property
#End Region

#Region "Initialization"
        Private Sub InitializePopupMenu()
            ' Without a bar manager there is nowhere to host the popup, so the menu and its items
            ' stay Nothing.
            If Manager IsNot Nothing Then
                m_PopupMenu = New PopupMenu(Manager)
                DropDownControl = m_PopupMenu
                m_LetterBarItem = New BarButtonItem
                m_MailBarItem = New BarButtonItem
                m_SmsBarItem = New BarButtonItem
                ' Link order fixes the menu order: letter, e-mail, SMS.
                m_PopupMenu.LinksPersistInfo.AddRange( _
                    New LinkPersistInfo() _
                        {New LinkPersistInfo(m_LetterBarItem), _
                        New LinkPersistInfo(m_MailBarItem), _
                        New LinkPersistInfo(m_SmsBarItem)})
                InitializeItem(m_LetterBarItem, CommonResources.GlossaryRes.GetString(cLetterGlossaryResKey), My.Resources.Printer_16x16_Image, My.Resources.Printer_32x32_Image)
                InitializeItem(m_MailBarItem, CommonResources.GlossaryRes.GetString(cEmailGlossaryResKey), My.Resources.Email_16x16_Image, My.Resources.Email_32x32_Image)
                InitializeItem(m_SmsBarItem, CommonResources.GlossaryRes.GetString(cSmsGlossaryResKey), My.Resources.Mobile_Phone_16x16_Image, My.Resources.Mobile_Phone_32x32_Image)
            End If
        End Sub
        Private Sub InitializeItem(ByVal pItem As BarButtonItem, ByVal pLocalizedText As String, ByVal pGlyph As Image, ByVal pLargeGlyph As Image)
            pItem.Glyph = pGlyph
            pItem.LargeGlyph = pLargeGlyph
            ' Example: with PopupMenuItemText "Send" and a glossary word "Letter", the caption
            ' becomes "Send Letter"; with empty text it is just "Letter".
            If m_PopupMenuItemText = String.Empty Then
                pItem.Caption = pLocalizedText
            Else
                pItem.Caption = m_PopupMenuItemText + " " + pLocalizedText
            End If
        End Sub
        ''' <summary>
        ''' Same caption rule as InitializeItem, without touching the glyphs, for when only
        ''' PopupMenuItemText changes.
        ''' </summary>
        Private Sub ChangeTextForItem(ByVal pItem As BarButtonItem, ByVal pLocalizedText As String)
            If m_PopupMenuItemText = String.Empty Then
                pItem.Caption = pLocalizedText
            Else
                pItem.Caption = m_PopupMenuItemText + " " + pLocalizedText
            End If
        End Sub
#End Region

#Region "Registry"
        Private Sub GetChoiceFromRegistry()
            Try
                Dim lKey As String
                lKey = m_RegistryKey
                ' Nothing also compares equal to String.Empty here, so an unset RegistryKey falls
                ' back to the default value name.
                If lKey = String.Empty Then
                    lKey = cDefaultChoiceRegistryKey
                End If
                Dim lRegistryKey As Microsoft.Win32.RegistryKey
                Dim lValue As String

                ' Opened read-only; a missing subkey leaves lValue at the letter glossary key, as
                ' does a missing value name through GetValue's default.
                lRegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey("Software\TorriTix\Clinic", False)
                lValue = cLetterGlossaryResKey
                If lRegistryKey IsNot Nothing Then
                    lValue = CStr(lRegistryKey.GetValue(lKey, cLetterGlossaryResKey))
                    lRegistryKey.Close()
                End If
                m_ChoiceReadFromRegistry = True
                ' The stored string is parsed as an enum member name; if parsing throws, the flag
                ' is still True, so the Unknown set in the Catch is not written back.
                CurrentChoice = CType([Enum].Parse(GetType(DevTypes.CommunicationType), lValue), DevTypes.CommunicationType)
                m_ChoiceReadFromRegistry = False
            Catch ex As Exception
                ' If the failure happened before the flag was set, as when opening the key throws,
                ' this Unknown is saved through OnCurrentChoiceChanged.
                CurrentChoice = DevTypes.CommunicationType.Unknown
                m_ChoiceReadFromRegistry = False
            End Try
        End Sub

        Private Sub SaveChoiceToRegistry()
            Try
                Dim lKey As String
                lKey = m_RegistryKey
                If lKey = String.Empty Then
                    lKey = cDefaultChoiceRegistryKey
                End If

                Dim lRegistryKey As Microsoft.Win32.RegistryKey
                ' CreateSubKey opens the subkey or creates it, so the first save works even when
                ' nothing has been stored yet.
                lRegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\TorriTix\Clinic")
                ' The enum name is stored as text, the same form GetChoiceFromRegistry parses
                ' back.
                lRegistryKey.SetValue(lKey, m_CurrentChoice.ToString, Microsoft.Win32.RegistryValueKind.String)
                lRegistryKey.Close()
            Catch ex As Exception
                ' ignore
            End Try
        End Sub
#End Region

#Region "Event handlers"
        Protected Sub OnCurrentChoiceChanged()
            ' change glyphs
            Select Case CurrentChoice
                Case DevTypes.CommunicationType.Unknown
                    MyBase.Glyph = My.Resources.Printer_16x16_Image
                    MyBase.LargeGlyph = My.Resources.Printer_32x32_Image
                Case DevTypes.CommunicationType.Email
                    MyBase.Glyph = My.Resources.Email_16x16_Image
                    MyBase.LargeGlyph = My.Resources.Email_32x32_Image
                Case DevTypes.CommunicationType.Sms
                    MyBase.Glyph = My.Resources.Mobile_Phone_16x16_Image
                    MyBase.LargeGlyph = My.Resources.Mobile_Phone_32x32_Image
            End Select
            SetToolTip()
            ' Skipped during a registry read; every other change, menu clicks included, persists
            ' immediately.
            If Not m_ChoiceReadFromRegistry Then
                SaveChoiceToRegistry()
            End If
            RaiseEvent CurrentChoiceChanged(Me, EventArgs.Empty)
        End Sub

        Protected Sub OnPoupMenuItemTextChanged()
            ' The bar items exist only after InitializePopupMenu has run, and that method is
            ' skipped in the designer.
            If Not m_DesignMode Then
                ChangeTextForItem(m_LetterBarItem, CommonResources.GlossaryRes.GetString(cLetterGlossaryResKey))
                ChangeTextForItem(m_MailBarItem, CommonResources.GlossaryRes.GetString(cEmailGlossaryResKey))
                ChangeTextForItem(m_SmsBarItem, CommonResources.GlossaryRes.GetString(cSmsGlossaryResKey))
                SetToolTip()
                RaiseEvent PopupMenuItemTextChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Sub OnRegistryKeyChanged()
            ' Update the CurrentChoice from registry.
            GetChoiceFromRegistry()
            RaiseEvent RegistryKeyChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' The hint names the current choice, prefixed by PopupMenuItemText when it is set.
        ''' </summary>
        Protected Sub SetToolTip()
            If Not m_DesignMode Then
                Dim lText As String = String.Empty
                Select Case m_CurrentChoice
                    Case DevTypes.CommunicationType.Unknown
                        lText = CommonResources.GlossaryRes.GetString(cLetterGlossaryResKey)
                        ' Letter and e-mail words are lower-cased so they read naturally after the
                        ' prefix, while the SMS word keeps its casing: "Send" with an e-mail word
                        ' "E-mail" gives "Send e-mail".
                        lText = lText.ToLower
                    Case DevTypes.CommunicationType.Email
                        lText = CommonResources.GlossaryRes.GetString(cEmailGlossaryResKey)
                        lText = lText.ToLower
                    Case DevTypes.CommunicationType.Sms
                        lText = CommonResources.GlossaryRes.GetString(cSmsGlossaryResKey)
                End Select
                ' With an empty prefix the hint is the glossary word alone; a choice outside the
                ' three cases leaves the hint as just the prefix and a space.
                If m_PopupMenuItemText <> String.Empty Then
                    lText = m_PopupMenuItemText + " " + lText
                End If
                MyBase.Hint = lText
            End If
        End Sub

        Private Sub LetterBarItem_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) _
            Handles m_LetterBarItem.ItemClick
            ' The letter entry maps to Unknown, which the glyph and hint code treat as a letter.
            CurrentChoice = DevTypes.CommunicationType.Unknown
            ' After switching, the button's own click is raised through its first link, so one
            ' menu pick both selects and runs the action; this needs the item to have at least one
            ' link.
            MyBase.OnClick(MyBase.Links(0))
        End Sub

        Private Sub MailBarItem_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) _
            Handles m_MailBarItem.ItemClick
            CurrentChoice = DevTypes.CommunicationType.Email
            MyBase.OnClick(MyBase.Links(0))
        End Sub

        Private Sub SmsBarItem_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) _
            Handles m_SmsBarItem.ItemClick
            CurrentChoice = DevTypes.CommunicationType.Sms
            MyBase.OnClick(MyBase.Links(0))
        End Sub
#End Region

        Protected Overrides Sub OnManagerChanged()
            MyBase.OnManagerChanged()
            ' True when there is no site or the site is not in design mode, so runtime instances
            ' build the menu and load the saved choice, and designer instances do not.
            If MyBase.Site Is Nothing OrElse (MyBase.Site IsNot Nothing AndAlso Not MyBase.Site.DesignMode) Then
                ' The menu is built before the registry read so the hint and items exist when
                ' OnCurrentChoiceChanged runs.
                InitializePopupMenu()
                GetChoiceFromRegistry()
            End If
        End Sub

#Region " Component Designer generated code "
        Private components As System.ComponentModel.IContainer
        ''' <summary>
        ''' Starts as Nothing, which the registry methods treat the same as an empty key.
        ''' </summary>
        Dim m_RegistryKey As String
        Private Sub InitializeComponent()
        End Sub
#End Region

    End Class

End Namespace
