' Defines a Telerik report class that calls InitializeComponent when constructed.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace CC10
Partial Public Class CC10
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
