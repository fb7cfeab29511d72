Namespace Shopaid.Interfaces
    ''' <summary>
    ''' A bill printer: the shop program sets which transaction to print, calls CreatePrint and
    ''' prints the report that comes back.
    ''' </summary>
    Public Interface IBillPrint
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Function CreatePrint() As Object
    End Interface
End Namespace
