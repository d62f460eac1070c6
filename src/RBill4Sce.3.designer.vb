Partial Class RBill4Sce
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
