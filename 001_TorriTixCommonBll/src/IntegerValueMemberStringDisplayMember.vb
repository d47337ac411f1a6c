' Pairs an integer value with a display text and an integer sort key, and orders instances by the
' sort key alone, so lists of them sort independently of value or text. The string constants
' repeat the three property names for code that refers to these members by name.
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

Public Class IntegerValueMemberStringDisplayMember
  Implements IComparable

#Region "Construction"

  ''' <summary>
  ''' This constructor leaves SortKey at 0, so items built with it compare as equal to one another.
  ''' </summary>
  Public Sub New(pValueMember As Integer, pDisplayMember As String)
    Me.ValueMember = pValueMember
    Me.DisplayMember = pDisplayMember
  End Sub
  Public Sub New(pValueMember As Integer, pDisplayMember As String, pSortKey As Integer)
    Me.New(pValueMember, pDisplayMember)
    Me.SortKey = pSortKey
  End Sub
#End Region

#Region "Properties"
  Public Const cValueMember As String = "ValueMember"
  Public Const cDisplayMember As String = "DisplayMember"
  Public Const cSortKey As String = "SortKey"

  Private m_ValueMember As Integer
  Public Property ValueMember() As Integer
    Get
      Return m_ValueMember
    End Get
    Set(Value As Integer)
      m_ValueMember = Value
    End Set
  End Property


  Private m_DisplayMember As String
  Public Property DisplayMember() As String
    Get
      Return m_DisplayMember
    End Get
    Set(Value As String)
      m_DisplayMember = Value
    End Set
  End Property

  Private m_SortKey As Integer
  Public Property SortKey() As Integer
    Get
      Return m_SortKey
    End Get
    Set(Value As Integer)
      m_SortKey = Value
    End Set
  End Property
#End Region

#Region "Public Methods"
  ''' <summary>
  ''' Ties return 0. Any argument that is not this type, Nothing included, throws instead of being
  ''' ordered.
  ''' </summary>
  Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
    If TypeOf obj Is IntegerValueMemberStringDisplayMember Then
      Dim other As IntegerValueMemberStringDisplayMember
      other = obj
      Return Me.m_SortKey.CompareTo(other.m_SortKey)
    Else
      Throw New System.Exception("Object is not a IntegerValueMemberStringDisplayMember")
    End If
  End Function
#End Region

End Class
