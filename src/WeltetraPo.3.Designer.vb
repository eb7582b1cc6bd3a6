Partial Public Class WeltetraPo
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
