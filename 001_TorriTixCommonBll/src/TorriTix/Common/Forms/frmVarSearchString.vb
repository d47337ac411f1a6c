' Exposes the form's search text box as a SearchString property that callers can read and preset.
Imports TorriTix.Common.Bll
Imports TorriTix.Common.Forms

Namespace Global.TorriTix.Common.Forms
    Public Class frmVarSearchString

        Public Property SearchString() As String

            Get
                Return Me.txtSearchString.Text
            End Get

            Set(ByVal Value As String)
                Me.txtSearchString.EditValue = Value
                ' Selecting all of the text lets the user's first keystroke replace the preset
                ' value.
                Me.txtSearchString.SelectAll()
            End Set

        End Property

    End Class

End Namespace
