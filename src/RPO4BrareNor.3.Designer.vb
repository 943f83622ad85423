Partial Class RPO4BrareNor
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
