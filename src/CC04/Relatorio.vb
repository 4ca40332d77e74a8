' Telerik report that binds one Formula object as its data source.
Namespace CC04
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        DataSource = item
    End Sub

End Class
End Namespace
