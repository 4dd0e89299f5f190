Imports System.Globalization
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports Fennoren.Bill.Transaction
Imports Fennoren.Shopaid.Interfaces

' Does the point-of-sale program's part, and no more: sets a stored bill's keys on SylaRen, calls
' CreatePrint and writes the report's plain-text layout to the output path and the screen.
' Arguments: store code, series, number, date (yyyy-MM-dd), output path.
Module Program
    Function Main(ByVal args() As String) As Integer
        Dim bill As IBillPrint = New SylaRen()
        bill.StoreCode = CInt(args(0))
        bill.TransactionSeries = args(1)
        bill.TransactionNumber = CInt(args(2))
        bill.TransactionDate = Date.ParseExact(args(3), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        bill.FilePath = args(4)
        Try
            Dim text As String = CType(bill.CreatePrint(), XtraReport).PlainTextLayout()
            File.WriteAllText(bill.FilePath, text)
            Console.Write(text)
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function
End Module
