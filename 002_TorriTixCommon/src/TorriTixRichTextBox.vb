' Rich text box that can be linked at design time to a formatting toolbar through RichTextMenuBar.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices


Public Class TorriTixRichTextBox
    Inherits System.Windows.Forms.RichTextBox

    '#Region "Properties"
    <Category("TorriTix"), _
    Browsable(True), _
    DefaultValue(GetType(TorriTixRichTextBoxMenuBar), Nothing), _
    Description("Toolbar that provides buttons for text formatting.")> _
    Public Property RichTextMenuBar() As TorriTixRichTextBoxMenuBar
        Get
            Return m_RichTextMenuBar
        End Get
        Set(ByVal Value As TorriTixRichTextBoxMenuBar)
            ' Assignment only stores the reference; no wiring to the toolbar happens here.
            m_RichTextMenuBar = Value
        End Set
    End Property
    '#End Region '"Properties"
#Region "Component Designer generated code"

    ''' <summary>
    ''' InitializeComponent runs right after the base constructor, as the designer pattern expects.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows.Forms Form Designer.
        InitializeComponent()

    End Sub

#End Region
End Class
