Namespace CC06
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
