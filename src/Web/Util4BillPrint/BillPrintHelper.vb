Imports System.Data.Common
Imports System.IO
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Data4Sql
Namespace Web.Util4BillPrint
    ''' <summary>
    ''' Reads a bill for printing; the parameters are the keys SCode, BDate, BSeries and BNumber.
    ''' </summary>
    Public Class BillPrintHelper
        Private Const BillFilter As String = " WHERE StoreCode = $1 AND BillDate = $2 AND BillSeries = $3 AND BillNumber = $4"

        Private Shared Function BillCommand(ByVal Con As DbConnection, ByVal Sql As String, ByVal Params As Hashtable) As DbCommand
            Return NewCommand(Con, Sql + BillFilter, Params("SCode"), Params("BDate"), Params("BSeries"), Params("BNumber"))
        End Function

        ''' <summary>
        ''' The bill header as &lt;BillInfo&gt;&lt;BillHeader .../&gt;&lt;/BillInfo&gt;, or "No Record Found".
        ''' </summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal Report As MISReports) As String
            Dim Result As String = Read2Xml(BillCommand(Con, "SELECT CustomerCode AS ""CustomerCode"", CustomerName AS ""CustomerName"", BillTime AS ""BillTime"", BillAmount AS ""BillAmount"", GrossAmount AS ""GrossAmount"", TotalVAT AS ""TotalVAT"", ROD AS ""ROD"", DiscountPercentage AS ""DiscountPercentage"", DiscountAmount AS ""DiscountAmount"", UserName AS ""UserName"" FROM BillHeader", Params), "BillInfo", "BillHeader")
            If Not Result.Contains("<BillHeader ") Then Return "No Record Found"
            Return Result
        End Function

        ''' <summary>
        ''' The bill lines as &lt;BillInfo&gt; with one Products element a line, with their schema so
        ''' that the Products table is there even without lines and a null value reads back as null. The
        ''' numbers go as text, as the header's do, so that the report prints and adds them alike in
        ''' every culture.
        ''' </summary>
        Public Shared Function GetBillCopyDetail4CyravioPrint(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal Report As MISReports) As String
            Dim Lines As New DataSet("BillInfo")
            Using Reader As DbDataReader = BillCommand(Con, "SELECT SNo AS ""SNo"", ProductName AS ""ProductName"", Salesman AS ""Salesman"", Rate::text AS ""Rate"", Amount::text AS ""Amount"", SalesTax::text AS ""SalesTax"" FROM BillDetail", Params).ExecuteReader()
                Lines.Tables.Add("Products").Load(Reader)
            End Using
            For Each Column As DataColumn In Lines.Tables(0).Columns
                Column.ColumnMapping = MappingType.Attribute
            Next
            Dim Writer As New StringWriter
            Lines.WriteXml(Writer, XmlWriteMode.WriteSchema)
            Return Writer.ToString
        End Function
    End Class
End Namespace
