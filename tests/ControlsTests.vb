''' <summary>
''' Drives Windows Forms and DevExpress controls without real input: forms are shown, focus is set,
''' and key or mouse handlers are invoked by reflection. PressEnter calls OnKeyDown and OnKeyPress
''' on the innermost focused control. PressKey sends WM_KEYDOWN and WM_CHAR through
''' PreProcessControlMessage and WndProc. Both end with DoEvents, so focus changes have taken effect
''' before the next assertion. The tests check that EnterKeyHelper moves focus by its index, that
''' Enter and Tab pass through a grid, and that the multi-column combo draws its columns and finds
''' typed items.
''' </summary>
Public Class ControlsTests

    ''' <summary>Enter (with Shift if asked) on the form's focused control: its KeyDown, then its KeyPress.</summary>
    Private Shared Sub PressEnter(pForm As Form, pShift As Boolean)
        Dim lFocused As Control = pForm.ActiveControl
        ' A form's ActiveControl stops at a user control, so the loop goes down to the control
        ' that really has focus.
        While TypeOf lFocused Is UserControl
            lFocused = CType(lFocused, UserControl).ActiveControl
        End While
        Dim lFlags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' The handlers are protected, so they are invoked by reflection. Shift is ORed into the
        ' key data, and with it the helper steps backwards.
        GetType(Control).GetMethod("OnKeyDown", lFlags).Invoke(lFocused, {New KeyEventArgs(Keys.Enter Or If(pShift, Keys.Shift, Keys.None))})
        GetType(Control).GetMethod("OnKeyPress", lFlags).Invoke(lFocused, {New KeyPressEventArgs(ChrW(13))})
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub EnterKeyMovesFocusByIndexSkippingDisabledAndHiddenFields()
        Using f As New Form() With {.Size = New Size(300, 300)}
            Dim lFirst As New TextEdit() With {.Top = 0}
            Dim lBox As New TextBox() With {.Top = 30}
            Dim lDisabled As New TextEdit() With {.Top = 60, .Enabled = False}
            Dim lHidden As New TextEdit() With {.Top = 90, .Visible = False}
            Dim lLast As New TextEdit() With {.Top = 120}
            f.Controls.AddRange(New Control() {lFirst, lBox, lDisabled, lHidden, lLast})
            Dim lHelper As New EnterKeyHelper() With {.EnterColor = Color.Yellow}
            Dim lIndex As Integer = 1
            ' Indexes 1 to 5 follow f.Controls, in AddRange order, and include the disabled and
            ' hidden fields. The helper has to skip index 3 and index 4 itself.
            For Each c As Control In f.Controls
                lHelper.SetEnterIndex(c, lIndex)
                lIndex += 1
            Next
            f.Show()
            f.Activate()
            lFirst.Focus()
            Application.DoEvents()
            ' The focused field gets EnterColor, and it gets SystemColors.Window back when focus
            ' leaves.
            Assert.Equal(Color.Yellow, lFirst.BackColor)

            PressEnter(f, False)
            Assert.True(lBox.Focused)
            Assert.Equal(SystemColors.Window, lFirst.BackColor)
            Assert.Equal(Color.Yellow, lBox.BackColor)
            ' From the text box, Enter jumps over the disabled and hidden fields to the last one.
            ' ContainsFocus is used because a TextEdit passes focus to an inner editor.
            PressEnter(f, False)
            Assert.True(lLast.ContainsFocus)
            ' The Enter key must not end up as text in the field.
            Assert.Equal("", lLast.Text)
            PressEnter(f, True)
            Assert.True(lBox.Focused)
            PressEnter(f, True)
            Assert.True(lFirst.ContainsFocus)
        End Using
        ' In a user control, editors in two panels, each panel numbering its own from 0, are all
        ' reached in tab order, then the field after the user control.
        Using f As New Form() With {.Size = New Size(300, 300)}
            Dim lUserControl As New DevExpress.XtraEditors.XtraUserControl() With {.Size = New Size(280, 200)}
            Dim lEdits As New List(Of TextEdit)
            For lPanelIndex As Integer = 0 To 1
                ' Tab order is panel 0 then panel 1, each with edits 0 and 1. The expected stops
                ' are the four edits in that order, then lAfter.
                Dim lPanel As New Panel() With {.Top = lPanelIndex * 100, .Size = New Size(280, 90), .TabIndex = lPanelIndex}
                For lIndex As Integer = 0 To 1
                    Dim lEdit As New TextEdit() With {.Top = lIndex * 40, .TabIndex = lIndex}
                    lPanel.Controls.Add(lEdit)
                    lEdits.Add(lEdit)
                Next
                lUserControl.Controls.Add(lPanel)
            Next
            Dim lAfter As New TextEdit() With {.Top = 220}
            f.Controls.AddRange(New Control() {lUserControl, lAfter})
            Dim lHelper As New EnterKeyHelper() With {.EnterColor = Color.Yellow}
            ' Only the user control and lAfter get indexes. The fields inside are reached through
            ' tab order.
            lHelper.SetEnterIndex(lUserControl, 1)
            lHelper.SetEnterIndex(lAfter, 2)
            f.Show()
            f.Activate()
            lEdits(0).Focus()
            Application.DoEvents()
            For Each lNext As Control In lEdits.Skip(1).Concat({lAfter})
                PressEnter(f, False)
                Assert.True(lNext.ContainsFocus)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' A key as the message loop hands it on: WM_KEYDOWN to the focused control (dialog keys such
    ''' as Tab first), then, unless that took it, WM_CHAR to the same control.
    ''' </summary>
    Private Shared Sub PressKey(pForm As Form, pKey As Keys)
        Dim lFocused As Control = FormDriver.AllControls(pForm).First(Function(c) c.Focused)
        For Each lMsg As Integer In {&H100, &H102}
            If lFocused.IsDisposed Then Exit For
            Dim m As Message = Message.Create(lFocused.Handle, lMsg, New IntPtr(pKey), IntPtr.Zero)
            ' When pre-processing takes the key, for example Tab as a dialog key, no WM_CHAR is
            ' sent.
            If lFocused.PreProcessControlMessage(m) = PreProcessControlState.MessageProcessed Then Exit For
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lFocused, {m})
        Next
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub EnterAndTabThroughAGridLeaveItAtItsLastCellAndAddNoRow()
        Dim lTable As New DataTable()
        lTable.Columns.Add("Name")
        lTable.Columns.Add("Breed")
        lTable.Rows.Add("Rex", "Boxer")
        ' AcceptChanges fixes the one row, so the final count shows that tabbing through the
        ' new-item row added none.
        lTable.AcceptChanges()
        Using f As New Form() With {.Size = New Size(400, 300)}
            Dim lFirst As New TextEdit() With {.Top = 0}
            Dim lGrid As New DevExpress.XtraGrid.GridControl() With {.Name = "AnimalGridControl", .Top = 30, .Size = New Size(300, 150), .DataSource = lTable}
            Dim lLast As New TextEdit() With {.Top = 200}
            f.Controls.AddRange(New Control() {lFirst, lGrid, lLast})
            Dim lHelper As New EnterKeyHelper() With {.EnterColor = Color.Yellow}
            lHelper.SetEnterIndex(lFirst, 1)
            lHelper.SetEnterIndex(lGrid, 2)
            lHelper.SetEnterIndex(lLast, 3)
            f.Show()
            f.Activate()
            lFirst.Focus()
            Application.DoEvents()
            PressKey(f, Keys.Enter)
            Assert.True(lGrid.ContainsFocus)
            ' Enter opens the cell's editor, Enter again moves to the next column; Tab goes on
            ' through the new-item row, and Tab at its last cell leaves the grid.
            For Each lKey As Keys In {Keys.Enter, Keys.Enter, Keys.Tab, Keys.Tab}
                PressKey(f, lKey)
                Assert.True(lGrid.ContainsFocus)
            Next
            PressKey(f, Keys.Tab)
            Assert.True(lLast.ContainsFocus)
            Assert.Equal(1, lTable.Rows.Count)
        End Using
    End Sub

    ''' <summary>TaldaVo as a form holds it, with its drawing and key handling at hand.</summary>
    Private Class TestTaldaVo
        Inherits TaldaVo

        Public Sub Draw(pGraphics As Graphics, pIndex As Integer)
            ' OnDrawItem is protected. Draw renders one item into the given Graphics within a 200
            ' × 20 rectangle.
            OnDrawItem(New DrawItemEventArgs(pGraphics, Font, New Rectangle(0, 0, 200, 20), pIndex, DrawItemState.None))
        End Sub

        Public Sub Type(pText As String)
            For Each c As Char In pText
                OnKeyPress(New KeyPressEventArgs(c))
            Next
        End Sub
    End Class

    <Fact>
    Public Sub TaldaVoDrawsItsColumnsAndFindsTypedItems()
        Dim lTable As New DataTable()
        lTable.Columns.Add("Name")
        lTable.Columns.Add("Code")
        For Each r As String() In {New String() {"Anna", "A1"}, New String() {"Bertil", "B2"}, New String() {"Berit", "B3"}}
            lTable.Rows.Add(r)
        Next
        Using f As New Form()
            ' The column widths "100;50" add up to the DropDownWidth of 150 checked below.
            Dim lCombo As New TestTaldaVo() With {.ColumnWidths = "100;50", .ColumnNames = "Name;Code", .DisplayMember = "Name"}
            For Each v As DataRowView In lTable.DefaultView
                lCombo.Items.Add(v)
            Next
            f.Controls.Add(lCombo)
            f.Show()
            Assert.Equal(150, lCombo.DropDownWidth)
            Using lImage As New Bitmap(200, 20), g As Graphics = Graphics.FromImage(lImage)
                g.Clear(Color.White)
                lCombo.Draw(g, 0)
                ' Counts dark pixels, those with brightness below 0.6, in a band of x positions,
                ' keeping 2 pixels off each edge. Text must appear in both column bands and
                ' nowhere past 150.
                Dim lInk = Function(pFrom As Integer, pTo As Integer) (From x In Enumerable.Range(pFrom + 2, pTo - pFrom - 4), y In Enumerable.Range(0, 20) Where lImage.GetPixel(x, y).GetBrightness() < 0.6).Count()
                Assert.True(lInk(0, 100) > 0)
                Assert.True(lInk(100, 150) > 0)
                Assert.Equal(0, lInk(150, 200))
            End Using
            lCombo.Focus()
            ' "Ber" selects the first match, Bertil, at index 1. Adding "i" makes the prefix
            ' "Beri", so typed characters add up and Berit, at index 2, is selected.
            lCombo.Type("Ber")
            Assert.Equal(1, lCombo.SelectedIndex)
            lCombo.Type("i")
            Assert.Equal(2, lCombo.SelectedIndex)
            lCombo.DroppedDown = False
        End Using
    End Sub

End Class
