Partial Class RWBill4Quaratia
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
