' Telerik report whose data comes from a single Formula object.
Namespace CC05
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each call replaces whatever data source was set before.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        Me.DataSource = item
    End Sub
End Class
End Namespace
