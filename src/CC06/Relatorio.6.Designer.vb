Namespace CC06
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
