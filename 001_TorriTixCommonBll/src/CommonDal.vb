' Runs a named stored procedure through a new pvDalc.DalSql created on each call. The procedure is
' loaded first and its parameters are added after it. RunProcedure then loads the rows into a
' table named by sTableName and returns the DAL result. DbReturnValue executes without loading
' rows and returns the procedure's integer return value.
Imports TorriTix.Classes
Imports pvDalc
Imports pvDalc.Sql
Imports pvDalc.Sql.StoredProcedures

Public Class CommonDal

    Inherits pvDalc.DalBase

#Region " Visible protected (Inheritables) "

    Public Function RunProcedure( _
                       ByVal sSPName As String, _
                       ByVal oParams() As SqlParameter, _
                       ByVal sTableName As String) As pvDalc.IDalResult

        Dim da As New pvDalc.DalSql()

        With da

            .StoredProcedure.Load(sSPName)

            ' Load params
            .AddParameters(oParams)

            ' Get data
            .Load(sTableName)

            Return .ToDalResult

        End With

    End Function

    Public Function DbReturnValue(ByVal sSPName As String, ByVal oParams() As SqlParameter) As Integer

        Dim da As New pvDalc.DalSql()

        With da

            ' Load procedure
            .StoredProcedure.Load(sSPName)

            ' Load params
            .AddParameters(oParams)

            ' Load params by selected columns
            .Execute()

            ' This reads the procedure's own return value, not a row count or a column value.
            Return .GetReturnValue

        End With

    End Function

#End Region

End Class
