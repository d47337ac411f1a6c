''' <summary>
''' Form contract for requery, close, record navigation by Int64 id, save, GetID, and FormValue,
''' which has the same shape as IFormControl.SetFormValue.
''' </summary>
Public Interface IPVForm

    Sub Requery()
    Sub CloseForm()
    Sub GotoRec(pId As Int64)
    Sub SaveRec()
    Function GetID() As Int64
    Sub FormValue(ByRef pValues() As Object, Optional pSetValue As Boolean = True)
    
End Interface
