Partial Public Class RBill4SylaRen
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
