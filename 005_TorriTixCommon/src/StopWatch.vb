' Records timed markers for code sections, keeping one shared StopWatch per Instances value.
' SetMarker adds a Marker holding the time since the previous one, but only while the
' configuration reader reports the instance active, and that answer is re-read at most every five
' minutes. GetLog returns the buffered markers and empties the buffer. Both methods wait on the
' object's own lock for a limited time, so a busy lock drops the marker or gives an empty log
' instead of blocking.
Imports System.Threading
Imports TorriTix.Common.DevTypes

Public Class StopWatch

    ''' <summary>
    ''' Each value keys at most one StopWatch in _Instances; the members after BuildBillSub take the
    ''' values 1 through 6.
    ''' </summary>
    Public Enum Instances As Int32
        BuildBillSub = 0
        Payment
        PrintReceiptInvoice
        SaveReceiptHistory
        LoadReportLayout
        LoadDataForReport
        ReceiptDetailSubReportDataSourceRowChanged
    End Enum

    Public Structure Marker
        Public Description As String
        Public Timestamp As Date
        ''' <summary>
        ''' Stays zero for the first marker an instance records, since there is no earlier marker to
        ''' measure from.
        ''' </summary>
        Public Duration As TimeSpan
    End Structure

    Private Shared _Instances As New Dictionary(Of Instances, StopWatch)

    Private m_Instance As Instances
    Private m_IsActive As Boolean
    Private m_LastTimeCheckedConfiguration As Date
    Private m_ConfigurationReader As IStopWatchConfigurationReader
    Private m_LastMarker As Marker?

    Private m_Markers As New List(Of Marker)

    Public ReadOnly Property Instance() As Instances
        Get
            Return Me.m_Instance
        End Get
    End Property

    Public ReadOnly Property HasDataToLog() As Boolean
        Get
            Return (Me.m_Markers.Count > 0)
        End Get
    End Property

    ''' <summary>Fast egenskap.</summary>
    ''' <value>Hvorvidt StopWatchen er aktiv eller ikke.</value>
    ''' <remarks>Resultatet fra denne egenskap caches, og må kun være oppdatert
    ''' hvert femte minutt.</remarks>
    Private ReadOnly Property IsActive() As Boolean
        Get
            Dim lNow As Date = Date.Now
            Dim lTimeSinceLastCheckedActualValue As TimeSpan = lNow - Me.m_LastTimeCheckedConfiguration
            Dim lGracePeriod As New TimeSpan(0, 5, 0)

            ' If the reader throws, the check time is not updated, so the next read asks again;
            ' the exception ends up in SetMarker's Catch.
            If lTimeSinceLastCheckedActualValue > lGracePeriod Then
                m_IsActive = m_ConfigurationReader.IsActive(m_Instance)
                Me.m_LastTimeCheckedConfiguration = lNow
            End If

            Return m_IsActive
        End Get
    End Property

    Private Sub New(ByVal pInstance As Instances,
                    ByVal pConfigurationReader As IStopWatchConfigurationReader)
        Me.m_Instance = pInstance
        ' Date.MinValue puts the first IsActive read outside the five-minute window, so the reader
        ' is asked on first use.
        Me.m_LastTimeCheckedConfiguration = Date.MinValue
        Me.m_ConfigurationReader = pConfigurationReader
    End Sub

    ''' <summary>
    ''' The reader argument is used only when the instance is first created; later calls return the
    ''' cached StopWatch and ignore it.
    ''' </summary>
    Public Shared Function GetInstance(ByVal pInstance As Instances,
                                       ByVal pConfigurationReader As IStopWatchConfigurationReader) As StopWatch
        SyncLock _Instances
            If (_Instances.ContainsKey(pInstance) = True) Then
                Return _Instances(pInstance)
            Else
                Dim lStopWatch As New StopWatch(pInstance, pConfigurationReader)
                _Instances.Add(pInstance, lStopWatch)
                Return lStopWatch
            End If
        End SyncLock
    End Function

    Public Sub SetMarker(ByVal pDescription As String)
        Try
            If Me.IsActive = True Then
                ' If the lock is not taken within two seconds, the marker is silently dropped.
                If Monitor.TryEnter(Me, 2000) Then
                    Try
                        Dim lMarker As New Marker
                        lMarker.Description = pDescription
                        lMarker.Timestamp = Date.Now

                        ' m_LastMarker is kept across GetLog calls, so durations span log reads.
                        ' Example: markers at 10:00:00.000 and 10:00:01.250 give the second marker
                        ' a Duration of 1.25 seconds.
                        If Me.m_LastMarker.HasValue Then
                            lMarker.Duration = lMarker.Timestamp - m_LastMarker.Value.Timestamp
                        End If

                        Me.m_LastMarker = lMarker
                        Me.m_Markers.Add(lMarker)
                    Finally
                        Monitor.Exit(Me)
                    End Try
                End If
            End If
        Catch
            ' Legg inn eventuell feilhåndtering her. Denne
            ' koden skal være robust mot alle typer feil,
            ' i.e. den skal ALDRI slå ut (f.eks. være
            ' i stand til å terminere programmet).
        End Try
    End Sub

    Public Function GetLog() As List(Of Marker)
        ' Copy and clear happen under one lock, so each marker is returned by exactly one call.
        ' With no markers, the bound of -1 gives an empty array. After five seconds without the
        ' lock, an empty list is returned and the markers wait for the next call.
        If Monitor.TryEnter(Me, 5000) Then
            Try
                Dim lMarkers(Me.m_Markers.Count - 1) As Marker
                Me.m_Markers.CopyTo(lMarkers)
                Me.m_Markers.Clear()
                Return New List(Of Marker)(lMarkers)
            Finally
                Monitor.Exit(Me)
            End Try
        Else
            Return New List(Of Marker)
        End If
    End Function
End Class
