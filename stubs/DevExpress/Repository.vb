' Stand-in for DevExpress (XtraEditors.Controls, .Mask, .Repository): editor settings, buttons, items and event arguments.

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Left
        Up
        Down
        OK
        Ellipsis
        Combo
        Delete
        Undo
        Redo
        Plus
        Minus
        SpinUp
        SpinDown
        SpinLeft
        SpinRight
        DropDown
        Clear
        Search
    End Enum

    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
    End Enum

    Public Enum ExceptionMode
        DisplayError
        ThrowException
        NoAction
        Ignore
    End Enum

    Public Class EditorButton
        Private m_Visible As Boolean = True
        Friend Owner As EditorButtonCollection

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(pKind As ButtonPredefines)
            Kind = pKind
        End Sub

        Public Property Kind As ButtonPredefines

        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(value As Boolean)
                m_Visible = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)
        Public Event Changed As EventHandler
        ''' <summary>Set while the designer initializes: its buttons replace the default one.</summary>
        Friend ReplaceDefault As Boolean

        Public Sub AddRange(pButtons As EditorButton())
            If ReplaceDefault Then Clear()
            ReplaceDefault = False
            For Each b As EditorButton In pButtons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Items of a combo box editor; AddRange takes any list, e.g. a List(Of String).</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)

        Public Sub AddRange(pItems As IEnumerable)
            For Each o As Object In pItems
                Add(o)
            Next
        End Sub
    End Class

    Public Class RadioGroupItem
        Public Sub New(pValue As Object, pDescription As String)
            Value = pValue
            Description = pDescription
        End Sub
        Public Property Value As Object
        Public Property Description As String
    End Class

    Public Class RadioGroupItemCollection
        Inherits Collection(Of RadioGroupItem)
        Public Event Changed As EventHandler

        Public Sub AddRange(pItems As RadioGroupItem())
            For Each i As RadioGroupItem In pItems
                Add(i)
            Next
        End Sub

        ''' <summary>
        ''' RemoveItem and SetItem aren't overridden, so removing or replacing an item raises no
        ''' Changed and an existing editor keeps its old items. DevExpress updates the radio group
        ''' on those changes too.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(pButton As EditorButton)
            Button = pButton
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Class InvalidValueExceptionEventArgs
        Inherits EventArgs
        Public Sub New(pErrorText As String, pValue As Object)
            ErrorText = pErrorText
            Value = pValue
        End Sub
        Public Property ExceptionMode As ExceptionMode = ExceptionMode.DisplayError
        Public Property ErrorText As String
        Public ReadOnly Property Value As Object
    End Class

    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(pValue As Object)
            Value = pValue
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = String.Empty
    End Class

    Public Enum StringId
        ColorTabCustom
        ColorTabWeb
        ColorTabSystem
    End Enum

    ''' <summary>Texts of the editors' own captions.</summary>
    Public Class Localizer
        Private Shared ReadOnly s_Active As New Localizer()

        ''' <summary>
        ''' Active is read-only and always returns this one instance, so a Localizer subclass that
        ''' overrides GetLocalizedString can't take effect. In DevExpress, Active can be assigned to
        ''' replace the editors' captions.
        ''' </summary>
        Public Shared ReadOnly Property Active As Localizer
            Get
                Return s_Active
            End Get
        End Property

        Public Overridable Function GetLocalizedString(pId As StringId) As String
            Select Case pId
                Case StringId.ColorTabCustom : Return "Custom"
                Case StringId.ColorTabWeb : Return "Web"
                Case Else : Return "System"
            End Select
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum

    Public Enum AutoCompleteType
        [Default]
        None
        Strong
        Optimistic
    End Enum

    ''' <summary>Input mask of a text editor; a RegEx mask is checked when the editor is validated.</summary>
    Public Class MaskProperties
        Public Property MaskType As MaskType = MaskType.None
        Public Property EditMask As String = String.Empty
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property AutoComplete As AutoCompleteType = AutoCompleteType.Default
        Public Property BeepOnError As Boolean
        Public Property PlaceHolder As Char = "_"c
        Public Property SaveLiteral As Boolean = True
        Public Property ShowPlaceHolders As Boolean = True

        Public Function IsMatch(pText As String) As Boolean
            ' Only RegEx masks are checked, after editing and against the whole text. The mask
            ' \d{3} accepts 123, rejects 12 and 1234, and accepts empty text while IgnoreMaskBlank
            ' holds. Every other mask type accepts any text, whereas DevExpress enforces each mask
            ' type as the user types.
            If MaskType <> MaskType.RegEx OrElse EditMask = String.Empty Then Return True
            If pText = String.Empty AndAlso IgnoreMaskBlank Then Return True
            Return Text.RegularExpressions.Regex.IsMatch(pText, "^(?:" & EditMask & ")$")
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor; an editor created for the item applies changes at once.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Friend OwnerEdit As BaseEdit
        Public Property Name As String
        Public Property AccessibleDescription As String
        Public Property AccessibleName As String

        Protected Sub OnPropertiesChanged()
            If OwnerEdit IsNot Nothing Then OwnerEdit.OnPropertiesChanged()
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private m_PasswordChar As Char = ChrW(0)
        Public ReadOnly Property Mask As New MaskProperties()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property EditFormat As New FormatInfo()
        ''' <summary>
        ''' Of this class's settings, only PasswordChar and Appearance notify the editor. NullText,
        ''' AllowNullInput, AutoHeight, Mask and the formats, if set after the editor exists, never
        ''' reach it, whereas DevExpress refreshes its editor when such properties change.
        ''' </summary>
        Public Property NullText As String = String.Empty
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoHeight As Boolean = True

        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public Property PasswordChar As Char
            Get
                Return m_PasswordChar
            End Get
            Set(value As Char)
                m_PasswordChar = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New EditorButtonCollection()
        Public Property NullValuePrompt As String = String.Empty

        Public Sub New()
            Buttons.Add(New EditorButton())
            AddHandler Buttons.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public Overrides Sub BeginInit()
            Buttons.ReplaceDefault = True
        End Sub

        Public Overrides Sub EndInit()
            Buttons.ReplaceDefault = False
            MyBase.EndInit()
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Items As New ComboBoxItemCollection()

        Public Sub New()
            Buttons(0).Kind = ButtonPredefines.Combo
        End Sub
    End Class

    ''' <summary>Combo box whose list holds the installed font families.</summary>
    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox

        Public Sub New()
            For Each f As FontFamily In FontFamily.Families
                Items.Add(f.Name)
            Next
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public Sub New()
            Buttons(0).Kind = ButtonPredefines.Combo
            DisplayFormat.FormatString = "d"
            DisplayFormat.FormatType = FormatType.DateTime
        End Sub
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit

        Public Sub New()
            Buttons.Clear()
            DisplayFormat.FormatString = "T"
            DisplayFormat.FormatType = FormatType.DateTime
        End Sub
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Public Sub New()
            Buttons(0).Kind = ButtonPredefines.Combo
        End Sub
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemButtonEdit
        Public Property ShowColorDialog As Boolean = True
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private m_AllowGrayed As Boolean
        Private m_Caption As String = "Check"
        Public Property AutoHeight As Boolean = True

        Public Property AllowGrayed As Boolean
            Get
                Return m_AllowGrayed
            End Get
            Set(value As Boolean)
                m_AllowGrayed = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return m_Caption
            End Get
            Set(value As String)
                m_Caption = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection()

        Public Sub New()
            AddHandler Items.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

End Namespace
