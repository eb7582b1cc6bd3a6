Option Strict Off
Option Explicit On
#Region "Imports directives"
Imports DevExpress.XtraReports.UI
#End Region

Partial Public Class WeltetraPo
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
