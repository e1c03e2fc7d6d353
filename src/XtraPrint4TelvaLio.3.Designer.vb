Partial Class XtraPrint4TelvaLio
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
