Imports System.Data
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Fennoren.Bill.Transaction
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Interfaces
''' <summary>
''' Prints bills from the throwaway database that pgtmp.sh starts, loaded with rows.sql.
''' </summary>
Public Class BillPrintTests
    Shared Sub New()
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "rows.sql")))
    End Sub

    Private Shared Sub Execute(ByVal Sql As String)
        Using Con As DbConnection = GetConnection()
            Con.Open()
            NewCommand(Con, Sql).ExecuteNonQuery()
        End Using
    End Sub

    ' As the shop program does it: set the bill on an IBillPrint and call CreatePrint.
    Private Shared Function Print(ByVal Store As Integer, ByVal Series As String, ByVal Number As Integer, Optional ByVal Printer As IBillPrint = Nothing) As RBill4Cyravio
        If Printer Is Nothing Then Printer = New Cyravio()
        Printer.StoreCode = Store
        Printer.TransactionDate = New Date(2026, 12, 1)
        Printer.TransactionSeries = Series
        Printer.TransactionNumber = Number
        Return Printer.CreatePrint()
    End Function

    <Fact>
    Public Sub CreatePrint_FillsTheReportFromTheBill()
        Dim Printer As New Cyravio()
        Dim Report As RBill4Cyravio = Print(1, "A", 125, Printer)
        Assert.Equal("1", Printer.Result)
        Assert.Equal("Lotus Spa", Report.lblStoreName.Text)
        Assert.Equal("12 Park Street, First Floor, " & vbCrLf & "Near the Station, Chennai - 600001." & vbCrLf & "Phone : 044-2811234", Report.lblStoreAddress.Text)
        Assert.Equal("STC# : STC-4711", Report.lblstc.Text)
        Assert.Equal("Meera Raman" & vbCrLf & "4 Lake View Road," & vbCrLf & "Chennai - 600028" & vbCrLf & "Phone : 044-2499876/98400 12345", Report.lblCusDetails.Text)
        Assert.Equal("A125", Report.CellBNo.Text)
        Assert.Equal("14:30:00", Report.cellTime.Text)
        Assert.Equal(CStr(New Date(2026, 12, 1)), Report.celldate.Text)
        Assert.Equal("12.00 % :", Report.lblTax.Text)
        Assert.Equal("186.06", Report.CellTax.Text)
        Assert.Equal("1736.56", Report.cellnet.Text)
        Assert.Equal("0.44", Report.cellRod.Text)
        Assert.Equal("0.00", Report.cellDisc.Text)
        Assert.Equal("anita", Report.lblUser.Text)
        Dim Lines As DataTable = CType(Report.DataSource, DataSet).Tables(Report.DataMember)
        Assert.Equal(32, Lines.Rows.Count)
        Assert.Equal("Manicure", Lines.Rows(1)("ProductName"))
    End Sub

    <Fact>
    Public Sub PrintedReport_ListsTheLinesAndSumsTheTotal()
        Dim Printed As String = Path.GetTempFileName()
        Dim Report As RBill4Cyravio = Print(1, "A", 125)
        ' Printed twice, as after a preview: the second printout does not add the amounts again.
        Report.ExportToText(Printed)
        Report.ExportToText(Printed)
        Dim Lines As String() = File.ReadAllLines(Printed)
        Assert.Contains("1" & vbTab & "Head Massage" & vbTab & "Kavitha" & vbTab & "1200.00" & vbTab & "1200.00", Lines)
        Assert.Contains("2" & vbTab & "Manicure" & vbTab & "Divya" & vbTab & "350.50" & vbTab & "350.50", Lines)
        ' The header's BillAmount is 999: the printed Total is the sum of the lines.
        Assert.Contains("Total :" & vbTab & "1550.50", Lines)
        ' Where the decimal separator is a comma, the cents still add up.
        Dim Culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Try
            Report.ExportToText(Printed)
        Finally
            Thread.CurrentThread.CurrentCulture = Culture
        End Try
        Assert.Contains("Total :" & vbTab & "1550,50", File.ReadAllLines(Printed))
    End Sub

    <Theory>
    <InlineData(0, "A", 1)>
    <InlineData(3, "A", 1)>
    <InlineData(1, "A", 99)>
    <InlineData(1, "Z", 1)>
    Public Sub UnreadableBill_ComesBackUnfilled(ByVal Store As Integer, ByVal Series As String, ByVal Number As Integer)
        Dim Printer As New Cyravio()
        Dim Report As RBill4Cyravio = Print(Store, Series, Number, Printer)
        Assert.NotEqual("1", Printer.Result)
        Assert.Equal("Store Name", Report.lblStoreName.Text)
        Assert.Null(Report.CellBNo.Text)
        Assert.Null(Report.DataSource)
    End Sub

    <Fact>
    Public Sub Store_WithoutBrandAddressOrTaxNumber()
        Dim Report As RBill4Cyravio = Print(2, "A", 1)
        Assert.Equal("Fennoren Shop", Report.lblStoreName.Text)
        Assert.Equal("Mumbai." & vbCrLf, Report.lblStoreAddress.Text)
        Assert.Null(Report.lblstc.Text)
        Execute("DELETE FROM Setup")
        Try
            Assert.Null(Print(2, "A", 1).lblStoreName.Text)
        Finally
            Execute("INSERT INTO Setup VALUES (1, 'Fennoren Shop')")
        End Try
    End Sub

    <Theory>
    <InlineData(1, "Ravi" & vbCrLf & "Block C," & vbCrLf & "Madurai" & vbCrLf & "Phone : 0452-22001")>
    <InlineData(2, "Asha" & vbCrLf & "Phone : 98840 55555")>
    <InlineData(3, "Gopal" & vbCrLf & "Not Furnished")>
    <InlineData(4, "Walk-in Guest")>
    Public Sub Guest_PrintsWhatTheBillKnowsOfTheCustomer(ByVal Number As Integer, ByVal Guest As String)
        Assert.Equal(Guest, Print(1, "B", Number).lblCusDetails.Text)
    End Sub

    <Theory>
    <InlineData(1, 32, "Service Tax @ :")>
    <InlineData(2, 32, "Service Tax @ :")>
    <InlineData(3, 64, "12.00 % :")>
    Public Sub Lines_ArePaddedTo32AndTaxLabelComesFromTheFirst(ByVal Number As Integer, ByVal Rows As Integer, ByVal Label As String)
        Dim Report As RBill4Cyravio = Print(1, "C", Number)
        Assert.Equal(Rows, CType(Report.DataSource, DataSet).Tables(0).Rows.Count)
        Assert.Equal(Label, Report.lblTax.Text)
    End Sub

    <Theory>
    <InlineData(1, "0.00")>
    <InlineData(2, "5.00")>
    Public Sub FullDiscount_PrintsVatBelowOneAsZero(ByVal Number As Integer, ByVal Tax As String)
        Assert.Equal(Tax, Print(1, "D", Number).CellTax.Text)
    End Sub
End Class
