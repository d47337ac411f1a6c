' An owner-drawn multi-column combo box with type-ahead search and click-pair detection. The
' ColumnWidths string sets the column count and drop-down width through InitializeControl, and
' OnDrawItem parses it again, together with ColumnNames, for every item it paints. OnKeyPress
' builds the text the user is aiming at and raises FillTorriTixComboBoxDataSource so the host can
' reload Items. It then selects the first exact or prefix match and highlights the completed tail.
' The public flag SelectedIndexChangedEventDisabled is True only while this class changes
' SelectedIndex itself, so outside code can tell those changes from user picks.
Imports System

Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing
Imports TorriTix.Common

''' <summary>
''' Owner-drawn combo box showing each item in columns sized by ColumnWidths; typing searches
''' the list and raises FillTorriTixComboBoxDataSource so the host can reload Items.
''' </summary>
Public Class TaldaVo
    Inherits System.Windows.Forms.ComboBox

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Enabled from the first click until its Tick. Its Interval is set to the system double-click
    ''' time in InitializeControl, so a second click inside that window counts as a double click.
    ''' </summary>
    Friend WithEvents vDoubleClickTimer As System.Windows.Forms.Timer

#End Region

#Region " Properties "

    ''' <summary>
    ''' Number of ';'-separated parts counted by InitializeControl; OnDrawItem loops this many
    ''' times, so it stays zero and draws no columns until ColumnWidths is set.
    ''' </summary>
    Private vColumnCount As Integer
    Private vColumnWidths As String
    Private vDataBound As Boolean = True
    Private vDisplayColumnHeads As Boolean = False
    Private vLimitToList As Boolean = True
    Private vColumnHeads As String
    ''' <summary>
    ''' Matched to ColumnWidths by position; when DataBound is set without EnumBound, the name of
    ''' each column is the key used to read that column's value from the item.
    ''' </summary>
    Private vColumnNames As String
    Private vTextLengthBeforeSearch As Integer = 0
    Private vEnumBound As Boolean
    Private vSearchId As String
    Private vSetSQL As String

    ''' <summary>
    ''' Set True around every SelectedIndex change made by the key handlers and reset before they
    ''' return, including on their early exits.
    ''' </summary>
    Public SelectedIndexChangedEventDisabled As Boolean = False



    ''' <summary>
    ''' With the default of zero every typed text takes the suggestion path, but
    ''' FillTorriTixComboBoxDataSource is then not raised by typing, so only the Items already
    ''' loaded are searched.
    ''' </summary>
    <Category("TorriTix"), DefaultValue(CInt(0)), Browsable(False), Description("Text length before search will be enabled.")> _
    Public Property TextLengthBeforeSearch() As Integer
        Get
            Return vTextLengthBeforeSearch
        End Get
        Set(ByVal Value As Integer)
            vTextLengthBeforeSearch = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting "100;50" reruns InitializeControl, giving two columns and a DropDownWidth of 150.
    ''' </summary>
    <Browsable(False), Category("TorriTix"), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Description("Column widths in multiple column ComboBox. Use ; to seperate.")> _
    Public Property ColumnWidths() As String
        Get
            Return vColumnWidths
        End Get
        Set(ByVal Value As String)
            vColumnWidths = Value
            InitializeControl()
        End Set
    End Property

    ''' <summary>
    ''' When True, items are either EnumerationValue objects or objects indexed by column name; when
    ''' False, each column simply shows the item's ToString.
    ''' </summary>
    <Category("TorriTix"), Browsable(False), DefaultValue(True), Description("Databound.")> _
    Public Property DataBound() As Boolean
        Get
            Return vDataBound
        End Get
        Set(ByVal Value As Boolean)
            vDataBound = Value
        End Set

    End Property
    <Category("TorriTix"), Browsable(False), DefaultValue(False), Description("Display column heads.")> _
    Public Property DisplayColumnHeads() As Boolean
        Get
            Return vDisplayColumnHeads
        End Get
        Set(ByVal Value As Boolean)
            vDisplayColumnHeads = Value
        End Set
    End Property

    <Category("TorriTix"), Browsable(False), DefaultValue(True), Description("Limit to list.")> _
    Public Property LimitToList() As Boolean
        Get
            Return vLimitToList
        End Get
        Set(ByVal Value As Boolean)
            vLimitToList = Value
        End Set
    End Property

    <Category("TorriTix"), Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Description("Column heads seperated by ;")> _
    Public Property ColumnHeads() As String
        Get
            Return vColumnHeads
        End Get
        Set(ByVal Value As String)
            vColumnHeads = Value
        End Set
    End Property

    <Category("TorriTix"), Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Description("Columnnames seperated by ;")> _
    Public Property ColumnNames() As String
        Get
            Return vColumnNames
        End Get
        Set(ByVal Value As String)
            vColumnNames = Value
        End Set
    End Property

    ''' <summary>
    ''' Only read when DataBound is True; each item is then cast to EnumerationValue and its
    ''' DisplayText is drawn in every column.
    ''' </summary>
    <Category("TorriTix"), Browsable(False), Description("EnumBinding")> _
    Public Property EnumBound() As Boolean
        Get
            Return vEnumBound
        End Get
        Set(ByVal Value As Boolean)
            vEnumBound = Value
        End Set
    End Property

    <Category("TorriTix"), Browsable(False), Description("SearchId to fill datasource")> _
    Public Property SearchId() As String
        Get
            Return vSearchId
        End Get
        Set(ByVal Value As String)
            vSearchId = Value
        End Set
    End Property


    <Category("TorriTix"), Browsable(False), Description("SQL to fill datasource")> _
    Public Property SetSQL() As String
        Get
            Return vSetSQL
        End Get
        Set(ByVal Value As String)
            vSetSQL = Value
        End Set
    End Property

#End Region

#Region " Constructors "

    Public Sub New()
        MyBase.New()
        ' The timer must exist before InitializeControl runs, because that method sets its
        ' Interval.
        vDoubleClickTimer = New Timer()
        InitializeControl()
    End Sub

#End Region

#Region " Methods "

    ''' <summary>
    ''' Column count and drop-down width come from ColumnWidths; its setter runs this again. Every
    ''' part must convert to an integer, so an empty part from a trailing ';' throws
    ''' FormatException.
    ''' </summary>
    Protected Sub InitializeControl()

        If Not Me.DesignMode Then

            ' Owner drawing is what makes the control call OnDrawItem for each item.
            Me.DrawMode = DrawMode.OwnerDrawFixed

            Me.vDoubleClickTimer.Interval = SystemInformation.DoubleClickTime

            Dim vTotalColumnWidth As Integer = 0

            ' When no widths are set, the column count keeps its old value and DropDownWidth is
            ' left untouched.
            If vColumnWidths IsNot Nothing Then

                Dim vStrArray() As String = vColumnWidths.Split(New Char() {";"c})
                Dim vStr As String

                ' Reset so that setting ColumnWidths again recounts its parts instead of adding to
                ' the old count.
                vColumnCount = 0

                For Each vStr In vStrArray

                    vColumnCount += 1
                    vTotalColumnWidth += Convert.ToInt32(vStr)

                Next


            End If

            ' A total of zero, e.g. "0;0", keeps the existing DropDownWidth.
            If vTotalColumnWidth > 0 Then

                Me.DropDownWidth = vTotalColumnWidth

            End If

        End If

    End Sub

    ''' <summary>
    ''' Widths and names are parsed again for every item. vBar holds the running right edge of the
    ''' columns drawn so far, so each column's left x is Bounds.Left + vBar - width.
    ''' </summary>
    Protected Overrides Sub OnDrawItem(ByVal e As System.Windows.Forms.DrawItemEventArgs)
        Dim vColumn As Integer
        Dim vEnabledColor As Color
        Dim vStr As String = ""
        Dim vColumnSeq As String = ""
        Dim vPos As Integer
        Dim vDoDraw As Boolean = True
        Dim vColName As String = ""
        Dim vBar As Integer = 0
        Dim vEnumerationValueObject As Object

        e.DrawBackground()
        e.DrawFocusRectangle()

        ' The background and focus rectangle are drawn even for index -1, the case with no item to
        ' show, before returning.
        If e.Index = -1 Then Exit Sub

        vEnumerationValueObject = Me.Items.Item(e.Index)

        vStr = Me.vColumnWidths
        vColumnSeq = Me.vColumnNames

        For vColumn = 0 To vColumnCount - 1

            ' If the width string runs out before vColumnCount parts are read, the remaining
            ' passes draw nothing.
            If vStr.Length > 0 Then

                ' InStr is 1-based. For "100;50" it returns 4, so Substring(0, 3) gives "100" and
                ' Substring(4) leaves "50" for the next pass.
                vPos = InStr(vStr, ";")
                Dim vColumnWidth As Integer

                If vPos = 0 Then

                    vColumnWidth = Convert.ToInt32(vStr)
                    vStr = ""

                Else
                    vColumnWidth = Convert.ToInt32(vStr.Substring(0, vPos - 1))
                    vStr = vStr.Substring(vPos)

                End If

                ' The name is taken even when the width turns out to be zero, which keeps later
                ' names aligned with their widths.
                vPos = InStr(vColumnSeq, ";")

                If vPos = 0 Then

                    vColName = vColumnSeq
                    vColumnSeq = ""

                Else
                    vColName = vColumnSeq.Substring(0, vPos - 1)
                    vColumnSeq = vColumnSeq.Substring(vPos)

                End If

                If vColumnWidth > 0 Then

                    vBar += vColumnWidth

                    ' A light gray separator is drawn at the left edge of each visible column.
                    e.Graphics.DrawLine(Pens.LightGray, e.Bounds.Left + vBar - vColumnWidth, e.Bounds.Top, e.Bounds.Left + vBar - vColumnWidth, e.Bounds.Bottom)

                    'only in first column
                    If vDoDraw Then

                        ' The first column with a positive width is drawn in blue for every item;
                        ' later columns are drawn in black.
                        vEnabledColor = Color.Blue
                        vDoDraw = False

                    Else
                        vEnabledColor = Color.Black
                    End If

                    Using vBrush As New SolidBrush(vEnabledColor)
                    If Me.vDataBound Then
                        If Me.vEnumBound Then
                            e.Graphics.DrawString(DirectCast(vEnumerationValueObject, EnumerationValue).DisplayText, e.Font, vBrush, New RectangleF(e.Bounds.Left + vBar - vColumnWidth, e.Bounds.Top, vColumnWidth, e.Bounds.Height))
                        Else
                            ' A late-bound call to the item's default indexer, passing the column
                            ' name.
                            e.Graphics.DrawString(vEnumerationValueObject(vColName).ToString(), e.Font, vBrush, New RectangleF(e.Bounds.Left + vBar - vColumnWidth, e.Bounds.Top, vColumnWidth, e.Bounds.Height))
                        End If
                    Else
                        e.Graphics.DrawString(vEnumerationValueObject.ToString(), e.Font, vBrush, New RectangleF(e.Bounds.Left + vBar - vColumnWidth, e.Bounds.Top, vColumnWidth, e.Bounds.Height))
                    End If
                    End Using

                End If

            End If

        Next

    End Sub

#End Region

#Region " Eventhandling "

    ''' <summary>
    ''' Up and Down move the selection by one position and are marked handled. At the first or last
    ''' item nothing changes; with no selection (-1), Down selects index 0.
    ''' </summary>
    Private Sub pvComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Down Then

            e.Handled = True

            'change selectedindex if not in last record
            If Me.SelectedIndex < (Me.Items.Count - 1) Then

                SelectedIndexChangedEventDisabled = True
                Me.SelectedIndex += 1

                SelectedIndexChangedEventDisabled = False

            End If

        ElseIf e.KeyCode = Keys.Up Then

            e.Handled = True
            'return if not in first record
            If Me.SelectedIndex > 0 Then

                SelectedIndexChangedEventDisabled = True
                Me.SelectedIndex -= 1

                SelectedIndexChangedEventDisabled = False

            End If

        ElseIf e.KeyCode = Keys.Escape Then

            ' Escape is marked handled and changes nothing else.
            e.Handled = True
        End If


    End Sub

    ''' <summary>
    ''' The search text is the text before the caret, with the typed character added or one
    ''' character removed. Any selected text after the caret, such as an earlier suggested tail, is
    ''' left out of it.
    ''' </summary>
    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Dim vText As String = ""
        Dim vSelectionStart As Integer
        Dim vIndex As Integer

        vSelectionStart = Me.SelectionStart

        'if not is backspace
        If (Char.IsControl(e.KeyChar) And Not (Asc(e.KeyChar) = 8)) Then

            'enter
            If Asc(e.KeyChar) = 13 Then

                ' Enter goes to the base handler. Other control characters other than backspace
                ' fall through without calling the base handler or setting Handled.
                MyBase.OnKeyPress(e)

                Return

            End If


        Else

            'backspace
            If Asc(e.KeyChar) = 8 Then

                ' With the caret at 0, backspace gives an empty search text. Otherwise, Text
                ' "Amst" with the caret at 4 gives "Ams".
                If vSelectionStart = 0 Then

                    vText = ""

                Else

                    'get text from beginning to place before cursor
                    vText = Me.Text.Substring(0, vSelectionStart - 1)

                End If

            Else

                'all other keypresses than enter or backspace
                'or backspace in first place

                If Not (vSelectionStart = 0 And Asc(e.KeyChar) = 8) Then
                    'get text from beginning to place before cursor
                    vText = Me.Text.Substring(0, vSelectionStart) & e.KeyChar

                End If

            End If

            ' The flag stays True while the fill event runs and the selection is changed below.
            Me.SelectedIndexChangedEventDisabled = True

            ' With a threshold of 3, typing toward "Ams" first gives "Am", which is too short: the
            ' list closes, the event is raised with clear True, and Text becomes "Am". The next
            ' key gives "Ams", which reaches the threshold and gives suggestions.
            If vText.Length >= Me.TextLengthBeforeSearch Then

                '-- fills ComboBox with the values that begins with the inputed string. 
                Me.DroppedDown = True

                'zsometimes backspace does not reach TaldaVod*Control* 
                'but TaldaVod. So fill should be done here
                If Me.TextLengthBeforeSearch > 0 Then

                    'use text to fill comboobox
                    RaiseEvent FillTorriTixComboBoxDataSource(vText, False)

                End If

                'get rid of old text (scan to first suggested value)
                If Me.Items.Count > 0 Then

                    'search after exactly same string
                    vIndex = Me.FindStringExact(vText)

                    'or first string beginning with
                    If vIndex = -1 Then vIndex = Me.FindString(vText)

                    ' When nothing matches, the method returns before e.Handled is set, so the
                    ' keystroke is not suppressed and the typed text stays as entered.
                    If vIndex = -1 Then

                        SelectedIndexChangedEventDisabled = False

                        Exit Sub

                    End If

                    'select first string found
                    Me.SelectedIndex = vIndex

                    ' Typing "Ams" and matching "Amsterdam" gives SelectionStart 3 and
                    ' SelectionLength 6, so the next key replaces the suggested tail.
                    Me.SelectionStart = vText.Length

                    Me.SelectionLength = Me.Text.Length - Me.SelectionStart

                Else

                    If vText.Length > 0 Then

                        ' With an empty list, the last character of the search text is dropped.
                        ' Typing "x" after "Am" leaves "Am", so input that finds no rows is
                        ' refused.
                        Me.Text = vText.Substring(0, vText.Length - 1)
                        Me.SelectionStart = Me.Text.Length

                        e.Handled = True

                    End If

                    Me.SelectedIndexChangedEventDisabled = False

                    Exit Sub

                End If

            Else

                Me.DroppedDown = False

                'do not suggest anything but fill datasource
                RaiseEvent FillTorriTixComboBoxDataSource(vText, True)

                ' Text is set here by the code because e.Handled below stops the typed character
                ' from being inserted a second time.
                Me.Text = vText
                Me.SelectionStart = vText.Length

            End If

            Me.SelectedIndexChangedEventDisabled = False
            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Lets outside code raise the same reload event that typing raises, with its own text and
    ''' clear flag.
    ''' </summary>
    Public Sub RefillDataSource(ByVal searchForValue As String, ByVal clear As Boolean)
        'use text to fill comboobox

        RaiseEvent FillTorriTixComboBoxDataSource(searchForValue, clear)

    End Sub


    ''' <summary>
    ''' The first click starts the timer. A second click before the timer ticks raises
    ''' TorriTixComboDoubleClick and stops the timer, so a third click starts a new wait.
    ''' </summary>
    Private Sub Combo_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        'Wait for doubleclick
        If Me.vDoubleClickTimer.Enabled Then

            RaiseEvent TorriTixComboDoubleClick()

            Me.vDoubleClickTimer.Enabled = False

        Else

            Me.vDoubleClickTimer.Start()

        End If

    End Sub

    ''' <summary>
    ''' After the double-click time passes without a second click, the pending click is dropped, so
    ''' the next click begins a new pair.
    ''' </summary>
    Private Sub vTimer(ByVal sender As System.Object, ByVal e As EventArgs) Handles vDoubleClickTimer.Tick

        'Timer used to wait for doubleclick

        Me.vDoubleClickTimer.Enabled = False

    End Sub

#End Region

#Region " Events "

    Public Event TorriTixComboDoubleClick()

    Public Event TorriTixComboNotInList()

    ''' <summary>
    ''' vStr is the search text. vClear is True when that text is shorter than
    ''' TextLengthBeforeSearch and False on the suggestion path.
    ''' </summary>
    Public Event FillTorriTixComboBoxDataSource(ByVal vStr As String, ByVal vClear As Boolean)
#End Region

End Class
