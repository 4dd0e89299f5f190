Imports Fennoren.Web.Util4BillPrint
Imports Xunit

Public Class BillPrintTests
    ' A sale bill with a registered customer, the first product in two batches merged into one line.
    <Fact>
    Public Sub PrintsStoredSaleBill()
        StoreBill(1, totalVat:=148.5D, rod:=0.5D)
        StoreLines(1, {7001, "b2", 2, 450, 10, 5}, {7001, "b1", 1, 450, 0, 5}, {7002, "s3", 4, 150, 0, 13.5})
        Dim lines() As String = PrintLines(1)
        Assert.Contains("Kamrup Stores", lines)
        Assert.Contains("1 Main Road, Chandmari", lines)
        Assert.Contains("Opposite the Post Office Building, Tezpur - 78", lines)
        Assert.Contains("PAN : XXXXX0000X", lines)
        Assert.Contains("Invoice No | TS1", lines)
        Assert.Contains("Invoice Date | 30-Nov-2026", lines)
        Assert.Contains("Lohit Agencies", lines)
        Dim item As Integer = Array.IndexOf(lines, "1 | Product 7001 | 3 | 450.00 | Pcs | 10.00 | 1350.00")
        Assert.True(item > 0)
        Assert.Equal(" | Brand 7001 |  |  |  |  | ", lines(item + 1))
        Assert.Equal(" | B1,B2, |  |  |  |  | ", lines(item + 2))
        Assert.Equal("2 | Product 7002 | 4 | 150.00 | Pcs | 0.00 | 600.00", lines(item + 3))
        Assert.Contains("Total Amount | 1950.00", lines)
        Assert.Contains("VAT 5.00 | 1350 | 67.50", lines)
        Assert.Contains("Net Amount               | 2099.00", lines)
        Assert.Contains("Rupees Two Thousand Ninety Nine Only", lines)

        ' Fractional quantities are summed as they are, not rounded.
        StoreBill(9)
        StoreLines(9, {7003, "k1", 0.5D, 100, 0, 5}, {7003, "k2", 1, 100, 0, 5})
        Assert.Contains("1 | Product 7003 | 1.5 | 100.00 | Pcs | 0.00 | 150.00", PrintLines(9))
    End Sub

    <Fact>
    Public Sub PrintsBuyerBlockOfRegisteredAndWalkInCustomers()
        StoreBill(2)
        StoreLines(2, {7001, "b1", 1, 100, 0, 5})
        Dim lines() As String = PrintLines(2)
        Assert.Contains("Dibrugarh - 786001 | DL  : DL-99", lines)
        Assert.Contains("TIN : TIN-88", lines)
        Assert.Contains("CST : CST-77", lines)
        Assert.Contains("Mobile : 9435000000", lines)

        StoreBill(3, customerCode:=0, customerName:="Cash Buyer")
        StoreLines(3, {7001, "b1", 1, 100, 0, 5})
        lines = PrintLines(3)
        Assert.Contains("Cash Buyer", lines)
        Assert.DoesNotContain("Lohit Agencies", lines)
        Assert.DoesNotContain(lines, Function(line) line.Contains("cellCust") OrElse line.Contains("TIN :") OrElse line.Contains("DL  :"))
    End Sub

    <Fact>
    Public Sub PrintsBillDiscountGivenOrCalculated()
        StoreBill(4, totalVat:=50, rod:=0.25D, discountAmount:=100, discountPercentage:=10)
        StoreLines(4, {7001, "b1", 1, 1000, 0, 5})
        Dim lines() As String = PrintLines(4)
        Assert.Contains("Discount 10.00% | 100.00", lines)
        Assert.Contains("Net Amount               | 950.25", lines)
        Assert.Contains("Rupees Nine Hundred Fifty and Twenty Five Paise Only", lines)

        StoreBill(5, discountAmount:=125, calculatedDiscPercentage:=12.5D)
        StoreLines(5, {7001, "b1", 1, 1000, 0, 5})
        Assert.Contains("Discount 12% | 125.00", PrintLines(5))
    End Sub

    ' Each tax group past the fourth adds a breakup row.
    <Fact>
    Public Sub PrintsFiveTaxGroups()
        StoreBill(6)
        StoreLines(6, {7001, "b1", 1, 100, 0, 1}, {7002, "b1", 1, 100, 0, 2}, {7003, "b1", 1, 100, 0, 3}, {7004, "b1", 1, 100, 0, 4}, {7005, "b1", 1, 100, 0, 5})
        Dim lines() As String = PrintLines(6)
        Assert.Contains("VAT 4.00 | 100.00 | 4.00", lines)
        Assert.Contains("VAT 5.00 | 100.00 | 5.00", lines)
    End Sub

    <Fact>
    Public Sub PrintsReturnBill()
        StoreBill(7, transId:=2)
        StoreLines(7, {7001, "b1", 1, 100, 0, 5})
        Dim lines() As String = PrintLines(7)
        Assert.Contains("Tax Return", lines)
        Assert.Contains("Return No | TS7", lines)
        Assert.Contains("Return Date | 30-Nov-2026", lines)
    End Sub

    <Fact>
    Public Sub RefusesBillThatIsNotStored()
        DeleteBill(999)
        Dim e = Assert.Throws(Of ApplicationException)(Function() Print(999))
        Assert.EndsWith(" is not stored for store 90 - ssp_BillCopyHeader4Print", e.Message)
    End Sub

    ' A free item prints blank rate and amount; the item table is padded to six lines.
    <Fact>
    Public Sub BlanksZeroRateAndAmountAndPadsToSixLines()
        StoreBill(8)
        StoreLines(8, {7001, "b1", 1, 100, 0, 5}, {7009, "f1", 1, 0, 0, 5})
        Dim report = Print(8)
        Assert.Equal(6, CType(report.DataSource, DataTable).Rows.Count)
        Assert.Contains("2 | Product 7009 | 1 |  | Pcs | 0.00 | ", LayoutLines(report))
    End Sub

    <Fact>
    Public Sub WritesAmountInWordsWithIndianNumbering()
        Assert.Equal("Rupees Twelve Crore Thirty Four Lakh Fifty Six Thousand Seven Hundred Eighty Nine and Fifteen Paise Only", BillPrintHelper.AmountInWords(123456789.15D))
        Assert.Equal("Rupees One Crore Only", BillPrintHelper.AmountInWords(10000000))
    End Sub
End Class
