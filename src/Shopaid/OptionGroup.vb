Imports System.Data.Common
Imports Fennoren.Shopaid.Data4Sql
Namespace Shopaid
    ''' <summary>
    ''' The option group row that the filter selects, and its parameters for a store.
    ''' </summary>
    Public Class OptionGroup
        Private GroupRow As DataRow
        Private Con As DbConnection

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            GroupRow = LoadRow("OptionGroup", Filter, Con)
            Me.Con = Con
        End Sub

        ''' <summary>
        ''' The group's parameters for the store, as &lt;BillOptions&gt;&lt;Parameter .../&gt;&lt;/BillOptions&gt;.
        ''' </summary>
        Public Function GetOptionParametersXML(ByVal StoreCode As Integer) As String
            If GroupRow Is Nothing Then Return "<BillOptions />"
            Return Read2Xml(NewCommand(Con, "SELECT ParameterKey AS ""ParameterKey"", ParameterValue AS ""ParameterValue"" FROM OptionParameter WHERE OptionGroupId = $1 AND StoreCode = $2", GroupRow("OptionGroupId"), StoreCode), "BillOptions", "Parameter")
        End Function
    End Class
End Namespace
