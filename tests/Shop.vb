Imports System.Data.Common
Imports DevExpress.XtraReports.UI
Imports Fennoren.Bill.Transaction
Imports Fennoren.Web.Help

' Stores test bills TS<number> of store 90 in the shop database, and prints them through SylaRen as
' the host program does. Store 90 has no brand name and no CST number; customer 90 is registered.
Module Shop
    Public ReadOnly BillDate As New Date(2026, 11, 30)

    Sub New()
        Execute("INSERT INTO City VALUES (@p0, @p1), (@p2, @p3) ON CONFLICT DO NOTHING", 90, "Tezpur", 91, "Dibrugarh")
        Execute("INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, Address3, City, Pincode, CSTNumber, TINNumber) " &
                "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p0, @p6, @p2, @p7) ON CONFLICT DO NOTHING",
                90, "Kamrup Stores", "", "1 Main Road", "Chandmari", "Opposite the Post Office Building", "784001", "18020099999")
        Execute("INSERT INTO Customer VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11) ON CONFLICT DO NOTHING",
                90, "Lohit Agencies", "7 AT Road", "", "", 91, "786001", "0373-2300000", "9435000000", "CST-77", "TIN-88", "DL-99")
        Execute("INSERT INTO NumberSeries VALUES (@p0) ON CONFLICT DO NOTHING", "TS")
    End Sub

    ' Runs the SQL with the values as the parameters @p0, @p1 and so on.
    Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con As DbConnection = Helper.GetConnection()
            con.Open()
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    Dim parameter As DbParameter = cmd.CreateParameter()
                    parameter.ParameterName = "p" & i
                    parameter.Value = values(i)
                    cmd.Parameters.Add(parameter)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Stores the bill's header anew, without lines.
    Sub StoreBill(ByVal number As Integer, Optional ByVal customerCode As Integer = 90, Optional ByVal customerName As String = "",
                  Optional ByVal transId As Integer = 1, Optional ByVal totalVat As Decimal = 0, Optional ByVal rod As Decimal = 0,
                  Optional ByVal discountAmount As Decimal = 0, Optional ByVal discountPercentage As Decimal = 0,
                  Optional ByVal calculatedDiscPercentage As Decimal = 0)
        DeleteBill(number)
        Execute("INSERT INTO BillHeader VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)",
                90, BillDate, "TS", number, transId, customerCode, customerName, "Test bill", totalVat, rod,
                discountAmount, discountPercentage, calculatedDiscPercentage)
    End Sub

    ' Deletes the bill with its lines, if it is stored.
    Sub DeleteBill(ByVal number As Integer)
        Execute("DELETE FROM BillHeader WHERE StoreCode = @p0 AND BillSeries = @p1 AND BillNumber = @p2", 90, "TS", number)
    End Sub

    ' Stores the bill's lines, each {ProductCode, BatchDescription, Quantity, Price, PDiscountAmt, Tax};
    ' product P is named "Product P" of brand "Brand P", its amount and gross are quantity times price.
    Sub StoreLines(ByVal number As Integer, ByVal ParamArray lines()() As Object)
        For i As Integer = 0 To lines.Length - 1
            Dim line() As Object = lines(i)
            Dim amount As Decimal = line(2) * line(3)
            Execute("INSERT INTO BillDetail VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p13)",
                    90, BillDate, "TS", number, i + 1, line(0), "Product " & line(0), "Brand " & line(0), line(1), "Pcs",
                    CDec(line(2)), CDec(line(3)), CDec(line(4)), amount, CDec(line(5)), "VAT", amount * line(5) / 100)
        Next
    End Sub

    ' The filled report of bill TS<number>, as the host program gets it.
    Function Print(ByVal number As Integer) As XtraReport
        Dim bill As New SylaRen With {.StoreCode = 90, .TransactionSeries = "TS", .TransactionNumber = number, .TransactionDate = BillDate}
        Return bill.CreatePrint()
    End Function

    ' The lines of the report's plain-text layout.
    Function LayoutLines(ByVal report As XtraReport) As String()
        Return report.PlainTextLayout().Split({vbCrLf, vbLf}, StringSplitOptions.None)
    End Function

    ' The lines of the plain-text layout of bill TS<number>.
    Function PrintLines(ByVal number As Integer) As String()
        Return LayoutLines(Print(number))
    End Function
End Module
