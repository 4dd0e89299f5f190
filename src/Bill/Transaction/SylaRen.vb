' Builds a printable bill report for one stored transaction through the IBillPrint contract:
' callers set the store code, date, series and number through the properties and then call
' CreatePrint. CreatePrint opens the shared connection and fetches header and detail XML for the
' bill through helper calls. It collapses detail rows of the same product into one printed line
' and loads store, city and customer records to fill the report's text cells. It then binds the
' collapsed product table to the report and computes totals, discount and a per-tax breakup.
' Finally it pads the item list to a minimum row count, returns the RBill4SylaRen instance and
' closes the connection in a Finally block.
Imports System.Data.Common
Imports System.IO
Imports System.Xml
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Exceptions

Imports Fennoren.Web.Util4BillPrint.BillPrintHelper
Imports Fennoren.Web.Help.Helper
Imports Fennoren.Bill.Transaction
Imports System.Drawing.Printing
Namespace Bill.Transaction
''' <summary>
''' Each instance holds the bill key set through its properties; CreatePrint reads StoreCode,
''' TransactionDate, TransactionSeries and TransactionNumber, so those must be set before the call.
''' </summary>
Public Class SylaRen
    Implements IBillPrint
#Region "Declaration  for interfaces"
    ''' <summary>
    ''' Backing fields for the IBillPrint properties; CreatePrint reads the store code, date, series
    ''' and number from them to pick the bill.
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
#End Region

#Region "SHOPAID4WIN  Variables"
    ''' <summary>
    ''' Con is opened inside CreatePrint and closed again in its Finally block, so it stays open
    ''' only while one report is being built.
    ''' </summary>
    Dim Con As DbConnection
    Dim Cmd As DbCommand
    Dim ParentFolderName As String
    Dim ParamTable As Hashtable
#End Region

#Region "Property Definitions for interfaces"
    Public Property FilePath() As String Implements Shopaid.Interfaces.IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property Mode() As String Implements Shopaid.Interfaces.IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    Public Property StoreCode() As Integer Implements Shopaid.Interfaces.IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements Shopaid.Interfaces.IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements Shopaid.Interfaces.IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements Shopaid.Interfaces.IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements Shopaid.Interfaces.IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Public Property [Type]() As String Implements Shopaid.Interfaces.IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Builds and returns the filled RBill4SylaRen report for the bill set through the properties.
    ''' It throws ApplicationException when the header or detail fetch returns no BillInfo XML.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Interfaces.IBillPrint.CreatePrint

        Dim xmlDetail As New XmlDocument
        Dim iCount As Integer
        Dim Count As Integer = 0
        Dim decTotalAmount As Decimal
        Dim decQuantity As Decimal = 0
        Dim decTotalDiscAmt As Decimal
        Dim decAmount As Decimal
        Dim xmlHeader As New XmlDocument
        Dim batchid As String
        Dim strCopyHeader, strCopyDetail As String
        Dim CityName, StoreName As String
        Dim CityData As City
        Dim Header As XmlNode
        Dim ProductNodes As XmlNodeList
        Dim fPrecision4Trans As String
        Dim fPrecision4Reports As String

        Dim cNumberSeries As NumberSeries
        Dim rowData() As DataRow
        Dim dsBillDetail4Print As DataSet
        Dim dtProperProduct As DataTable
        Dim objRow As DataRow
        Dim drBillDetail As DataRow
        Dim rowCount As Double
        Dim ParamTable As Hashtable

        Dim BillFormatOG As OptionGroup
        Dim BillFormatOP As OptionParameter
        Dim StoreOption As Option4Store
        ' The same ticket type goes to both the header fetch and the detail fetch, so the two XML
        ' results answer one bill request.
        Const ticketType As Integer = 2

        Dim XrBill4SylaRen As RBill4SylaRen
        Dim StoreData As Store
        Dim Customer As Customer
        Try
        ' GetConnection may hand back a connection that is already open; opening only when it is
        ' not open avoids the error a second Open raises.
        Con = GetConnection()
        If Con.State <> ConnectionState.Open Then
            Con.Open()
        End If

            ' These four keys are the parameters both bill copy helpers receive; together they
            ' identify the bill by date, series, number and store.
            ParamTable = New Hashtable
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)

            ' The printed invoice number is the series text followed directly by the number, e.g.
            ' series SC and number 15 give SC15.
            Dim strFullBillNumber As String = Print_TransactionSeries & Print_TransactionNumber
            strCopyHeader = GetBillCopyHeader4Print(Con, ParamTable, ticketType)

            strCopyDetail = GetBillCopyDetail4Print(Con, ParamTable, ticketType)
            ' Each helper's string is loaded as XML only when it contains a BillInfo element;
            ' otherwise the returned string goes into the exception message together with the
            ' procedure name, so the caller sees what came back.
            If strCopyHeader.Contains("<BillInfo>") Then
                xmlHeader.LoadXml(strCopyHeader)
            Else
                Throw New ApplicationException(strCopyHeader & " - ssp_BillCopyHeader4Print")
            End If
            If strCopyDetail.Contains("<BillInfo>") Then
                xmlDetail.LoadXml(strCopyDetail)
            Else
                Throw New ApplicationException(strCopyDetail & " - ssp_BillCopyDetail4Print")
            End If

            ' The detail XML is read a second time into a DataSet so its product rows become
            ' Tables(0), which both the grouping loop and the tax breakup walk.
            Dim reader As New StringReader(strCopyDetail)

            dsBillDetail4Print = New DataSet("Products")
            dsBillDetail4Print.ReadXml(reader)

            ' Proper holds one printed line per product. The loop fills it by index (0 SNo, 1
            ' name, 2 batches, 4 MRP, 6 quantity, 7 amount, 8 discount, 9 brand, 10 unit), so
            ' reordering these columns breaks it. Attribute1 and TAX are not filled here.
            dtProperProduct = New DataTable("Proper") ' create new data table

            dtProperProduct.Columns.Add(New DataColumn("SNo", System.Type.GetType("System.Int32")))
            dtProperProduct.Columns.Add(New DataColumn("ProductFullName", System.Type.GetType("System.String")))
            dtProperProduct.Columns.Add(New DataColumn("BatchDescription", System.Type.GetType("System.String")))
            dtProperProduct.Columns.Add(New DataColumn("Attribute1", System.Type.GetType("System.Int32")))
            dtProperProduct.Columns.Add(New DataColumn("MRP", System.Type.GetType("System.Decimal")))
            dtProperProduct.Columns.Add(New DataColumn("TAX", System.Type.GetType("System.String")))
            dtProperProduct.Columns.Add(New DataColumn("Quantity", System.Type.GetType("System.Decimal")))
            dtProperProduct.Columns.Add(New DataColumn("AmountWithOutProductDisc", System.Type.GetType("System.Decimal")))
            dtProperProduct.Columns.Add(New DataColumn("DiscAmount", System.Type.GetType("System.Decimal")))
            dtProperProduct.Columns.Add(New DataColumn("BrandName", System.Type.GetType("System.String")))
            dtProperProduct.Columns.Add(New DataColumn("UnitDescription", System.Type.GetType("System.String")))
            ' Walks the detail rows and emits one Proper row per product code; Count supplies the
            ' serial number, so it rises by one per printed line, not per detail row.
            For iCount = 0 To dsBillDetail4Print.Tables(0).Rows.Count - 1
                objRow = dtProperProduct.NewRow()
                Count = Count + 1
                objRow(0) = Count
                objRow(1) = dsBillDetail4Print.Tables(0).Rows(iCount).Item("ProductFullName")
                ' Name, price, brand and unit come from the first detail row met for the product;
                ' later rows of the same product only add to quantity, discount and amount.
                objRow(4) = dsBillDetail4Print.Tables(0).Rows(iCount).Item("Price")
                objRow(9) = dsBillDetail4Print.Tables(0).Rows(iCount).Item("BrandName")
                objRow(10) = dsBillDetail4Print.Tables(0).Rows(iCount).Item("UnitDescription")
                ' Finds every detail row with the same ProductCode, ordered by batch, so that
                ' several batches of one product print as a single line.
                rowData = dsBillDetail4Print.Tables(0).Select("ProductCode=" & dsBillDetail4Print.Tables(0).Rows(iCount).Item("ProductCode"), "BatchDescription ASC")
                batchid = "" 'Setting string empty intially 
                ' With more than one batch the values are summed. For example, batches b1 (qty 2,
                ' amount 40) and a2 (qty 3, amount 60) give batch text A2,B1, with a trailing
                ' comma, quantity 5 and amount 100.
                If rowData.Length > 1 Then
                    decQuantity = 0
                    decTotalDiscAmt = 0
                    decAmount = 0
                    For Each row As DataRow In rowData
                        batchid = batchid & UCase(row.Item("BatchDescription")) & ","
                        decQuantity = decQuantity + Val(row.Item("Quantity"))
                        decTotalDiscAmt = decTotalDiscAmt + Val(row.Item("PDiscountAmt"))
                        decAmount = decAmount + Val(row.Item("AmountWithOutProductDisc"))
                    Next
                    ' The For counter is moved past the group. With three batches it jumps by two
                    ' and Next adds one more, so the loop resumes on the row after the three when
                    ' they sit together in the table.
                    iCount = iCount + rowData.Length - 1

                Else
                    ' A single batch is copied as it is, uppercased and without a trailing comma.
                    batchid = UCase(dsBillDetail4Print.Tables(0).Rows(iCount).Item("BatchDescription"))
                    decQuantity = Val(dsBillDetail4Print.Tables(0).Rows(iCount).Item("Quantity"))
                    decTotalDiscAmt = Val(dsBillDetail4Print.Tables(0).Rows(iCount).Item("PDiscountAmt"))
                    decAmount = Val(dsBillDetail4Print.Tables(0).Rows(iCount).Item("AmountWithOutProductDisc"))
                End If
                objRow(6) = decQuantity
                objRow(7) = decAmount
                objRow(8) = decTotalDiscAmt
                objRow(2) = batchid

                dtProperProduct.Rows.Add(objRow)
                dtProperProduct.AcceptChanges()
            Next

            ' rowCount starts as the number of product lines. It grows by one for the discount row
            ' and for each tax group past the fourth, and it decides how many blank lines pad the
            ' item list.
            rowCount = dtProperProduct.Rows.Count
            ' Header supplies every total, customer and discount attribute read below; reading
            ' Value of an attribute the header lacks fails, so each of them must be present.
            Header = xmlHeader.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            ProductNodes = xmlDetail.DocumentElement.SelectNodes("//BillInfo/Product")

            ' intialize objects using generated data structure classes.
            BillFormatOG = New OptionGroup("OptionGroupDescription = 'Bill'", Con)
            BillFormatOP = New OptionParameter("ParameterKey = 'BillFormat'", Con)
            cNumberSeries = New NumberSeries("SeriesName = '" & Print_TransactionSeries & "'", Con)
            'Get Store related information
            StoreData = New Store("StoreCode = " & StoreCode, Con)
            ' The brand name wins when it is set; a Nothing or empty brand name falls back to the
            ' store's own name.
            If StoreData.StoreBrandName <> "" And StoreData.StoreBrandName Is Nothing = False Then
                StoreName = StoreData.StoreBrandName
            Else
                StoreName = StoreData.StoreName
            End If
            ' Any failure in the city lookup leaves the city blank rather than stopping the bill.
            Try
                CityData = New City("CityCode=" & StoreData.City, Con)
                CityName = CityData.CityName
            Catch exp As Exception
                CityName = ""
            End Try
            XrBill4SylaRen = New RBill4SylaRen

            ' The summary row starts 25 units shorter and gets the 25 back only when a discount is
            ' shown below, so the total block matches the rows actually visible.
            XrBill4SylaRen.rowTotalSummary.Height = XrBill4SylaRen.rowTotalSummary.Height - 25
            XrBill4SylaRen.cellRemarks.Text = "Remarks:- " & Header.Attributes("AdditionalInformation").Value

            XrBill4SylaRen.cellStoreBrandName.Text = StoreName
            ' Address lines are cut to 46 characters to fit the header cells; Left returns the
            ' whole string when it is shorter.
            XrBill4SylaRen.cellStoreAddress1.Text = Microsoft.VisualBasic.Left((StoreData.Address1 & ", " & StoreData.Address2), 46)
            XrBill4SylaRen.cellStoreAddress2.Text = Microsoft.VisualBasic.Left(StoreData.Address3 & ", " & CityName & " - " & StoreData.Pincode, 46)
            XrBill4SylaRen.cellStorePhoneNo.Text = "Phone : " & StoreData.LandLine & "  Fax : " & StoreData.Fax
            XrBill4SylaRen.cellStoreEMail.Text = "EMail  :" & StoreData.Email
            ' Without a CST number the CST label shows a fixed PAN text and the PAN label is
            ' cleared; with one, the PAN label is left untouched.
            If StoreData.CSTNumber <> "" Then
                XrBill4SylaRen.lblCSTNo.Text = "CSTNumber : " & StoreData.CSTNumber
            Else
                XrBill4SylaRen.lblCSTNo.Text = "PAN : XXXXX0000X"
                XrBill4SylaRen.lblPANNo.Text = ""
            End If
            If StoreData.TINNumber <> "" Then
                XrBill4SylaRen.lblTINNo.Text = "TIN Number: " & StoreData.TINNumber
            Else
                XrBill4SylaRen.lblTINNo.Text = ""
            End If
            ' Series SC, after trimming spaces, switches the title wording from Credit to Cash;
            ' other series keep the designed title.
            If (Microsoft.VisualBasic.Trim(Print_TransactionSeries) = "SC") Then
                XrBill4SylaRen.cellTitle.Text = XrBill4SylaRen.cellTitle.Text.Replace("Credit", "Cash")
            End If
            'Getting Cusotmer data
            Customer = Nothing
            ' A nonzero customer code loads the customer record and its city. The city lookup
            ' overwrites CityName, which the store address has already used above. A code of 0, or
            ' text that Val reads as 0, means a walk-in customer.
            If Val(Header.Attributes("CustomerCode").Value) <> 0 Then
                Customer = New Customer("CustomerCode=" & Header.Attributes("CustomerCode").Value, Con)
                Try
                    CityData = New City("CityCode=" & Customer.CACity, Con)
                    CityName = CityData.CityName
                Catch exp As Exception
                    CityName = ""
                End Try
            End If
            ' Registered customers print their stored address and tax numbers, and each empty
            ' number clears its label; walk-in bills take only the name from the header and blank
            ' the address cells.
            If Val(Header.Attributes("CustomerCode").Value) <> 0 Then
                XrBill4SylaRen.cellCustomerName.Text = Customer.CustomerName
                XrBill4SylaRen.cellCustAddress1.Text = Microsoft.VisualBasic.Left(Customer.CAAddress1, 46)
                XrBill4SylaRen.cellCustAddress2.Text = Microsoft.VisualBasic.Left(Customer.CAAddress2, 46)
                XrBill4SylaRen.cellCustAddress3.Text = Microsoft.VisualBasic.Left(Customer.CAAddress3, 46)
                XrBill4SylaRen.cellCustCityPincode.Text = Microsoft.VisualBasic.Left(CityName & " - " & Customer.CAPincode, 46)
                XrBill4SylaRen.lblCustPhoneNo.Text = "Phone : " & Customer.CALandLine
                XrBill4SylaRen.lblCustMobileNo.Text = "Mobile : " & Customer.CAMobile

                If Customer.TINNumber <> "" Then
                    XrBill4SylaRen.lblCustTINNo.Text = "TIN : " & Customer.TINNumber
                Else
                    XrBill4SylaRen.lblCustTINNo.Text = ""
                End If

                If Customer.CSTNumber <> "" Then
                    XrBill4SylaRen.lblCustCSTNo.Text = "CST : " & Customer.CSTNumber
                Else
                    XrBill4SylaRen.lblCustCSTNo.Text = ""
                End If

                If Customer.DLNumber <> "" Then
                    XrBill4SylaRen.lblDLNo.Text = "DL  : " & Customer.DLNumber
                Else
                    XrBill4SylaRen.lblDLNo.Text = ""
                End If

            Else
                XrBill4SylaRen.cellCustomerName.Text = Header.Attributes("CustomerName").Value
                XrBill4SylaRen.cellCustAddress1.Text = ""
                XrBill4SylaRen.cellCustAddress2.Text = ""
                XrBill4SylaRen.cellCustAddress3.Text = ""
                XrBill4SylaRen.cellCustCityPincode.Text = ""
                XrBill4SylaRen.lblDLNo.Text = ""
                XrBill4SylaRen.lblCustPhoneNo.Text = "Phone : "
                XrBill4SylaRen.lblCustMobileNo.Text = "Mobile : "
            End If

            ' fPrecision4Trans formats totals and tax sums, while fPrecision4Reports formats the
            ' bound per-line money columns.
            fPrecision4Trans = GetPrecision4Trans()
            fPrecision4Reports = GetPrecision4Reports()
            ' TransId 2 marks a return, which relabels the number, the date and the title; the
            ' attribute text is compared as a number.
            If Header.Attributes("TransId").Value = 2 Then
                XrBill4SylaRen.lblInvoiceNo.Text = "Return No"
                XrBill4SylaRen.lblInvoiceDate.Text = "Return Date"
                XrBill4SylaRen.cellTitle.Text = "Tax Return"
            End If
            XrBill4SylaRen.cellInvoiceNo.Text = strFullBillNumber
            ' The date prints as a two-digit day, an abbreviated month name and a four-digit year,
            ' separated by hyphens.
            XrBill4SylaRen.cellInvoiceDate.Text = Format(Print_TransactionDate, "dd-MMM-yyyy")
            ' Binding paths carry the Proper table name as prefix to match DataMember, so each
            ' detail band prints one Proper row; rows added to the table later in this method
            ' print too.
            XrBill4SylaRen.DataSource = dtProperProduct
            XrBill4SylaRen.DataMember = "Proper"
            XrBill4SylaRen.cellNo.DataBindings.Add("Text", dtProperProduct, "Proper.SNo")

            XrBill4SylaRen.cellProductName.DataBindings.Add("Text", dtProperProduct, "Proper.ProductFullName")

            XrBill4SylaRen.cellBrand.DataBindings.Add("Text", dtProperProduct, "Proper.BrandName")

            XrBill4SylaRen.cellBatchDesc.DataBindings.Add("Text", dtProperProduct, "Proper.BatchDescription")
            XrBill4SylaRen.cellQty.DataBindings.Add("Text", dtProperProduct, "Proper.Quantity")
            XrBill4SylaRen.cellRate.DataBindings.Add("Text", dtProperProduct, "Proper.MRP", fPrecision4Reports)
            XrBill4SylaRen.cellProdDisc.DataBindings.Add("Text", dtProperProduct, "Proper.DiscAmount", fPrecision4Reports)
            Try
                StoreOption = New Option4Store("OptionGroupID=2 AND ParameterID=63" & " AND StoreCode=" & StoreCode, Con)
                If StoreOption.StoreSpecificValue = True Then
                Else
                End If
            Catch ex As Option4StoreNotFoundException
                Dim optionParameter As New OptionParameter("OptionGroupID=2 AND ParameterID=63", Con)
                If optionParameter.ParameterValue = 1 Then
                Else
                End If
            End Try
            XrBill4SylaRen.cellPer.DataBindings.Add("Text", dtProperProduct, "Proper.UnitDescription")

            XrBill4SylaRen.cellAmount.DataBindings.Add("Text", dtProperProduct, "Proper.AmountWithOutProductDisc", fPrecision4Reports)
            ' The total sums the grouped line amounts before product discounts, e.g. lines of 100
            ' and 50 give 150, and is formatted with the transaction precision.
            For Each objRow In dtProperProduct.Rows
                decTotalAmount = decTotalAmount + Val(objRow("AmountWithOutProductDisc"))
            Next
            XrBill4SylaRen.cellTotAmount.Text = Format(decTotalAmount, fPrecision4Trans)
            ' TotalVAT is shown exactly as the header holds it, without reformatting.
            XrBill4SylaRen.cellTotVat.Text = Header.Attributes("TotalVAT").Value
            XrBill4SylaRen.cellROD.Text = Format(Val(Header.Attributes("ROD").Value), "FIXED")
            ' The net amount re-reads the formatted total from its cell and adds VAT and the
            ' rounding-off value, e.g. 150.00 + 7.50 + 0.50 = 158.00; FIXED gives two decimals.
            XrBill4SylaRen.cellNetAmt.Text = Format(Val(XrBill4SylaRen.cellTotAmount.Text) + Val(XrBill4SylaRen.cellTotVat.Text) + Val(Header.Attributes("ROD").Value), "FIXED")
            ' A discount applies when either the amount or the percentage is positive. The label
            ' prefers the header percentage and otherwise rounds CalculatedDiscPercentage, e.g.
            ' 12.6 shows as 13%. Math.Round rounds halves to even, so 12.5 shows as 12%.
            If Val(Header.Attributes("DiscountAmount").Value) > 0 Or Val(Header.Attributes("DiscountPercentage").Value) > 0 Then
                If Val(Header.Attributes("DiscountPercentage").Value) > 0 Then
                    XrBill4SylaRen.lblDiscPer.Text = "Discount " & Header.Attributes("DiscountPercentage").Value & "%"
                Else
                    XrBill4SylaRen.lblDiscPer.Text = "Discount " & Math.Round(Val(Header.Attributes("CalculatedDiscPercentage").Value)) & "%"
                End If
                ' The discount amount comes off the net already shown, e.g. 158.00 - 10 = 148.00.
                ' The extra visible row adds one to rowCount for padding.
                XrBill4SylaRen.cellNetAmt.Text = Format(Val(XrBill4SylaRen.cellNetAmt.Text) - Val(Header.Attributes("DiscountAmount").Value), "FIXED")
                XrBill4SylaRen.cellDiscAmt.Text = Header.Attributes("DiscountAmount").Value
                XrBill4SylaRen.rowROD.Visible = True
                XrBill4SylaRen.rowTotalSummary.Height = XrBill4SylaRen.rowTotalSummary.Height + 25
                rowCount = rowCount + 1
            Else
                ' Without a discount both the fourth tax row and the discount row are hidden; the
                ' fourth tax row is shown again below when a fourth tax group exists.
                XrBill4SylaRen.rowTaxBreakup4.Visible = False

                XrBill4SylaRen.rowDiscount.Visible = False
            End If
            ' The words are built from the final net cell, so any discount has already been taken
            ' off.
            XrBill4SylaRen.cellAmtInWords.Text = AmountInWords(Val(XrBill4SylaRen.cellNetAmt.Text))
            Dim dcKey(1) As DataColumn
            ' TaxTable groups detail rows by their Tax text and is keyed on TaxDesc, so Rows.Find
            ' can locate an existing group.
            Dim dtTaxTable As New DataTable("TaxTable")
            dtTaxTable.Columns.Add(New DataColumn("TaxDesc", System.Type.GetType("System.String")))
            dtTaxTable.Columns.Add(New DataColumn("TaxAmt", System.Type.GetType("System.Decimal")))
            dtTaxTable.Columns.Add(New DataColumn("GrossAmount1", System.Type.GetType("System.Decimal")))
            dtTaxTable.Columns.Add(New DataColumn("TotalAmount", System.Type.GetType("System.Decimal")))
            dtTaxTable.Columns.Add(New DataColumn("TaxSymbol", System.Type.GetType("System.String")))

            dcKey(0) = dtTaxTable.Columns("TaxDesc")
            dtTaxTable.PrimaryKey = dcKey
            Dim drSearch As DataRow
            For Each drBillDetail In dsBillDetail4Print.Tables(0).Rows
                ' Only rows with a positive price and a positive tax amount count, so free or
                ' untaxed items add no group. Two rows with Tax 5, tax amounts of 2.50 each and
                ' gross 50 each end in one row with TaxAmt 5, GrossAmount1 100 and TotalAmount
                ' 105.
                If Val(drBillDetail.Item("Price")) > 0 And Val(drBillDetail.Item("TaxAmount")) > 0 Then
                    drSearch = dtTaxTable.Rows.Find(drBillDetail.Item("Tax"))
                    If Not drSearch Is Nothing Then
                        drSearch.Item(1) = Val(drSearch.Item(1)) + Val(drBillDetail.Item("TaxAmount"))
                        drSearch.Item(2) = Val(drSearch.Item(2)) + Val(drBillDetail.Item("GrossAmount1"))
                        ' TotalAmount is recomputed from the running sums after each addition
                        ' rather than added to.
                        drSearch.Item(3) = Format(Val(drSearch.Item(1)) + Val(drSearch.Item(2)), fPrecision4Trans)
                    Else
                        drSearch = dtTaxTable.NewRow()
                        drSearch.Item(0) = drBillDetail.Item("Tax")
                        drSearch.Item(1) = drBillDetail.Item("TaxAmount")
                        drSearch.Item(2) = drBillDetail.Item("GrossAmount1")
                        drSearch.Item(3) = Format(Val(drSearch.Item(1)) + Val(drSearch.Item(2)), fPrecision4Trans)
                        ' TaxSymbol gets a trailing space so it stays apart from the description
                        ' when the two are joined in the cells.
                        drSearch.Item(4) = drBillDetail.Item("TaxSymbol") & " "
                        dtTaxTable.Rows.Add(drSearch)
                    End If
                    dtTaxTable.AcceptChanges()
                End If
            Next
            ' With no taxed rows the tax description cell is blanked; its borders are set in every
            ' case.
            If dtTaxTable.Rows.Count = 0 Then XrBill4SylaRen.cellTaxDesc.Text = ""
            XrBill4SylaRen.cellTaxDesc.Borders = (DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)
            Dim brdrGrossAmount As DevExpress.XtraPrinting.BorderSide = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
            ' Tax groups fill slots in table order: the first four go to the fixed cells of the
            ' design, and each further group gets a new row in the breakup table plus a matching
            ' blank row in the totals table, keeping the two aligned.
            For i As Integer = 0 To dtTaxTable.Rows.Count - 1
                drSearch = dtTaxTable.Rows(i)

                Select Case i + 1
                    Case 1
                        XrBill4SylaRen.cellVatAmt1.Text = Format(Val(drSearch.Item("TaxAmt")), "FIXED")
                        XrBill4SylaRen.cellVatDesc1.Text = drSearch.Item("TaxSymbol") & drSearch.Item("TaxDesc")
                        XrBill4SylaRen.cellGrossAmt1.Text = drSearch.Item("GrossAmount1")
                        XrBill4SylaRen.cellGrossAmt1.Borders = brdrGrossAmount
                    Case 2
                        XrBill4SylaRen.cellVatAmt2.Text = Format(Val(drSearch.Item("TaxAmt")), "FIXED")
                        XrBill4SylaRen.cellVatDesc2.Text = drSearch.Item("TaxSymbol") & drSearch.Item("TaxDesc")
                        XrBill4SylaRen.cellGrossAmt2.Text = drSearch.Item("GrossAmount1")
                        XrBill4SylaRen.cellGrossAmt2.Borders = brdrGrossAmount
                    Case 3
                        XrBill4SylaRen.cellVatAmt3.Text = Format(Val(drSearch.Item("TaxAmt")), "FIXED")
                        XrBill4SylaRen.cellVatDesc3.Text = drSearch.Item("TaxSymbol") & drSearch.Item("TaxDesc")
                        XrBill4SylaRen.cellGrossAmt3.Text = drSearch.Item("GrossAmount1")
                        XrBill4SylaRen.cellGrossAmt3.Borders = brdrGrossAmount
                    ' A fourth group reveals the fourth breakup row and fixes the summary height
                    ' at 125; when rowROD is hidden, a blank three-cell row is added to the totals
                    ' table to balance the extra breakup row.
                    Case 4
                        XrBill4SylaRen.cellVatAmt4.Text = Format(Val(drSearch.Item("TaxAmt")), "FIXED")
                        XrBill4SylaRen.cellVatDesc4.Text = drSearch.Item("TaxSymbol") & drSearch.Item("TaxDesc")
                        XrBill4SylaRen.cellGrossAmt4.Text = drSearch.Item("GrossAmount1")
                        XrBill4SylaRen.cellGrossAmt4.Borders = brdrGrossAmount
                        XrBill4SylaRen.rowTotalSummary.Height = 125
                        XrBill4SylaRen.rowTaxBreakup4.Visible = True
                        If XrBill4SylaRen.rowROD.Visible = False Then
                            Dim row As New DevExpress.XtraReports.UI.XRTableRow
                            row.Height = 25
                            Dim cell As New DevExpress.XtraReports.UI.XRTableCell()
                            cell.Width = 90
                            cell.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
                            row.Cells.Add(cell)

                            cell = New DevExpress.XtraReports.UI.XRTableCell()
                            cell.Width = 84
                            cell.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
                            row.Cells.Add(cell)

                            cell = New DevExpress.XtraReports.UI.XRTableCell()
                            cell.Width = 90
                            cell.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
                            row.Cells.Add(cell)
                            XrBill4SylaRen.tblTotal.Rows.Add(row)

                        End If

                    ' Groups past the fourth are inserted at index i + 1, e.g. the fifth group (i
                    ' = 4) goes in at position 5, below the designed rows; each adds one to
                    ' rowCount.
                    Case Else
                        Dim row As New DevExpress.XtraReports.UI.XRTableRow
                        row.Height = 25
                        Dim cell As New DevExpress.XtraReports.UI.XRTableCell()
                        cell.Text = drSearch.Item("TaxSymbol") & drSearch.Item("TaxDesc")
                        cell.Width = 85
                        cell.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
                        row.Cells.Add(cell)
                        cell = New DevExpress.XtraReports.UI.XRTableCell()
                        cell.Text = drSearch.Item("GrossAmount1")
                        cell.Width = 70
                        cell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                        cell.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
                        row.Cells.Add(cell)
                        cell = New DevExpress.XtraReports.UI.XRTableCell()
                        cell.Text = Format(Val(drSearch.Item("TaxAmt")), "FIXED")
                        cell.Width = 65
                        cell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                        cell.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
                        row.Cells.Add(cell)
                        XrBill4SylaRen.tblTaxBreakup.Rows.Insert(i + 1, row)

                        row = New DevExpress.XtraReports.UI.XRTableRow
                        row.Height = 25
                        cell = New DevExpress.XtraReports.UI.XRTableCell()
                        cell.Width = 90
                        cell.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
                        row.Cells.Add(cell)

                        cell = New DevExpress.XtraReports.UI.XRTableCell()
                        cell.Width = 84
                        cell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                        cell.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
                        row.Cells.Add(cell)
                        cell = New DevExpress.XtraReports.UI.XRTableCell()
                        cell.Width = 90
                        cell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                        cell.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
                        row.Cells.Add(cell)
                        ' The spacer row goes in at the same index as the breakup row and uses the
                        ' widths of the blank row built for the fourth group, so the totals column
                        ' lines up with it.
                        XrBill4SylaRen.tblTotal.Rows.Insert(i + 1, row)
                        rowCount = rowCount + 1
                End Select

            Next
            ' When no discount row shows, the amount heading moves up 25 and grows by 25 to cover
            ' the gap.
            If XrBill4SylaRen.rowDiscount.Visible = False Then
                XrBill4SylaRen.lblheadamt.Top = XrBill4SylaRen.lblheadamt.Top - 25
                XrBill4SylaRen.lblheadamt.Height = XrBill4SylaRen.lblheadamt.Height + 25
            End If
            ' Pads the item list to at least six printed rows with empty Proper rows, e.g. 3
            ' products plus a discount row give rowCount 4 and two blank lines. The blank rows
            ' come after the total was summed, so they do not change it.
            If rowCount < 6 Then
                For i As Integer = 1 To (6 - rowCount)
                    objRow = dtProperProduct.NewRow()
                    dtProperProduct.Rows.Add(objRow)
                Next
            End If

            ' The declaration text is assembled line by line, and PadLeft pushes the signature
            ' captions toward the right within the same label line.
            XrBill4SylaRen.lblDecl.Text = "Declaration " & vbCrLf & "We hereby certify that our registration certificate" & vbCrLf
            XrBill4SylaRen.lblDecl.Text &= "under the Assam Value Added Tax 2003 is in force on the date" & "For Northwind Retail".PadLeft(122)
            XrBill4SylaRen.lblDecl.Text &= vbCrLf & "on which the saleof the goods specified in this CST"
            XrBill4SylaRen.lblDecl.Text &= vbCrLf & "invoice is made by us and that the transaction of sale"
            XrBill4SylaRen.lblDecl.Text &= vbCrLf & "covered by this CST invoice has been effected by us." & "Authorised Signatory".PadLeft(135)

            XrBill4SylaRen.lblCGI.Text = "This is a Computer Generated Invoice"
            Return XrBill4SylaRen
        Catch ex As Exception
            Throw ex
        Finally
    ' Closes the connection unless it is already closed, both when the report was built and when
    ' an exception is passing up.
    If Con.State <> ConnectionState.Closed Then
        Con.Close()
    End If
End Try
    End Function
End Class
End Namespace
