' Telerik report built from its designer layout, given common setup, and bound to one Formula.
Namespace CC14
Partial Public Class CC14
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

        ' Runs after InitializeComponent, so the designer-created report items already exist.
        Utils.SetDadosComuns(Me)

    End Sub

    Public Sub SetToReport(item As Formula)
        Me.DataSource = item
    End Sub
End Class
End Namespace
