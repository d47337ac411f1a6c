''' <summary>
''' Maps WsServiceKeys values to strings. The key string is the enum member name, so
''' GetServiceKey(smsservice) gives "smsservice". ParseServiceKey reverses this with Enum.Parse,
''' which is case-sensitive, also accepts numeric text such as "2" for vesopatlab, and throws on
''' unknown or Nothing input; the string overload of GetAnswerReportNameByServiceKey inherits that
''' behaviour. The report-name lookup covers three keys, the attachment text four, and the provider
''' name six (all but dyreid); any other key gives String.Empty. GetWsServiceProviderName compares
''' ordinally ignoring case, so "SENTRLAB" matches, and it never throws.
''' </summary>
Public Class WsServiceKeyHelper

    Public Enum WsServiceKeys As Integer
        sentrlab = 0
        drbaddaky = 1
        vesopatlab = 2
        smsservice = 3
        petfood = 4
        ifinjury = 5
        dyreid = 6
    End Enum

    Public Shared Function GetServiceKey(ByVal pServiceKey As WsServiceKeys) As String
        Return pServiceKey.ToString()
    End Function

    Public Shared Function ParseServiceKey(ByVal pServiceKeyString As String) As WsServiceKeys
        Return [Enum].Parse(GetType(WsServiceKeys), pServiceKeyString)
    End Function

    Public Shared Function GetAnswerReportNameByServiceKey(ByVal pServiceKey As WsServiceKeys) As String
        Select Case pServiceKey
            Case WsServiceKeys.sentrlab
                Return "SentralLabAnswerReport"
            Case WsServiceKeys.drbaddaky
                Return "DrBadAnswerReport"
            Case WsServiceKeys.vesopatlab
                Return "PatLabAnswerReport"
            Case Else
                Return String.Empty

        End Select
    End Function

    Public Shared Function GetJournalAttachmentTextByServiceKey(ByVal pServiceKey As WsServiceKeys) As String
        Select Case pServiceKey
            Case WsServiceKeys.sentrlab
                Return "Sentrallaboratoriet"
            Case WsServiceKeys.drbaddaky
                Return "Dr. Baddakys allergitest"
            Case WsServiceKeys.vesopatlab
                Return "PatLab"
            Case WsServiceKeys.ifinjury
                Return "If"
            Case Else
                Return String.Empty

        End Select
    End Function

    Public Shared Function GetAnswerReportNameByServiceKey(ByVal pServiceKeyString As String) As String
        Return GetAnswerReportNameByServiceKey(ParseServiceKey(pServiceKeyString))
    End Function


    Public Shared Function GetWsServiceProviderName(ByVal pServiceKey As String) As String

        If StringHelper.IsEqualIgnoreCase(pServiceKey, GetServiceKey(WsServiceKeys.sentrlab)) Then
            Return "Sentrallaboratoriet"
        End If

        If StringHelper.IsEqualIgnoreCase(pServiceKey, GetServiceKey(WsServiceKeys.drbaddaky)) Then
            Return "Dr. Baddaky"
        End If

        If StringHelper.IsEqualIgnoreCase(pServiceKey, GetServiceKey(WsServiceKeys.vesopatlab)) Then
            Return "PatLab"
        End If

        If StringHelper.IsEqualIgnoreCase(pServiceKey, GetServiceKey(WsServiceKeys.petfood)) Then
            Return "Royal Canin"
        End If

        If StringHelper.IsEqualIgnoreCase(pServiceKey, GetServiceKey(WsServiceKeys.smsservice)) Then
            Return "SMS Service"
        End If

        If StringHelper.IsEqualIgnoreCase(pServiceKey, GetServiceKey(WsServiceKeys.ifinjury)) Then
            Return "If"
        End If
        Return String.Empty

    End Function

End Class
