' Contract for a form that exposes its hosting main form, its IVarFormControl and its form and
' script parameter objects, plus wait or default cursor switching and plain or formatted debug
' printing.
Imports TorriTix.Common.DevTypes
Imports TorriTix.BaseGui

Public Interface IVarForm

#Region " Control "

  ReadOnly Property MainForm() As IFormControl
  ReadOnly Property VarFormControl() As IVarFormControl

#End Region

#Region " Parameter "

  ReadOnly Property VarFormParameter() As VarFormParameter
  ReadOnly Property VarFormScriptParameter() As VarFormScriptParameter

#End Region

#Region " Methods "

  Sub SetWaitCursor()
  Sub SetDefaultCursor()

  Sub DebugPrint(ByVal pMessage As String)
  Sub DebugPrint(ByVal pFormat As String, ByVal ParamArray pParameters As Object())

#End Region

End Interface
