' Telerik report whose data source is one Formula passed to SetToReport.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace CC10
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        ' Replaces any data source assigned earlier.
        Me.DataSource = item
    End Sub
End Class
End Namespace
