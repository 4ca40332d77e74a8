' Telerik report that binds its data to one Formula supplied by callers.
Imports System.Data.OleDb
Imports MilaLia

Namespace CC02
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each call replaces the previous data source with the given item.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Formula)
        Me.DataSource = item
    End Sub

End Class
End Namespace
