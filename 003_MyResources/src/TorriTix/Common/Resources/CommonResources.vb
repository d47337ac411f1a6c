Namespace TorriTix.Common.Resources

    ''' <summary>
    ''' The texts of this assembly for other assemblies: error, string, glossary and merge-code texts by key.
    ''' </summary>
    Public Class CommonResources

        ''' <summary>
        ''' Each manager is built once per AppDomain over a resource file embedded in this assembly
        ''' under this base name. GetString gives Nothing for an unknown key and throws
        ''' MissingManifestResourceException when the resource file itself is not found.
        ''' </summary>
        Private Shared ReadOnly m_GlossaryRes As New Global.System.Resources.ResourceManager("TorriTix.Common.Resources.GlossaryRes", GetType(CommonResources).Assembly)
        Private Shared ReadOnly m_MergeCodesRes As New Global.System.Resources.ResourceManager("TorriTix.Common.Resources.MergeCodesRes", GetType(CommonResources).Assembly)

        ''' <summary>
        ''' Error and string texts come from the My.Resources classes generated for the project.
        ''' Glossary and merge-code texts come from the shared managers above.
        ''' </summary>
        Public Shared ReadOnly Property ErrorsRes() As Global.System.Resources.ResourceManager
            Get
                Return Global.My.Resources.ErrorsRes.ResourceManager
            End Get
        End Property

        Public Shared ReadOnly Property StringsRes() As Global.System.Resources.ResourceManager
            Get
                Return Global.My.Resources.StringsRes.ResourceManager
            End Get
        End Property

        Public Shared ReadOnly Property GlossaryRes() As Global.System.Resources.ResourceManager
            Get
                Return m_GlossaryRes
            End Get
        End Property

        Public Shared ReadOnly Property MergeCodesRes() As Global.System.Resources.ResourceManager
            Get
                Return m_MergeCodesRes
            End Get
        End Property

    End Class

End Namespace
