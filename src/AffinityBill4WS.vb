Partial Class AffinityBill4WS
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
