Namespace TorriTix.Common.Resources

    ''' <summary>
    ''' The texts of this assembly for other assemblies: error, string, glossary and merge-code texts by key.
    ''' </summary>
    Public Class CommonResources

        Private Shared m_GlossaryRes As Global.System.Resources.ResourceManager
        Private Shared m_MergeCodesRes As Global.System.Resources.ResourceManager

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
                If m_GlossaryRes Is Nothing Then
                    m_GlossaryRes = New Global.System.Resources.ResourceManager("TorriTix.Common.Resources.GlossaryRes", GetType(CommonResources).Assembly)
                End If
                Return m_GlossaryRes
            End Get
        End Property

        Public Shared ReadOnly Property MergeCodesRes() As Global.System.Resources.ResourceManager
            Get
                If m_MergeCodesRes Is Nothing Then
                    m_MergeCodesRes = New Global.System.Resources.ResourceManager("TorriTix.Common.Resources.MergeCodesRes", GetType(CommonResources).Assembly)
                End If
                Return m_MergeCodesRes
            End Get
        End Property

    End Class

End Namespace
