' Builds a filled bill report for one stored transaction through the IBillPrint contract: a caller
' sets the store code, transaction date, series and number, then calls CreatePrint. CreatePrint
' opens a connection, fetches the bill header and detail as XML, looks up store and customer
' details through stored procedures, and writes names, addresses, totals and tax into the report's
' labels while binding the product rows to its detail cells. Errors are caught inside CreatePrint,
' so the report object comes back either way and Result tells the caller whether it finished. The
' connection lives in a field and is closed in Finally when it is not already closed.
Option Explicit On

Imports System.IO
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Xml
Imports System.Text
Imports Fennoren.Web.Help.Helper
Imports Fennoren.Web.Util4BillPrint.BillPrintHelper
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.ShopaidExceptions
#Region " All Modules Namespace "
Namespace Bill.Transaction
#End Region
#Region " Main Class "
Public Class Cyravio
    Implements IBillPrint
#Region " Class Level Declaration "
    ''' <summary>
    ''' These fields back the IBillPrint properties. CreatePrint reads only the date, series, number
    ''' and store code, so those four must be set before it is called; terminal number, type, file
    ''' path and mode are only stored and returned.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private PrintResult As String = "1"
    ''' <summary>
    ''' Set afresh by each CreatePrint call and shared with the helper calls it makes, then closed
    ''' in its Finally block.
    ''' </summary>
    Private Con As DbConnection
#End Region

    Public Property FilePath() As String Implements IBillPrint.FilePath
        Get
            Return Me.Print_FilePath
        End Get
        Set(ByVal Value As String)
            Me.Print_FilePath = Value
        End Set
    End Property
    Public Property Mode() As String Implements IBillPrint.Mode
        Get
            Return Me.Print_Mode
        End Get
        Set(ByVal Value As String)
            Me.Print_Mode = Value
        End Set
    End Property
    Public Property StoreCode() As Integer Implements IBillPrint.StoreCode
        Get
            Return Me.Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Me.Print_StoreCode = Value
        End Set
    End Property
    Public Property TerminalNumber() As Integer Implements IBillPrint.TerminalNumber
        Get
            Return Me.Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Me.Print_TerminalNumber = Value
        End Set
    End Property
    Public Property TransactionDate() As Date Implements IBillPrint.TransactionDate
        Get
            Return Me.Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Me.Print_TransactionDate = Value
        End Set
    End Property
    Public Property TransactionNumber() As Integer Implements IBillPrint.TransactionNumber
        Get
            Return Me.Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Me.Print_TransactionNumber = Value
        End Set
    End Property
    Public Property TransactionSeries() As String Implements IBillPrint.TransactionSeries
        Get
            Return Me.Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Me.Print_TransactionSeries = Value
        End Set
    End Property
    Public Property Type() As String Implements IBillPrint.Type
        Get
            Return Me.Print_Type
        End Get
        Set(ByVal Value As String)
            Me.Print_Type = Value
        End Set
    End Property
    ' "1" when the last CreatePrint filled the report, else the message of the error that stopped it.
    Public ReadOnly Property Result() As String
        Get
            Return Me.PrintResult
        End Get
    End Property
    ''' <summary>
    ''' Returns the report as Object after storing "1" or the error message in PrintResult; the
    ''' caller should check Result rather than assume the returned report is complete.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IBillPrint.CreatePrint
        Dim ExceptionMessage As String = "1"
        Dim ClinicName As String
        Dim StoreAddress As New StringBuilder
        Dim ObjCustomerNode As XmlNode
        Dim FinalBNo As String
        Dim objBillDocument As XmlDocument
        Dim objStoreDetailsXmlDocument As XmlDocument
        Dim ObjBillHeaderDocument As XmlDocument
        Dim ObjBillHdNode As XmlNode
        Dim CustCode As String
        Dim objTemp As String
        Dim ObjStoreNode As XmlNode
        Dim ProductCount, LastPageCount As Integer
        Dim ThisReport As RBill4Cyravio
        Dim ObjPrintPatientNode As XmlNode
        Dim ObjParamTable As Hashtable
        Dim ObjOptionsDocument As New XmlDocument
        Dim ObjNumberSeries As NumberSeries
        Dim ObjCDocument As XmlDocument
        Dim ProductNodes As XmlNodeList
        Dim ObjOptionGroup As OptionGroup


        Try
            ThisReport = New RBill4Cyravio()
            ObjParamTable = New Hashtable
            Con = GetConnection()

            ' Opening a connection that is already open throws, so Open is called only when the
            ' state is not Open.
            If Not Con.State = ConnectionState.Open Then
                Con.Open()
            End If
            ' The table is new on each call, so each key is added once and Hashtable.Add cannot
            ' throw on a duplicate; the same four values drive both the header and the detail
            ' queries.
            ObjParamTable.Add("BDate", Print_TransactionDate)
            ObjParamTable.Add("BSeries", Print_TransactionSeries)
            ObjParamTable.Add("BNumber", Print_TransactionNumber)
            ObjParamTable.Add("SCode", Print_StoreCode)
            ' Series and number are joined with no separator, so series "A" with number 57 prints
            ' as "A57".
            FinalBNo = Print_TransactionSeries & Print_TransactionNumber
            Dim StrHDResult As String
            Dim strDDResult As String

            StrHDResult = GetBillCopyHeader4Print(Con, ObjParamTable, MIS_BILL)

            strDDResult = GetBillCopyDetail4CyravioPrint(Con, ObjParamTable, MISReports.MIS_BILL)

            ' Both results are loaded as XML; any text that is not well-formed XML makes LoadXml
            ' throw, which ends up in Result.
            ObjBillHeaderDocument = New XmlDocument
            ObjBillHeaderDocument.LoadXml(StrHDResult)
            objBillDocument = New XmlDocument
            objBillDocument.LoadXml(strDDResult)
            ' The store lookup runs only for a nonzero store code, and its text is accepted only
            ' if it contains "<StoreDetails>"; otherwise an ApplicationException carrying the
            ' header text and the procedure name is raised and becomes Result.
            If Print_StoreCode <> 0 Then
                objTemp = Fennoren.Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
                If objTemp.Contains("<StoreDetails>") Then
                    objStoreDetailsXmlDocument = New XmlDocument
                    objStoreDetailsXmlDocument.LoadXml(objTemp)
                Else
                    Throw New ApplicationException(StrHDResult + " - ssp_GetStoreDetails4PrintOut")
                End If
            End If
            ObjStoreNode = objStoreDetailsXmlDocument.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            ObjBillHdNode = ObjBillHeaderDocument.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            ' The code is read as text, and the test below compares it with numbers through
            ' implicit conversion; AndAlso stops at the first false test, so an empty code skips
            ' the numeric checks, while "0" or a negative code skips the customer lookup.
            CustCode = ObjBillHdNode.Attributes("CustomerCode").Value
            If CustCode <> "" AndAlso (Not CustCode = 0) AndAlso (CustCode > 0) AndAlso (Not CustCode Is Nothing) Then
                ' Same contract as the store lookup: the reply must contain "<CustomerDetails>" or
                ' the method stops with an ApplicationException.
                objTemp = Fennoren.Web.Help.Helper.GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", CustCode)
                If objTemp.Contains("<CustomerDetails>") Then
                    ObjCDocument = New XmlDocument
                    ObjCDocument.LoadXml(objTemp)
                    ObjCustomerNode = ObjCDocument.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")
                Else
                    Throw New ApplicationException(StrHDResult + " - ssp_GetCustomerDetails4PrintOut")
                End If
            End If
            ' With "No Record Found" this whole block is skipped, so names, addresses, product
            ' rows and totals stay empty and only the tax, discount, STC and user lines below are
            ' written.
            If StrHDResult <> "No Record Found" Then
                ProductNodes = objBillDocument.DocumentElement.SelectNodes("//BillInfo/Product")
                ObjOptionGroup = New OptionGroup("OptionGroupDescription = 'Bill'", Con)
                ' Single quotes in the series name are doubled before it is placed in the filter,
                ' so O'Neil becomes 'O''Neil'.
                ObjNumberSeries = New NumberSeries("SeriesName = '" + Replace(Print_TransactionSeries, "'", "''") + "'", Con)
                ' The store's brand name is preferred; when it is empty, Setup row 1 supplies the
                ' name, and if that row is missing the exception is swallowed and the label gets
                ' no name.
                If ObjStoreNode.Attributes("StoreBrandName").Value <> "" AndAlso Not ObjStoreNode.Attributes("StoreBrandName").Value Is Nothing Then
                    ClinicName = ObjStoreNode.Attributes("StoreBrandName").Value
                Else
                    Try
                        Dim ObjSetup As Setup
                        ObjSetup = New Setup("SetupId = 1", Con)
                        ClinicName = ObjSetup.Information
                    Catch snf As SetupNotFoundException
                    End Try
                End If
                ' A fresh report replaces the one made before the Try, and every label below is
                ' written on this instance.
                ThisReport = New RBill4Cyravio
                ThisReport.lblStoreName.Text = ClinicName
                ' Address parts are appended only when present, each followed by ", ", with city
                ' always written: Address1 "12 Main St", Address2 "", Address3 "Block B", city
                ' "Springfield", pincode "12345" gives "12 Main St, Block B, Springfield - 12345."
                ' and a new line.
                If ObjStoreNode.Attributes("Address1").Value <> "" Then
                    StoreAddress.Append(ObjStoreNode.Attributes("Address1").Value + ", ")
                End If
                If ObjStoreNode.Attributes("Address2").Value <> "" Then
                    StoreAddress.Append(ObjStoreNode.Attributes("Address2").Value + ", " + ControlChars.NewLine)
                End If
                If ObjStoreNode.Attributes("Address3").Value <> "" Then
                    StoreAddress.Append(ObjStoreNode.Attributes("Address3").Value + ", ")
                End If
                If ObjStoreNode.Attributes("Pincode").Value <> "" Then
                    StoreAddress.Append(ObjStoreNode.Attributes("CityName").Value + " - " + ObjStoreNode.Attributes("Pincode").Value + "." + ControlChars.NewLine)
                Else
                    StoreAddress.Append(ObjStoreNode.Attributes("CityName").Value + "." + ControlChars.NewLine)
                End If
                If ObjStoreNode.Attributes("LandLine").Value <> "" Then
                    StoreAddress.Append("Phone : " + ObjStoreNode.Attributes("LandLine").Value)
                End If
                ThisReport.lblStoreAddress.Text = StoreAddress.ToString
                If Not ObjCustomerNode Is Nothing Then
                    ' Val returns 0 for text that does not start with a number, so such a code
                    ' takes the name-only branch below.
                    If Val(ObjCustomerNode.Attributes("CustomerCode").Value) <> 0 Then
                        Dim CustomerAddress As New StringBuilder
                        If ObjCustomerNode.Attributes("CAAddress1").Value <> "" Then CustomerAddress.Append(ObjCustomerNode.Attributes("CAAddress1").Value + "," + ControlChars.NewLine)
                        If ObjCustomerNode.Attributes("CAAddress2").Value <> "" Then CustomerAddress.Append(ObjCustomerNode.Attributes("CAAddress2").Value + "," + ControlChars.NewLine)
                        If ObjCustomerNode.Attributes("CAAddress3").Value <> "" Then CustomerAddress.Append(ObjCustomerNode.Attributes("CAAddress3").Value + "," + ControlChars.NewLine)
                        If ObjCustomerNode.Attributes("CACityName").Value <> "" Then
                            If ObjCustomerNode.Attributes("CAPinCode").Value <> "" Then
                                CustomerAddress.Append(ObjCustomerNode.Attributes("CACityName").Value + " - " + ObjCustomerNode.Attributes("CAPinCode").Value + ControlChars.NewLine)
                            Else
                                CustomerAddress.Append(ObjCustomerNode.Attributes("CACityName").Value + ControlChars.NewLine)
                            End If
                        End If
                        ' Both numbers print as "Phone : landline/mobile", one number prints
                        ' alone, and with neither no phone line is added.
                        If ObjCustomerNode.Attributes("CALandLine").Value <> "" And ObjCustomerNode.Attributes("CAMobile").Value <> "" Then
                            CustomerAddress.Append("Phone : " + ObjCustomerNode.Attributes("CALandLine").Value + "/" + ObjCustomerNode.Attributes("CAMobile").Value)

                        ElseIf ObjCustomerNode.Attributes("CALandLine").Value <> "" And ObjCustomerNode.Attributes("CAMobile").Value = "" Then
                            CustomerAddress.Append("Phone : " + ObjCustomerNode.Attributes("CALandLine").Value)

                        ElseIf ObjCustomerNode.Attributes("CALandLine").Value = "" And ObjCustomerNode.Attributes("CAMobile").Value <> "" Then
                            CustomerAddress.Append("Phone : " + ObjCustomerNode.Attributes("CAMobile").Value)
                        End If
                        ' When no address part or phone was found, "Not Furnished" stands under
                        ' the customer name.
                        If CustomerAddress.ToString <> "" Then
                            ThisReport.lblCusDetails.Text = ObjCustomerNode.Attributes("CustomerName").Value + ControlChars.NewLine + CustomerAddress.ToString
                        Else
                            ThisReport.lblCusDetails.Text = ObjCustomerNode.Attributes("CustomerName").Value + ControlChars.NewLine + "Not Furnished"
                        End If
                    Else
                        If ObjCustomerNode.Attributes("CustomerName").Value <> "" Then
                            ThisReport.lblCusDetails.Text = ObjCustomerNode.Attributes("CustomerName").Value + ControlChars.NewLine + "Not Furnished"
                        End If
                    End If
                Else
                    ' With no customer code, ObjCustomerNode stays Nothing and the name comes from
                    ' the bill header instead.
                    ThisReport.lblCusDetails.Text = ObjBillHdNode.Attributes("CustomerName").Value
                End If
                ' The option XML for this store comes from the "Bill" option group loaded above.
                ObjOptionsDocument.LoadXml(ObjOptionGroup.GetOptionParametersXML(Print_StoreCode))
                ObjPrintPatientNode = ObjOptionsDocument.SelectSingleNode("//BillOptions/Parameter[@ParameterKey = 'PrintPatient']")
                Dim Allareas As New StringBuilder
                Allareas.Append("Rechnung" + ControlChars.NewLine)
                ThisReport.CellBNo.Text = FinalBNo
                ThisReport.cellTime.Text = ObjBillHdNode.Attributes("BillTime").Value
                ' The Date is turned into text by implicit conversion, so its format follows the
                ' current culture.
                ThisReport.celldate.Text = Print_TransactionDate
                Dim ObjXmlReader As New StringReader(strDDResult)
                Dim ObjDataSet As New DataSet()
                ' ReadXml infers tables from the detail XML; the padding below works on Tables(0)
                ' while binding uses the "Products" member, so the two must be the same table for
                ' the blank rows to appear.
                ObjDataSet.ReadXml(ObjXmlReader)
                ProductCount = ObjDataSet.Tables(0).Rows.Count

                ' Pads the bound table to a full 32-row page: 5 lines get 27 blank rows (32 in
                ' all), 40 lines get 24 (64 in all). Because ProductCount Mod 32 is always below
                ' 32, the check below always passes, and a bill with exactly 32 lines gets a
                ' further 32 blank rows.
                LastPageCount = ProductCount Mod 32
                If LastPageCount < 32 Then
                    For i = 1 To 32 - LastPageCount
                        ObjDataSet.Tables(0).Rows.Add(ObjDataSet.Tables(0).NewRow)
                        ' The tax label is set once, from the first row's SalesTax: 18 gives "18 %
                        ' :", and a DBNull value gives the fixed service-tax caption.
                        If i = 1 Then
                            If Not IsDBNull(ObjDataSet.Tables(0).Rows(0).Item("SalesTax")) Then
                                ThisReport.lblTax.Text = ObjDataSet.Tables(0).Rows(0).Item("SalesTax") & " % :"
                            Else
                                ThisReport.lblTax.Text = "Service Tax @ :"
                            End If
                        End If
                    Next
                End If

                ThisReport.DataSource = ObjDataSet
                ThisReport.DataMember = "Products"
                ' Each binding maps one column of the Products table to one detail cell; padded
                ' rows have no values, so their cells print empty.
                ThisReport.CellSerial.DataBindings.Add("Text", ObjDataSet, "Products.SNo")
                ThisReport.CellService.DataBindings.Add("Text", ObjDataSet, "Products.ProductName")
                ThisReport.CellTherpist.DataBindings.Add("Text", ObjDataSet, "Products.Salesman")
                ThisReport.CellRate.DataBindings.Add("Text", ObjDataSet, "Products.Rate")
                ThisReport.CellAmount.DataBindings.Add("Text", ObjDataSet, "Products.Amount")


                ' An empty format string leaves the number in general form, so 1250.5 shows as
                ' "1250.5", while the "FIXED" cells show two decimals, as in "1250.50".
                ThisReport.cellTotal.Text = Format(Val(ObjBillHdNode.Attributes("BillAmount").Value), "")
                ' Net is gross plus VAT: 1000 and 50 show as "1050.00".
                ThisReport.cellnet.Text = Format(Val(ObjBillHdNode.Attributes("GrossAmount").Value) + Val(ObjBillHdNode.Attributes("TotalVAT").Value), "FIXED")

                ThisReport.cellRod.Text = Format(Val(ObjBillHdNode.Attributes("ROD").Value), "FIXED")

            End If
            ' At a 100 percent discount, VAT below 1 prints as "0.00": 0.4 shows "0.00", 1.2 shows
            ' "1.20"; at any other discount the VAT prints as stored.
            If ObjBillHdNode.Attributes("DiscountPercentage").Value = 100 Then
                If Val(ObjBillHdNode.Attributes("TotalVAT").Value) >= 1 Then
                    ThisReport.CellTax.Text = Format(Val(ObjBillHdNode.Attributes("TotalVAT").Value), "FIXED")
                Else
                    ThisReport.CellTax.Text = Format(0, "FIXED")
                End If
            Else
                ThisReport.CellTax.Text = Format(Val(ObjBillHdNode.Attributes("TotalVAT").Value), "FIXED")
            End If

            ThisReport.cellDisc.Text = Format(Val(ObjBillHdNode.Attributes("DiscountAmount").Value), "FIXED")
            ' The tax registration line appears only when the store has a number on record.
            If ObjStoreNode.Attributes("ServiceTaxNumber").Value <> "" Then
                ThisReport.lblstc.Text = "STC# : " + ObjStoreNode.Attributes("ServiceTaxNumber").Value
            End If

            ThisReport.lblUser.Text = ObjBillHdNode.Attributes("UserName").Value

        Catch ex As Exception
            ' Only the message is kept; it goes to PrintResult after the Finally block runs.
            ExceptionMessage = ex.Message
        Finally
            If Not Con.State = ConnectionState.Closed Then Con.Close()
        End Try
        ' The Catch above turns any failure into a returned report holding only what was filled
        ' before the error; Result tells the caller of it.
        PrintResult = ExceptionMessage
        Return ThisReport
    End Function

End Class
#End Region
#Region " All Modules End "
End Namespace
#End Region
