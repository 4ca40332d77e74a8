' Binds a single Formula object as this Telerik report's data source.
Namespace CC09
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each call replaces any previously assigned data source.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        Me.DataSource = item

    End Sub
End Class
End Namespace
