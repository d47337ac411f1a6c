''' <summary>
''' Names the help file and its section for each help category, for LanguageLib.ShowHelp.
''' </summary>
Public Class HelpFilesHelper

    Public Enum HelpCategories
        General
        Journal
        Accounting
        Administration
    End Enum

    Private Const HELPFILE_NAME As String = "TorriTix.chm"

    Private Shared ReadOnly m_Instance As New HelpFilesHelper

    Private Sub New()
    End Sub

    Public Shared ReadOnly Property Instance() As HelpFilesHelper
        Get
            Return m_Instance
        End Get
    End Property

    ''' <summary>
    ''' The help file of a category (every category lives in the same file).
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal pCategory As HelpCategories) As String
        Get
            Return HELPFILE_NAME
        End Get
    End Property

    ''' <summary>
    ''' The keyword of the category's section in the help file: the category's name.
    ''' </summary>
    Public ReadOnly Property HelpSection(ByVal pCategory As HelpCategories) As String
        Get
            Return pCategory.ToString
        End Get
    End Property

End Class
