Namespace CC06
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent must stay the first step, before any code that reads or changes the
    ''' report's items.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Binds one Formula as the whole data source, so the report renders a single student's form.
    ''' Call this before the report is rendered, since binding is read when processing starts. There
    ''' is no Nothing check, so a null item is passed straight through.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Formula)
        ' Each call replaces the previous source, so only the last item set before rendering is
        ' shown.
        MyBase.DataSource = item
    End Sub
End Class
End Namespace
