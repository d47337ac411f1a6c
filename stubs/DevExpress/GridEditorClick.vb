' Stand-in for DevExpress (XtraGrid): the mouse-down that opens a grid cell's editor reaches that editor too, so a check box cell toggles on that same click.

Namespace DevExpress.XtraEditors

    Partial Public Class BaseEdit
        Friend Overridable Sub OpeningClick(e As MouseEventArgs)
            OnMouseDown(e)
        End Sub
    End Class

    Partial Public Class CheckEdit
        Friend Overrides Sub OpeningClick(e As MouseEventArgs)
            Checked = Not Checked
            MyBase.OpeningClick(e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Partial Public Class GridView
        ''' <summary>A Boolean cell opens a CheckEdit, any other a TextEdit.</summary>
        Private Function NewEditor() As BaseEdit
            If Grid.CurrentCell.ValueType Is GetType(Boolean) Then Return New CheckEdit()
            Return New TextEdit()
        End Function

        Private Sub ShowEditorOnClick(e As DataGridViewCellMouseEventArgs)
            If m_Editor IsNot Nothing Then Return
            ShowEditor()
            If m_Editor IsNot Nothing Then m_Editor.OpeningClick(New MouseEventArgs(e.Button, e.Clicks, 0, 0, e.Delta))
        End Sub
    End Class

End Namespace
