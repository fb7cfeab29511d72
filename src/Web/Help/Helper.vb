Imports System.Data.Common
Imports Fennoren.Shopaid.Data4Sql
Namespace Web.Help
    Public Class Helper
        ''' <summary>
        ''' Runs the stored procedure with the one value on a connection of its own and returns the
        ''' XML it gives, "" when it gives none.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Integer) As String
            Using Con As DbConnection = GetConnection()
                Con.Open()
                Dim Cmd As DbCommand = NewCommand(Con, ProcedureName, Value)
                Cmd.CommandType = CommandType.StoredProcedure
                Return Convert.ToString(Cmd.ExecuteScalar())
            End Using
        End Function
    End Class
End Namespace
