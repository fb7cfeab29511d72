Imports System.Globalization
Imports DevExpress.XtraReports.UI
Imports Fennoren.Bill.Transaction
''' <summary>
''' Does the shop program's part: sets which bill to print, calls CreatePrint and prints the report
''' that comes back into a text file; a bill that could not be read is printed as it came back, and
''' the program says why and exits 1.
''' </summary>
Module Program
    Function Main(ByVal Args As String()) As Integer
        If Args.Length <> 5 Then
            Console.Error.WriteLine("usage: BillPrint.exe <store code> <date yyyy-MM-dd> <series> <number> <output file>")
            Return 2
        End If
        Dim Printer As New Cyravio()
        Printer.StoreCode = CInt(Args(0))
        Printer.TransactionDate = Date.ParseExact(Args(1), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        Printer.TransactionSeries = Args(2)
        Printer.TransactionNumber = CInt(Args(3))
        Printer.FilePath = Args(4)
        CType(Printer.CreatePrint(), XtraReport).ExportToText(Printer.FilePath)
        If Printer.Result <> "1" Then
            Console.Error.WriteLine("bill not read: " & Printer.Result)
            Return 1
        End If
        Return 0
    End Function
End Module
