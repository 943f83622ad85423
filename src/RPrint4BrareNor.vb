Partial Public Class RPrint4BrareNor
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
