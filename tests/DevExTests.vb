''' <summary>
''' Drives the shared UI helpers, the value parsers and several custom controls on real, shown
''' forms, and checks what a user would see. ShownForm creates and shows a window and pumps its
''' messages before controls are added, and each UI test disposes that form with Using. StripOf and
''' ItemOf use reflection to read private fields and reach the ToolStrip items behind a bar and its
''' links, so tests can click and inspect those items directly. The choice buttons keep their
''' selection in the current user's registry, and ClinicValue and fresh button instances read it
''' back, so those tests depend on that registry state between instances.
''' </summary>
Public Class DevExTests

    ''' <summary>
    ''' A fixed size and a manual position make layout-dependent clicks repeatable; DoEvents after
    ''' Show processes pending messages so the window exists before controls are tested.
    ''' </summary>
    Private Shared Function ShownForm() As Form
        Dim f As New Form() With {.Size = New Size(500, 400), .StartPosition = FormStartPosition.Manual}
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function StripOf(pBar As Bar) As ToolStrip
        ' If the private field is renamed, GetField returns Nothing and this call throws, which
        ' fails every test that uses it.
        Return CType(GetType(Bar).GetField("Strip", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(pBar), ToolStrip)
    End Function

    Private Shared Function ClinicValue(pName As String) As Object
        ' Reads the current user's values that the choice buttons write; OpenSubKey gives Nothing
        ' for a missing key, so this throws instead of returning Nothing.
        Return Registry.CurrentUser.OpenSubKey("Software\TorriTix\Clinic").GetValue(pName)
    End Function

    <Fact>
    Public Sub DevExParserReadsStoredTextAndFallsBackOnBadText()
        ' Exact member names parse; the cases below show each parser falling back to a fixed
        ' default, instead of throwing, for undefined numbers, Nothing or unknown text.
        Assert.Equal(PageInfo.NumberOfTotal, DevExParser.TryParseDevExPageInfo("NumberOfTotal"))
        Assert.Equal(PageInfo.Number, DevExParser.TryParseDevExPageInfo("300"))
        Assert.Equal(PageInfo.Number, DevExParser.TryParseDevExPageInfo(Nothing))
        ' Surrounding spaces are ignored and the numeric form is accepted, while "Center" is not a
        ' member name and falls back to Default.
        Assert.Equal(HorzAlignment.Far, DevExParser.TryParseDevExHorisontalAlignment(" 3 "))
        Assert.Equal(HorzAlignment.Default, DevExParser.TryParseDevExHorisontalAlignment("Center"))
        Assert.Equal(BorderStyles.UltraFlat, DevExParser.TryParseDevExBorderStyle("UltraFlat"))
        Assert.Equal(LabelAutoSizeMode.None, DevExParser.TryParseDevExLabelAutoSizeMode("wide"))
        Dim lPadding As PaddingInfo = DevExParser.TryParsePaddingInfo("1,2,3,4")
        ' The four numbers map in order to left, top, right and bottom.
        Assert.Equal({1, 2, 3, 4}, {lPadding.Left, lPadding.Top, lPadding.Right, lPadding.Bottom})
        Assert.Equal(TextAlignment.MiddleCenter, DevExParser.TryParseTextAlignment("MiddleCenter"))
        ' A partial name such as "middle" does not match and gives TopLeft.
        Assert.Equal(TextAlignment.TopLeft, DevExParser.TryParseTextAlignment("middle"))
        ' The short form "Basic" is accepted for the Visual Basic value.
        Assert.Equal(ScriptLanguage.VisualBasic, DevExParser.TryParseScriptLanguage("Basic"))
        Assert.Equal(ImageSizeMode.ZoomImage, DevExParser.TryParseImageSizeMode("ZoomImage"))
        Assert.Equal(MaskType.RegEx, DevExParser.TryParseMaskType("RegEx"))
        ' An empty string falls back to None.
        Assert.Equal(MaskType.None, DevExParser.TryParseMaskType(""))
    End Sub

    <Fact>
    Public Sub DevExStdLibClearsLocksAndFormatsAFormsEditors()
        Using f As Form = ShownForm()
            Dim lText As New TextEdit() With {.Name = "TextEdit1", .Text = "Anna"}
            Dim lKeep As New TextEdit() With {.Name = "Keep", .Text = "kept"}
            Dim lDate As New DateEdit() With {.Name = "DateEdit1", .EditValue = #5/1/2024#}
            Dim lCheck As New CheckEdit() With {.Name = "CheckEdit1", .Checked = True}
            ' AllowGrayed lets clearing put the box in Indeterminate rather than Unchecked.
            lCheck.Properties.AllowGrayed = True
            Dim lMemo As New MemoEdit() With {.Name = "MemoEdit1", .Text = "note"}
            Dim lLookUp As New LookUpEdit() With {.Name = "LookUpEdit1", .EditValue = 3}
            Dim lPanel As New Panel()
            ' The editors sit inside a panel, so the helpers must walk nested containers, not only
            ' the form's direct children.
            lPanel.Controls.AddRange(New Control() {lText, lDate, lCheck, lMemo, lLookUp})
            f.Controls.AddRange(New Control() {lPanel, lKeep})
            ' DisableControls finds the bars to disable through this manager, which is bound to
            ' the form.
            Dim lManager As New BarManager() With {.Form = f}
            Dim lBar As New Bar()
            Dim lSearch As New BarButtonItem() With {.Name = "SearchBarButtonItem"}
            Dim lSave As New BarButtonItem() With {.Name = "SaveBarButtonItem"}
            lManager.Bars.Add(lBar)
            ' The link names matter: the search button stays enabled while the save button is
            ' disabled.
            lBar.LinksPersistInfo.AddRange(New LinkPersistInfo() {New LinkPersistInfo(lSearch), New LinkPersistInfo(lSave)})

            DevExStdLib.ClearControls(f, New List(Of String) From {"Keep"})
            Assert.Equal("", lText.Text)
            Assert.Equal("kept", lKeep.Text)
            Assert.Null(lDate.EditValue)
            Assert.Equal(CheckState.Indeterminate, lCheck.CheckState)
            ' ClearControls leaves the memo's text in place.
            Assert.Equal("note", lMemo.Text)
            Assert.Null(lLookUp.EditValue)

            Dim lSkip As New Collection()
            ' The key is upper case while the control is named "Keep"; Visual Basic Collection
            ' keys compare without regard to case, so the skip still applies.
            lSkip.Add("KEEP", "KEEP")
            DevExStdLib.DisableControls(f, lSkip)
            Assert.False(lText.Enabled)
            Assert.False(lDate.Enabled)
            Assert.True(lKeep.Enabled)
            ' The kept editor's inner controls must stay enabled too.
            Assert.All(lKeep.Controls.Cast(Of Control)(), Sub(c) Assert.True(c.Enabled))
            ' The memo and lookup editors are disabled as well, even though clearing left the memo
            ' alone.
            Assert.False(lMemo.Enabled OrElse lLookUp.Enabled)
            Assert.False(lSave.Enabled)
            Assert.True(lSearch.Enabled)
            ' The second strip item belongs to the save link, so disabling also reaches the
            ' visible ToolStrip item.
            Assert.False(StripOf(lBar).Items(1).Enabled)
            ' With no skip list and True as the third argument, everything that was disabled is
            ' enabled again.
            DevExStdLib.DisableControls(f, Nothing, True)
            Assert.True(lText.Enabled AndAlso lSave.Enabled)

            DevExStdLib.BarControlCustomize(f)
            Assert.False(lBar.OptionsBar.AllowQuickCustomization)
            Assert.Equal(ToolStripGripStyle.Hidden, StripOf(lBar).GripStyle)

            ' After formatting, a comma decimal validates and a point decimal is refused.
            DevExStdLib.FormatNumericTextEdit(lText)
            lText.Text = "123,45"
            Assert.True(lText.DoValidate())
            lText.Text = "12.3"
            Assert.False(lText.DoValidate())
            DevExStdLib.FormatDateEdit(lDate)
            lDate.EditValue = #5/1/2024#
            ' "d" is the current culture's short date pattern, which the formatted editor must
            ' display.
            Assert.Equal(#5/1/2024#.ToString("d"), lDate.Text)
            DevExStdLib.FormatDateTimeDateEdit(lDate)
            ' The date-and-time format hides the editor's first button.
            Assert.False(lDate.Properties.Buttons(0).Visible)
        End Using
    End Sub

    Private Shared Function ChoiceItems(pBar As Bar) As ToolStripItemCollection
        ' Assumes the choice button is the bar's first link, drawn as a split button whose
        ' drop-down holds the choices in order.
        Return CType(StripOf(pBar).Items(0), ToolStripSplitButton).DropDownItems
    End Function

    <Fact>
    Public Sub PrintOrPreviewButtonSwitchesChoiceAndKeepsItPerUser()
        Using f As Form = ShownForm()
            Dim lManager As New BarManager() With {.Form = f}
            Dim lBar As New Bar()
            lManager.Bars.Add(lBar)
            ' RegistryKey names the value stored under the clinic key for this button.
            Dim lItem As New TorriTix.Common.Controls.TorriTixPrintOrPreviewBarButtonItem() With {.RegistryKey = "TestPrintChoice"}
            lBar.LinksPersistInfo.Add(New LinkPersistInfo(lItem))
            ' The menu text is worked into each entry, as the expected texts show.
            lItem.PopupMenuItemText = "Invoice"
            Dim lChanged As Integer = 0, lClicked As Integer = 0
            AddHandler lItem.CurrentChoiceChanged, Sub(s, e) lChanged += 1
            AddHandler lItem.ItemClick, Sub(s, e) lClicked += 1

            Assert.Equal({"Preview Invoice...", "Print Invoice"}, (From i As ToolStripItem In ChoiceItems(lBar) Select i.Text).ToArray())
            ' Choosing Print changes the choice once and also raises ItemClick once, so picking
            ' from the menu also runs the action.
            ChoiceItems(lBar)(1).PerformClick()
            Assert.Equal(TorriTix.Common.Controls.TorriTixPrintOrPreviewBarButtonItem.PrintOrPreview.Print, lItem.CurrentChoice)
            Assert.Equal(DevTypes.OpenReportType.Print, lItem.OpenReportType)
            Assert.Equal("Print Invoice", lItem.Hint)
            Assert.Equal(1, lChanged)
            Assert.Equal(1, lClicked)
            ' The choice is stored as its text name.
            Assert.Equal("Print", ClinicValue("TestPrintChoice"))

            ' A new button with the same key starts on Print, which it reads from the registry.
            Dim lAgain As New TorriTix.Common.Controls.TorriTixPrintOrPreviewBarButtonItem() With {.RegistryKey = "TestPrintChoice"}
            lBar.LinksPersistInfo.Add(New LinkPersistInfo(lAgain))
            Assert.Equal(TorriTix.Common.Controls.TorriTixPrintOrPreviewBarButtonItem.PrintOrPreview.Print, lAgain.CurrentChoice)
            ' ChoiceItems still reads the bar's first link, so this click goes through the
            ' original button and overwrites the stored value with Preview.
            ChoiceItems(lBar)(0).PerformClick()
            Assert.Equal("Preview", ClinicValue("TestPrintChoice"))
        End Using
    End Sub

    <Fact>
    Public Sub CommunicationTypeButtonSwitchesChoiceAndKeepsItPerUser()
        Using f As Form = ShownForm()
            Dim lManager As New BarManager() With {.Form = f}
            Dim lBar As New Bar()
            lManager.Bars.Add(lBar)
            ' DeleteValue with False does not throw when the value is absent, so the test starts
            ' with nothing stored, whatever earlier runs left; CreateSubKey opens the key or
            ' creates it.
            Registry.CurrentUser.CreateSubKey("Software\TorriTix\Clinic").DeleteValue("TestCommunicationChoice", False)
            ' Each call builds a new button, so it reports the stored choice, not lItem's state.
            Dim lStored = Function() New TorriTix.Common.Controls.TorriTixCommunicationTypeBarButtonItem() With {.RegistryKey = "TestCommunicationChoice"}.CurrentChoice
            Dim lItem As New TorriTix.Common.Controls.TorriTixCommunicationTypeBarButtonItem() With {.RegistryKey = "TestCommunicationChoice"}
            lBar.LinksPersistInfo.Add(New LinkPersistInfo(lItem))
            lItem.PopupMenuItemText = "Send"
            ' With nothing stored, the choice is Unknown and the hint treats that as sending a
            ' letter.
            Assert.Equal(DevTypes.CommunicationType.Unknown, lItem.CurrentChoice)
            Assert.Equal("Send letter", lItem.Hint)
            Dim lClicked As Integer = 0
            AddHandler lItem.ItemClick, Sub(s, e) lClicked += 1

            ' Menu entries use title case while hints use lower case, as the later hint assertions
            ' show.
            Assert.Equal({"Send Letter", "Send E-mail", "Send SMS"}, (From i As ToolStripItem In ChoiceItems(lBar) Select i.Text).ToArray())
            ChoiceItems(lBar)(2).PerformClick()
            Assert.Equal(DevTypes.CommunicationType.SMS, lItem.CurrentChoice)
            Assert.Equal("Send SMS", lItem.Hint)
            Assert.Equal(DevTypes.CommunicationType.SMS, lStored())
            ChoiceItems(lBar)(1).PerformClick()
            Assert.Equal("Send e-mail", lItem.Hint)
            Assert.Equal(DevTypes.CommunicationType.Email, lStored())
            ' Choosing Letter sets the current choice back to Unknown but stores Letter.
            ChoiceItems(lBar)(0).PerformClick()
            Assert.Equal(DevTypes.CommunicationType.Unknown, lItem.CurrentChoice)
            Assert.Equal(DevTypes.CommunicationType.Letter, lStored())
            ' Every menu choice raised ItemClick once.
            Assert.Equal(3, lClicked)
        End Using
    End Sub

    <Fact>
    Public Sub RichTextToolbarFormatsTheSelection()
        Using f As Form = ShownForm()
            ' A known starting font size makes the change to 14 visible.
            Dim lBox As New TorriTixRichTextBox() With {.Dock = DockStyle.Fill, .Text = "Hello world", .Font = New Font(FontFamily.GenericSansSerif, 10)}
            f.Controls.Add(lBox)
            Dim lManager As New BarManager() With {.Form = f}
            Dim lMenuBar As New TorriTixRichTextBoxMenuBar()
            lManager.Bars.Add(lMenuBar)
            ' Bar and box are linked both ways, so the buttons act on the box and the box can
            ' reach the bar.
            lMenuBar.RichTextBox = lBox
            lBox.RichTextMenuBar = lMenuBar
            ' Formatting applies to the first five characters, which are selected here.
            lBox.Select(0, 5)
            For Each lName As String In {"BoldBarButtonItem", "ItalicBarButtonItem", "UnderlineBarButtonItem", "CenterBarButtonItem"}
                ItemOf(lMenuBar, lName).PerformClick()
            Next
            Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline, lBox.SelectionFont.Style)
            Assert.Equal(HorizontalAlignment.Center, lBox.SelectionAlignment)
            ' Clicking italic again turns it off without touching bold.
            ItemOf(lMenuBar, "ItalicBarButtonItem").PerformClick()
            Assert.False(lBox.SelectionFont.Italic)
            Assert.True(lBox.SelectionFont.Bold)

            Dim lSize As ToolStripComboBox = CType(ItemOf(lMenuBar, "FontSizeBarEditItem"), ToolStripComboBox)
            ' Picking an entry in the size list applies it straight away.
            lSize.SelectedItem = "14"
            Assert.Equal(14.0F, lBox.SelectionFont.Size)
            Dim lFont As ToolStripComboBox = CType(ItemOf(lMenuBar, "FontBarEditItem"), ToolStripComboBox)
            Dim lFamily As String = FontFamily.GenericMonospace.Name
            lFont.SelectedItem = lFamily
            Assert.Equal(lFamily, lBox.SelectionFont.FontFamily.Name)

            Dim lColor As ToolStripSplitButton = CType(ItemOf(lMenuBar, "FontColorBarButtonItem"), ToolStripSplitButton)
            ' The colour drop-down hosts a control whose first child is a tab control; the first
            ' control on its first page is the colour grid.
            Dim lTabs As XtraTabControl = CType(CType(lColor.DropDown.Items(0), ToolStripControlHost).Control.Controls(0), XtraTabControl)
            Dim lCells As Control = lTabs.TabPages(0).Controls(0)
            ' OnMouseClick is protected, so it is invoked by reflection; the point 85,5 must fall
            ' on the cell that produces red, so a change to the grid's layout breaks this.
            GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lCells, {New MouseEventArgs(MouseButtons.Left, 1, 85, 5, 0)})
            Assert.Equal(Color.Red.ToArgb(), lBox.SelectionColor.ToArgb())

        End Using
    End Sub

    Private Shared Function ItemOf(pBar As Bar, pName As String) As ToolStripItem
        ' First throws when no item has the name; the private field on the item's first link holds
        ' its ToolStrip item.
        Dim lItem As BarItem = pBar.Manager.Items.Cast(Of BarItem)().First(Function(b) b.Name = pName)
        Return CType(GetType(BarItemLink).GetField("ToolStripItem", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(lItem.Links(0)), ToolStripItem)
    End Function

    Private Shared Function Button(pUC As Control, pName As String) As SimpleButton
        ' Searches only direct children by name, and returns Nothing when the button is nested
        ' deeper or renamed.
        Return CType(pUC.Controls(pName), SimpleButton)
    End Function

    <Fact>
    Public Sub ShowMoreLessStepsThroughThreeLevels()
        Using f As Form = ShownForm()
            Dim lUC As New TorriTixShowMoreLessUC()
            f.Controls.Add(lUC)
            ' Lets the control finish creating and laying out before its buttons are clicked.
            Application.DoEvents()
            Dim lChanged As Integer = 0, lAdded As Integer = 0, lHidden As Integer = 0
            AddHandler lUC.ChangedState, Sub() lChanged += 1
            AddHandler lUC.AddNewRow, Sub() lAdded += 1
            AddHandler lUC.HideControl, Sub() lHidden += 1
            ' At the starting level, 1, "less" is unavailable; two clicks reach level 3, where
            ' "more" is disabled.
            Assert.False(Button(lUC, "ShowLessSimpleButton").Enabled)
            Button(lUC, "ShowMoreSimpleButton").PerformClick()
            Button(lUC, "ShowMoreSimpleButton").PerformClick()
            Assert.Equal(3, lUC.Level)
            Assert.False(Button(lUC, "ShowMoreSimpleButton").Enabled)
            Assert.True(Button(lUC, "ShowLessSimpleButton").Enabled)
            ' One ChangedState per click; setting Level to the value it already has raises
            ' nothing.
            Assert.Equal(2, lChanged)
            lUC.Level = 3
            Assert.Equal(2, lChanged)
            Button(lUC, "AddNewRowSimpleButton").PerformClick()
            Button(lUC, "HideSimpleButton").PerformClick()
            ' Each button raises its own event once.
            Assert.Equal({1, 1}, {lAdded, lHidden})
            ' Turning on automatic rows hides the add button and leaves the hide button at 24 by
            ' 24.
            lUC.AutoAddNewRow = True
            Assert.False(Button(lUC, "AddNewRowSimpleButton").Visible)
            Assert.Equal(New Size(24, 24), Button(lUC, "HideSimpleButton").Size)
        End Using
    End Sub

    <Fact>
    Public Sub UpDownRaisesButtonAndTextEvents()
        Using f As Form = ShownForm()
            Dim lUC As New TorriTixUpDownUC()
            f.Controls.Add(lUC)
            Dim lUp As Integer = 0, lDown As Integer = 0
            Dim lSender As Object = Nothing
            AddHandler lUC.UpButtonClicked, Sub() lUp += 1
            AddHandler lUC.DownButtonClicked, Sub() lDown += 1
            AddHandler lUC.DisplayTextChanged, Sub(s, e) lSender = s
            ' SimpleButton2 raises the up event and SimpleButton1 the down event.
            Button(lUC, "SimpleButton2").PerformClick()
            Button(lUC, "SimpleButton2").PerformClick()
            Button(lUC, "SimpleButton1").PerformClick()
            Assert.Equal({2, 1}, {lUp, lDown})
            lUC.DisplayText = "12"
            ' The text-change event's sender is the inner editor, not the user control, and
            ' DisplayText ends up in the editor's EditValue.
            Assert.Same(lUC.TextEdit, lSender)
            Assert.Equal("12", lUC.TextEdit.EditValue)
            ' EnableText switches the inner editor's Enabled state.
            lUC.EnableText = False
            Assert.False(lUC.TextEdit.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TreeListViewStateRestoresExpandedSelectedAndFocusedNodes()
        Dim lTable As New DataTable()
        lTable.Columns.Add("ID", GetType(Integer))
        lTable.Columns.Add("ParentID", GetType(Integer))
        lTable.Columns.Add("Name", GetType(String))
        ' DBNull as the parent marks the two roots; node 3 sits two levels down under node 2.
        For Each r As Object() In {New Object() {1, DBNull.Value, "Dogs"}, New Object() {2, 1, "Terriers"}, New Object() {3, 2, "Fox"}, New Object() {4, DBNull.Value, "Cats"}, New Object() {5, 4, "Persian"}}
            lTable.Rows.Add(r)
        Next
        Using f As Form = ShownForm()
            ' The key and parent field names keep the tree's defaults, which these column names
            ' must match.
            Dim lTree As New TreeList() With {.Dock = DockStyle.Fill, .DataSource = lTable}
            f.Controls.Add(lTree)
            Dim lState As New TorriTixTreeListViewState(lTree)
            lTree.FocusedNode = lTree.FindNodeByKeyID(3)
            lTree.Selection.Add(lTree.FindNodeByKeyID(5))
            ' Saved with node 3 focused and node 5 selected; the later assertions show that nodes
            ' 1 and 2 were expanded at that moment and node 4 was not.
            lState.SaveState()

            ' Collapsing, clearing and refocusing mean any restored state must come from
            ' LoadState.
            lTree.CollapseAll()
            lTree.Selection.Clear()
            lTree.FocusedNode = lTree.FindNodeByKeyID(4)
            ' True when every saved node is found again.
            Assert.True(lState.LoadState())
            Assert.Equal(3, lTree.FocusedNode("ID"))
            Assert.True(lTree.FindNodeByKeyID(1).Expanded AndAlso lTree.FindNodeByKeyID(2).Expanded)
            Assert.False(lTree.FindNodeByKeyID(4).Expanded)
            Assert.Contains(lTree.FindNodeByKeyID(5), lTree.Selection)

            ' Removes the third row, node 3, which was the focused node, then rebinds the tree.
            lTable.Rows.RemoveAt(2)
            lTree.DataSource = lTable
            ' A missing node makes LoadState return False, yet it still restores what it can, such
            ' as node 2's expansion.
            Assert.False(lState.LoadState())
            Assert.True(lTree.FindNodeByKeyID(2).Expanded)
        End Using
    End Sub

End Class
