''' <summary>
''' Abstract base for report parameter objects. It holds an optional list of parameter values, a
''' protected flag for design-time loading, and an optional department id exposed through
''' DepartmentIdForHeaderFooterLayout. The constructors chain into one another, so each overload
''' sets only its own field and leaves the rest at Nothing, False or no value. LoadData,
''' InitializeBeforeControls and InitializeAfterControls are empty overridable hooks that receive an
''' IVarReport. Dispose disposes every list item that implements IDisposable, so those values must
''' not be used afterwards. disposedValue is set on the first call, which makes later calls do
''' nothing.
''' </summary>
Public MustInherit Class ReportParameter
    Implements IDisposable
    Protected m_Parameters As List(Of Object) = Nothing
    Protected m_LoadedForDesign As Boolean = False
    Protected m_DepartmentIdForHeaderFooterLayout As Integer?

    Public ReadOnly Property Parameters() As System.Collections.Generic.List(Of Object)
        Get
            Return Me.m_Parameters
        End Get
    End Property
    Public ReadOnly Property DepartmentIdForHeaderFooterLayout() As Integer?
        Get
            Return Me.m_DepartmentIdForHeaderFooterLayout
        End Get
    End Property

    Public Sub New()

    End Sub
    Public Sub New(ByVal pParameters As List(Of Object))
        Me.New()
        Me.m_Parameters = pParameters
    End Sub
    Public Sub New(ByVal pParameters As List(Of Object), ByVal pDepartmentIdForHeaderFooterLayout As Integer)
        Me.New(pParameters)
        Me.m_DepartmentIdForHeaderFooterLayout = pDepartmentIdForHeaderFooterLayout
    End Sub
    Public Sub New(ByVal pLoadedForDesign As Boolean)
        Me.New()
        Me.m_LoadedForDesign = pLoadedForDesign
    End Sub
    Public Sub New(ByVal pLoadedForDesign As Boolean, ByVal pDepartmentIdForHeaderFooterLayout As Integer)
        Me.New(pLoadedForDesign)
        Me.m_DepartmentIdForHeaderFooterLayout = pDepartmentIdForHeaderFooterLayout
    End Sub
    Public Sub New(ByVal pParameters As List(Of Object), ByVal pLoadedForDesign As Boolean)
        Me.New(pParameters)
        Me.m_LoadedForDesign = pLoadedForDesign
    End Sub
    Public Sub New(ByVal pParameters As List(Of Object), ByVal pLoadedForDesign As Boolean, ByVal pDepartmentIdForHeaderFooterLayout As Integer)
        Me.New(pParameters, pLoadedForDesign)
        Me.m_DepartmentIdForHeaderFooterLayout = pDepartmentIdForHeaderFooterLayout
    End Sub

    Public Overridable Sub LoadData(ByVal pVarReport As Common.Bll.IVarReport)
    End Sub
    Public Overridable Sub InitializeBeforeControls(ByVal pVarReport As IVarReport)
    End Sub
    Public Overridable Sub InitializeAfterControls(ByVal pVarReport As IVarReport)
    End Sub

    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal pDisposing As Boolean)
        If Not Me.disposedValue Then
            If pDisposing Then
                Dim p As Object

                If Not Me.m_Parameters Is Nothing Then
                    ' dispose parameters that could be managed
                    If Not Me.m_Parameters Is Nothing Then
                        For Each p In Me.m_Parameters
                            If TypeOf p Is IDisposable Then
                                CType(p, IDisposable).Dispose()
                            End If
                        Next
                    End If
                End If
            End If
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class
