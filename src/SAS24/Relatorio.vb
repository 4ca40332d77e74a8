' A Telerik report whose layout is built in the constructor and whose rows come from a list of
' Formula items.
Imports System.Collections.Generic
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports MilaLia.Core.Relatorio

Namespace SAS24
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub SetToReport(ByVal item As List(Of Formula))
        ' Each call replaces whatever data source was set before.
        Me.DataSource = item
    End Sub
End Class
End Namespace
