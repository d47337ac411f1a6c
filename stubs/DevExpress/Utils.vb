' Stand-in for DevExpress (Utils, LookAndFeel): enums and appearance/format holders used by the editors.
Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum EditorShowMode
        [Default]
        MouseDown
        MouseUp
        Click
        MouseDownFocused
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    ''' <summary>Format string and type an editor uses to turn its value into text.</summary>
    Public Class FormatInfo
        Public Property FormatString As String = String.Empty
        Public Property FormatType As FormatType = FormatType.None

        Public Function GetDisplayText(pValue As Object) As String
            If pValue Is Nothing OrElse IsDBNull(pValue) Then Return String.Empty
            Dim f As IFormattable = TryCast(pValue, IFormattable)
            ' FormatType is ignored: the format string applies whenever it is set and the value is
            ' IFormattable, whereas DevExpress applies it only when FormatType is not None.
            If f IsNot Nothing AndAlso FormatString <> String.Empty Then Return f.ToString(FormatString, Nothing)
            Return pValue.ToString()
        End Function
    End Class

    Public Class AppearanceOptions
        Private m_UseBackColor As Boolean
        Friend Owner As AppearanceObject
        Public Property UseBackColor As Boolean
            Get
                Return m_UseBackColor
            End Get
            Set(value As Boolean)
                m_UseBackColor = value
                Owner.OnChanged()
            End Set
        End Property
    End Class

    Public Class TextOptions
        Private m_HAlignment As HorzAlignment
        Friend Owner As AppearanceObject
        Public Property HAlignment As HorzAlignment
            Get
                Return m_HAlignment
            End Get
            Set(value As HorzAlignment)
                m_HAlignment = value
                Owner.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>Colours and text options; the control that owns it applies them on Changed.</summary>
    Public Class AppearanceObject
        Private m_BackColor As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As New TextOptions()
        Public Event Changed As EventHandler

        Public Sub New()
            Options.Owner = Me
            TextOptions.Owner = Me
        End Sub

        Public Property BackColor As Color
            Get
                Return m_BackColor
            End Get
            Set(value As Color)
                m_BackColor = value
                Options.UseBackColor = True
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property ParentLookAndFeel As UserLookAndFeel
    End Class

End Namespace
