<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RBill4SylaRen
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellProductName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowTotalSummary As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellHeader As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustomerName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustAddress1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustAddress2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStoreBrandName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStoreAddress1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow21 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStoreAddress2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStorePhoneNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStoreEMail As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTitle As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblInvoiceNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvoiceNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustAddress3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow28 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustPhone As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow29 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustMobile As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow31 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblInvoiceDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvoiceDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow32 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblDLNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrTableRow34 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCSTNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTINNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustTINNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustCSTNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustPhoneNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustMobileNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblTotal As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTotAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowVAT As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotVat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDiscount As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblDiscPer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDiscAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowROD As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblDiscPer1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellROD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow45 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNetAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblTaxBreakup As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow49 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow50 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellGrossAmt1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow51 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellGrossAmt2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow52 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellGrossAmt3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowTaxBreakup4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTaxDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVatDesc1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVatAmt1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVatDesc2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVatAmt2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVatDesc3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVatAmt3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVatDesc4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGrossAmt4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVatAmt4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblCSTNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellProdDisc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmtInWords As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblheadamt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCGI As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDecl As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRegdOffice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPANNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellRemarks As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellGrossDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCustCityPincode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBatchDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable9 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBrand As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
End Class
