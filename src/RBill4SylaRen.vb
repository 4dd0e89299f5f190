' Print-time handlers adjust three report cells just before each is drawn: the rate and amount
' cells print blank when their text reads as zero, and the number cell is aligned by whether its
' text holds a dot.
Imports DevExpress.XtraReports.UI
Imports Fennoren.BillInfo
Imports Fennoren.Web.Help
Partial Public Class RBill4SylaRen
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Delegates "
    Private Sub cellRate_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles cellRate.PrintOnPage
        Try
            ' Val reads the leading number and returns 0 for empty or non-numeric text, so "0.00",
            ' "" and "abc" all print blank.
            If Val(cellRate.Text) = 0 Then
                cellRate.Text = ""
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cellAmount_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles cellAmount.PrintOnPage
        Try
            ' Follows the same rule as the rate cell, so an amount of "0" prints as an empty cell.
            If Val(cellAmount.Text) = 0 Then
                cellAmount.Text = ""
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cellNo_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles cellNo.PrintOnPage
        Try
            ' For example, "2.1" is right-aligned, while "2" is centered.
            If cellNo.Text.Contains(".") Then
                cellNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            Else
                cellNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
