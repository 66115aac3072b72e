Partial Class RRendatro
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
