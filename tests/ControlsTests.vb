Public Class ControlsTests

    ''' <summary>Enter (with Shift if asked) on the form's focused control: its KeyDown, then its KeyPress.</summary>
    Private Shared Sub PressEnter(pForm As Form, pShift As Boolean)
        Dim lFocused As Control = pForm.ActiveControl
        Dim lFlags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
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
            For Each c As Control In f.Controls
                lHelper.SetEnterIndex(c, lIndex)
                lIndex += 1
            Next
            f.Show()
            f.Activate()
            lFirst.Focus()
            Application.DoEvents()
            Assert.Equal(Color.Yellow, lFirst.BackColor)

            PressEnter(f, False)
            Assert.True(lBox.Focused)
            Assert.Equal(SystemColors.Window, lFirst.BackColor)
            Assert.Equal(Color.Yellow, lBox.BackColor)
            PressEnter(f, False)
            Assert.True(lLast.ContainsFocus)
            Assert.Equal("", lLast.Text)
            PressEnter(f, True)
            Assert.True(lBox.Focused)
            PressEnter(f, True)
            Assert.True(lFirst.ContainsFocus)
        End Using
    End Sub

    ''' <summary>TaldaVo as a form holds it, with its drawing and key handling at hand.</summary>
    Private Class TestTaldaVo
        Inherits TaldaVo

        Public Sub Draw(pGraphics As Graphics, pIndex As Integer)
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
                Dim lInk = Function(pFrom As Integer, pTo As Integer) (From x In Enumerable.Range(pFrom + 2, pTo - pFrom - 4), y In Enumerable.Range(0, 20) Where lImage.GetPixel(x, y).GetBrightness() < 0.6).Count()
                Assert.True(lInk(0, 100) > 0)
                Assert.True(lInk(100, 150) > 0)
                Assert.Equal(0, lInk(150, 200))
            End Using
            lCombo.Focus()
            lCombo.Type("Ber")
            Assert.Equal(1, lCombo.SelectedIndex)
            lCombo.Type("i")
            Assert.Equal(2, lCombo.SelectedIndex)
            lCombo.DroppedDown = False
        End Using
    End Sub

End Class
