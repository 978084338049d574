Partial Class RPrint4Belvatra
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
