''' <summary>
''' A small customer form: Enter and Shift+Enter move between the fields in EnterIndex order (the
''' focused one turns light yellow), and the breed list finds a breed as you type.
''' Argument: a .png path saves a picture of the form and ends.
''' </summary>
Module Program

    Sub Main(ByVal pArgs As String())
        Application.EnableVisualStyles()
        Dim lForm As New XtraForm() With {.Text = "TorriTix.Common.Controls", .Size = New Size(360, 240)}
        Dim lHelper As New EnterKeyHelper() With {.EnterColor = Color.LightYellow}
        ' lIndex is both the row and the Enter order. Field y is 12 + (lIndex-1)*32, so Name sits
        ' at 12, Phone at 44, Breed at 76 and Note at 108, above the button at 150.
        Dim lIndex As Integer = 1
        For Each lCaption As String In {"Name", "Phone", "Breed", "Note"}
            ' Labels sit 4 pixels lower than their fields (16 against 12) so that their text lines
            ' up with the editor's text.
            lForm.Controls.Add(New LabelControl() With {.Text = lCaption, .Location = New Point(12, 16 + (lIndex - 1) * 32), .AutoSize = True})
            Dim lField As Control
            If lCaption = "Breed" Then
                lField = CreateBreedList()
            Else
                lField = New TextEdit()
            End If
            lField.Location = New Point(80, 12 + (lIndex - 1) * 32)
            lField.Width = 250
            lForm.Controls.Add(lField)
            lHelper.SetEnterIndex(lField, lIndex)
            lIndex += 1
        Next
        lForm.Controls.Add(New SimpleButton() With {.Text = "Close", .DialogResult = DialogResult.OK, .Location = New Point(255, 150)})

        If pArgs.Length > 0 Then
            ' Manual placement keeps the form at its Location, so the screen area copied below is
            ' known.
            lForm.StartPosition = FormStartPosition.Manual
            lForm.Show()
            ' Controls(0) is the Name label, so Controls(1) is the Name field, which gets the
            ' focus colour in the picture.
            lForm.Controls(1).Focus()
            ' DoEvents lets the form paint before the copy. CopyFromScreen takes whatever is on
            ' screen there, so a window lying over the form would be captured too.
            Application.DoEvents()
            Using lImage As New Bitmap(lForm.Width, lForm.Height), g As Graphics = Graphics.FromImage(lImage)
                g.CopyFromScreen(lForm.Location, Point.Empty, lForm.Size)
                lImage.Save(pArgs(0), Imaging.ImageFormat.Png)
            End Using
            Return
        End If
        Application.Run(lForm)
    End Sub

    Private Function CreateBreedList() As TaldaVo
        Dim lTable As New DataTable()
        lTable.Columns.Add("Name")
        lTable.Columns.Add("Group")
        For Each lRow As String() In {New String() {"Beagle", "Hound"}, New String() {"Bernese", "Working"}, New String() {"Boxer", "Working"}, New String() {"Collie", "Herding"}, New String() {"Poodle", "Toy"}}
            lTable.Rows.Add(lRow)
        Next
        ' ColumnWidths and ColumnNames list one entry per column, separated by semicolons: 150
        ' pixels for Name and 100 for Group.
        Dim lList As New TaldaVo() With {.ColumnWidths = "150;100", .ColumnNames = "Name;Group", .DisplayMember = "Name"}
        For Each lItem As DataRowView In lTable.DefaultView
            ' The items are the DataRowViews themselves, and DisplayMember "Name" picks which
            ' column's text each one shows.
            lList.Items.Add(lItem)
        Next
        Return lList
    End Function

End Module
