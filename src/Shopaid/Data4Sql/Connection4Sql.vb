Imports System.Configuration
Imports System.Data.Common
Imports System.Globalization
Imports System.Xml
Namespace Shopaid.Data4Sql
    ''' <summary>
    ''' The database connection, made by the provider that the host's App.config names, and the
    ''' reads that the lookups share.
    ''' </summary>
    Public Module Connection4Sql
        ''' <summary>
        ''' The name of the connection string in the host's App.config.
        ''' </summary>
        Public Const ConnectionName As String = "Fennoren"

        Public Function GetConnection() As DbConnection
            Dim Setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(ConnectionName)
            Dim Con As DbConnection = DbProviderFactories.GetFactory(Setting.ProviderName).CreateConnection()
            Con.ConnectionString = Setting.ConnectionString
            Return Con
        End Function

        ' Each value becomes a positional parameter: $1, $2 and so on in the SQL.
        Friend Function NewCommand(ByVal Con As DbConnection, ByVal Sql As String, ByVal ParamArray Values() As Object) As DbCommand
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = Sql
            For Each Value As Object In Values
                Dim Param As DbParameter = Cmd.CreateParameter()
                Param.Value = Value
                Cmd.Parameters.Add(Param)
            Next
            Return Cmd
        End Function

        ' The first row that the filter selects in the table, or Nothing.
        Friend Function LoadRow(ByVal Table As String, ByVal Filter As String, ByVal Con As DbConnection) As DataRow
            Dim Rows As New DataTable
            Using Reader As DbDataReader = NewCommand(Con, "SELECT * FROM " + Table + " WHERE " + Filter).ExecuteReader()
                Rows.Load(Reader)
            End Using
            If Rows.Rows.Count = 0 Then Return Nothing
            Return Rows.Rows(0)
        End Function

        ' One RowName element a row under RootName, each column an attribute, "" where it is null.
        Friend Function Read2Xml(ByVal Cmd As DbCommand, ByVal RootName As String, ByVal RowName As String) As String
            Dim Doc As New XmlDocument
            Dim Root As XmlElement = Doc.AppendChild(Doc.CreateElement(RootName))
            Using Reader As DbDataReader = Cmd.ExecuteReader()
                While Reader.Read()
                    Dim Row As XmlElement = Root.AppendChild(Doc.CreateElement(RowName))
                    For i As Integer = 0 To Reader.FieldCount - 1
                        Row.SetAttribute(Reader.GetName(i), Convert.ToString(Reader(i), CultureInfo.InvariantCulture))
                    Next
                End While
            End Using
            Return Doc.OuterXml
        End Function
    End Module
End Namespace
