Partial Public Class RPO4BrareNor
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
