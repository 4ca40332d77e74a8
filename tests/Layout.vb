Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Telerik.Reporting

''' <summary>Reads what a report's own code left in its layout.</summary>
Module Layout
    Iterator Function AllItems(items As IEnumerable(Of ReportItemBase)) As IEnumerable(Of ReportItemBase)
        For Each item In items
            Yield item
            For Each child In AllItems(item.Items)
                Yield child
            Next
        Next
    End Function

    Function Find(Of T As ReportItemBase)(report As Report, name As String) As T
        Return AllItems(report.Items).OfType(Of T).Single(Function(x) x.Name = name)
    End Function

    Function Text(report As Report, name As String) As String
        Return Find(Of TextItemBase)(report, name).Value
    End Function

    ''' <summary>Every Fields.X that the layout reads: values, bindings, groupings and filters.</summary>
    Function FieldsRead(report As Report) As SortedSet(Of String)
        Dim expressions As New List(Of String)
        For Each x In AllItems(report.Items)
            If TypeOf x Is TextItemBase Then expressions.Add(DirectCast(x, TextItemBase).Value)
            expressions.AddRange(x.Bindings.Select(Function(b) b.Expression))
            expressions.AddRange(x.ConditionalFormatting.SelectMany(Function(r) r.Filters).Select(Function(f) f.Expression))
            If TypeOf x Is Table Then
                Dim table = DirectCast(x, Table)
                expressions.AddRange(Groups(table.RowGroups.Concat(table.ColumnGroups)).SelectMany(Function(g) g.Groupings).Select(Function(g) g.Expression))
            End If
        Next
        expressions.AddRange(report.Groups.SelectMany(Function(g) g.Groupings).Select(Function(g) g.Expression))
        Dim names As New SortedSet(Of String)
        For Each expression In expressions.Where(Function(e) e IsNot Nothing)
            For Each m As Match In Regex.Matches(expression, "Fields\.\[?(\w+)")
                names.Add(m.Groups(1).Value)
            Next
        Next
        Return names
    End Function

    Private Iterator Function Groups(list As IEnumerable(Of TableGroup)) As IEnumerable(Of TableGroup)
        For Each g In list
            Yield g
            For Each child In Layout.Groups(g.ChildGroups)
                Yield child
            Next
        Next
    End Function

    ''' <summary>Names of the properties of the data's type and of every non-System type reachable from it. They
    ''' are compared without regard to case, as Visual Basic names are: several data classes say EMail where the
    ''' shared footer reads Fields.Email.</summary>
    Function DataMembers(data As Object) As HashSet(Of String)
        Dim names As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Dim seen As New HashSet(Of Type)
        Dim pending As New Queue(Of Type)
        pending.Enqueue(If(TypeOf data Is Type, DirectCast(data, Type), data.GetType()))
        While pending.Count > 0
            Dim t = pending.Dequeue()
            If t.IsGenericType Then
                For Each a In t.GetGenericArguments()
                    pending.Enqueue(a)
                Next
            End If
            If If(t.Namespace, "").StartsWith("System") OrElse Not seen.Add(t) Then Continue While
            For Each p In t.GetProperties()
                names.Add(p.Name)
                pending.Enqueue(p.PropertyType)
            Next
        End While
        Return names
    End Function

    ''' <summary>Fails unless the data is bound, with the names of the fields that the layout reads and the data lacks.</summary>
    Sub AssertBound(report As Report, data As Object)
        Assert.Same(data, report.DataSource)
        Dim members = DataMembers(data)
        Assert.Empty(FieldsRead(report).Where(Function(f) Not members.Contains(f)))
    End Sub
End Module
