''' <summary>
''' Shrinks report text box fonts when their bound value is long. AddTextBox records a minimum
''' length and a point decrement under a name fragment. It then walks the report's nested items and
''' attaches an ItemDataBound handler to every item whose Name contains that fragment. At bind time
''' the handler finds the rule by fragment and reduces the font size.
''' </summary>
Friend Class DecreaseFontSize
    Private cache As New Dictionary(Of String, Tuple(Of Integer, Double))
    Private rpt As Telerik.Reporting.Report
    Public Sub New(rpt As Telerik.Reporting.Report)
        Me.rpt = rpt
    End Sub
    Public Sub AddTextBox(nameContains As String, startLength As Integer, decrementFontSize As Double)
        cache(nameContains) = Tuple.Create(startLength, decrementFontSize)
        For Each tbx As Telerik.Reporting.ReportItemBase In Me.rpt.Items
            Me.StartWatch(tbx.Items, nameContains)
        Next
    End Sub
    Private Sub StartWatch(items As IEnumerable(Of Telerik.Reporting.ReportItemBase), nameContains As String)
        For Each tbx As Telerik.Reporting.ReportItemBase In items
            If tbx.Items.Count > 0 Then Me.StartWatch(tbx.Items, nameContains)
            If Not tbx.Name.Contains(nameContains) Then Continue For
            Dim textbox As Telerik.Reporting.TextBox = tbx
            AddHandler textbox.ItemDataBound, AddressOf Txt_ItemDataBound
        Next
    End Sub
    Private Sub Txt_ItemDataBound(sender As Object, e As EventArgs)
        Dim textbox As Telerik.Reporting.Processing.TextBox = sender
        Dim tp As Tuple(Of Integer, Double) = Me.TryGetConf(textbox.Name)
        If textbox.Value Is Nothing Then
            Return
        End If
        ' For example, with startLength 20 and decrement 1.5, a 25-character value loses 1.5 pt,
        ' while a 19-character value keeps its size.
        If textbox.Value.ToString().Length < tp.Item1 Then
            Return
        End If
        textbox.Style.Font.Size -= Telerik.Reporting.Drawing.Unit.Point(tp.Item2)
    End Sub

    Private Function TryGetConf(name As String) As Tuple(Of Integer, Double)
        ' If no key matches, this (0, 0.0) default lets any non-null value through but subtracts
        ' zero points.
        Dim tt As Tuple(Of Integer, Double) = Tuple.Create(0, 0.0)
        For Each x In cache.Keys.Where(Function(f) name.Contains(f))
            If Me.cache.TryGetValue(x, tt) Then Exit For
        Next
        Return tt
    End Function
End Class
