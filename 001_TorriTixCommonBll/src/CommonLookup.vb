' Declares an otherwise empty class holding one private string constant.
Imports pvDal
Public Class CommonLookup
    Private Const CCOL_ID As String = "col_ID"
    

End Class
