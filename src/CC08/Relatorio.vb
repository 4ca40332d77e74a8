' A Telerik report whose layout is built by InitializeComponent and whose data comes from a single
' Formula object set afterwards.
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports MilaLia.Core.ToolsRelatorio
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.GALLEREX.CC08
Namespace CC08
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        Me.InitializeComponent()
    End Sub
    Public Sub SetToReport(ByVal item As Formula)
        ' Replaces any data source assigned earlier.
        Me.DataSource = item
    End Sub
End Class
End Namespace
