' Copies property values between objects by matching property names through reflection, escapes
' text for HTML, and fills Telerik report layouts. The report routines walk the item tree
' recursively and write school details from DadosComuns into leaf items whose names match fixed
' strings. Column wraps one table column group and its header TextBox, so header text, name and
' width act on the header item while visibility acts on the group. SetWhiteSpaceA4 shows and hides
' sections, then sizes one filler section to take up the rest of a 29.5 cm page.
Imports System.Reflection
Imports MilaLia.Core.Extensions.StringExt
Imports MilaLia.Core.Extensions.Dates
Imports MilaLia.Core.Extensions.Collections.Dictionaries
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting

Friend Class Utils
    ''' <summary>
    ''' Target property names come from the runtime type of the first element only, so the elements
    ''' of para are expected to share those properties; an empty para returns at once. A null source
    ''' value is never copied.
    ''' </summary>
    Public Shared Sub FillPropertiesValues(Of T, TT)(de As T, para As IEnumerable(Of TT),
                ByVal Optional dataToSkip As IEnumerable(Of Tuple(Of Type, Object)) = Nothing)
        If para.Count = 0 Then Return
        Dim propertiesTo = (From x In para.First().GetType().GetProperties Select x.Name)

        Dim propertiesFrom = (From k In de.GetType().GetProperties() Select k.Name, k) _
                .ToDictionary(Function(k) k.Name, Function(v) v.k)

        For Each item In para
            ' Properties are matched by name alone, so a same-named property of another type makes
            ' SetValue throw.
            For Each prop In (From x In propertiesFrom Where propertiesTo.Contains(x.Key))
                If Not prop.Value.CanRead Then Continue For
                If Not prop.Value.CanWrite Then Continue For
                Dim v = prop.Value.GetValue(de, Nothing)

                If v Is Nothing Then Continue For

                If dataToSkip IsNot Nothing Then
                    ' Only the first tuple whose type equals the value's exact runtime type is
                    ' checked. With (GetType(Integer), 0), a source Integer 0 is skipped while 5
                    ' is copied.
                    Dim data = dataToSkip.FirstOrDefault(Function(x) x.Item1 Is v.GetType())
                    If data IsNot Nothing Then
                        If Object.Equals(v, data.Item2) Then
                            Continue For
                        End If
                    End If
                End If

                ' The property is looked up again on each item's own type, because the names were
                ' gathered from the first element.
                Dim target = item.GetType().GetProperty(prop.Key)
                If Not target.CanWrite Then Continue For
                target.SetValue(item, v, Nothing)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Copy values
    ''' </summary>
    Public Shared Sub CopyValues(Of T, TT)(de As T, para As TT)
        ' Unlike FillPropertiesValues, this copies null values too and has no skip list. Each
        ' readable source property goes to a writable target property of the same name.
        Dim propertiesFrom As Dictionary(Of String, PropertyInfo) = (From k In de _
            .GetType().GetProperties() Select k.Name, k) _
            .ToDictionary(Function(k) k.Name, Function(v) v.k)

        Dim propertiesTo As Dictionary(Of String, PropertyInfo) = (From k In para _
            .GetType().GetProperties() Select k.Name, k) _
            .ToDictionary(Function(k) k.Name, Function(v) v.k)

        For Each Prop In propertiesFrom
            If Not propertiesTo.ContainsKey(Prop.Key) Then Continue For
            If Not Prop.Value.CanRead Then Continue For

            Dim otherProp = propertiesTo.Try(Prop.Key)
            If otherProp Is Nothing Then Continue For
            If Not otherProp.CanWrite Then Continue For

            otherProp.SetValue(para, Prop.Value.GetValue(de, Nothing), Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Input that NullOrWhiteSpace flags returns an empty string.
    ''' </summary>
    Public Shared Function ToHtml(txt As String) As String
        If txt.NullOrWhiteSpace() Then Return ""

        Dim Replacements As New List(Of Tuple(Of String, String))
        ' The ampersand is replaced first so that the & inside &lt; and &gt; is not escaped again.
        ' For example, "a<b" becomes "a&lt;b", not "a&amp;lt;b".
        Replacements.Add(Tuple.Create("&", "&amp;"))
        Replacements.Add(Tuple.Create("<", "&lt;"))
        Replacements.Add(Tuple.Create(">", "&gt;"))
        ' Only CR+LF pairs become line breaks; a lone LF is left as it is.
        Replacements.Add(Tuple.Create(vbCrLf, "<br />"))

        For Each rp In Replacements
            txt = Replace(txt, rp.Item1, rp.Item2)
        Next

        Return txt
    End Function

    Public Shared Function ExtractProps(Of T)(obj As T) As Dictionary(Of String, PropertyInfo)
        Return (From k In obj.GetType().GetProperties() Select k.Name, k) _
               .ToDictionary(Function(k) k.Name, Function(v) v.k)
    End Function

    Public Shared Sub SetDadosComuns(rpt As Report)
        ' Starts the recursive walk from the report's top-level items.
        SetDadosComuns(rpt.Items)
    End Sub

    Private Shared Sub SetDadosComuns(items As IEnumerable(Of ReportItemBase))
        For Each it In items
            SetDadosComuns(it)
        Next
    End Sub

    Private Shared Sub SetDadosComuns(item As ReportItemBase)
        ' Only childless items are matched by name. Containers are descended into instead, so a
        ' container's own name never triggers a case. Unlisted names are left unchanged.
        If item.Items.Count = 0 Then
            Select Case item.Name
                Case "txtNomeEscola"
                    ' ToTxt and ToPic are plain casts, so an item with one of these names but of
                    ' another item type throws InvalidCastException.
                    ToTxt(item).Value = DadosComuns.Escola.Nome
                Case "pbLogoCentral"
                    ToPic(item).Value = DadosComuns.Escola.ImagemCentro
                Case "pbLogoEsquerda"
                    ToPic(item).Value = DadosComuns.Escola.ImagemEsquerda
                Case "pbLogoDireita"
                    ToPic(item).Value = DadosComuns.Escola.ImagemDireita
                Case "txtTelfEscola"
                    ToTxt(item).Value = "Telf: {0}".FormatWith(DadosComuns.Escola.Telefone)
                Case "txtMoradaEscola"
                    ToTxt(item).Value = DadosComuns.Escola.Morada
                Case "txtFaxEscola"
                    ToTxt(item).Value = "Fax: {0}".FormatWith(DadosComuns.Escola.Fax)
                Case "txtEmailEscola"
                    ToTxt(item).Value = "Email: {0}".FormatWith(DadosComuns.Escola.Email)
                Case "txtImpresso"
                    ' The date and the time each read Now separately.
                    ToTxt(item).Value = "Impresso em: {0} - {1}".FormatWith(
                        Now.To_ddmmyyyy_ZeroPadded(), Now.ToShortTimeString())
            End Select
        Else
            SetDadosComuns(item.Items)
        End If
    End Sub

    Private Shared Function ToTxt(item As ReportItemBase) As TextBox
        Return CType(item, TextBox)
    End Function

    Private Shared Function ToPic(item As ReportItemBase) As PictureBox
        Return CType(item, PictureBox)
    End Function


    Public Shared Function GetColumns(table As Table) As List(Of _
        Column)
        ' Wraps one Column per top-level column group, in ColumnGroups order. Nested child groups
        ' are not wrapped.
        Return table.ColumnGroups.Select(Function(x) New _
            Column(x)).ToList()
    End Function

    Friend Class Column
        Private ReadOnly TableGroup As TableGroup
        ''' <summary>
        ''' Cast from the group's ReportItem in the constructor, so a group whose header is not a
        ''' TextBox throws when the Column is built.
        ''' </summary>
        Private ReadOnly ReportItem As TextBox


        Public Property HeaderText() As String
            Get
                Return ReportItem.Value
            End Get
            Set(value As String)
                ReportItem.Value = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return ReportItem.Name
            End Get
            Set(value As String)
                ReportItem.Name = value
            End Set
        End Property

        Public Property Width() As Unit
            Get
                Return ReportItem.Width
            End Get
            Set(value As Unit)
                ReportItem.Width = value
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                ' Acts on the whole column group rather than on the header cell, so the entire
                ' column is shown or hidden.
                Return TableGroup.Visible
            End Get
            Set(value As Boolean)
                TableGroup.Visible = value
            End Set
        End Property

        Friend Sub New(column As TableGroup)
            TableGroup = column
            ReportItem = CType(column.ReportItem, TextBox)
        End Sub
    End Class

    Friend Shared Sub SetWhiteSpaceA4(toShow As IEnumerable(Of ReportSectionBase), toHide As _
        IEnumerable(Of ReportSectionBase), whiteSection As ReportSectionBase)
        ' The summed heights of the shown sections are subtracted from 29.5 cm to give the filler
        ' height. Shown sections of 5 cm and 10 cm leave a 14.5 cm filler. Hidden sections are not
        ' counted.
        Dim a4 = New Unit(29.5, UnitType.Cm)
        Dim usedUnit As New Unit(0, UnitType.Cm)
        For Each s As ReportSectionBase In toShow
            s.Visible = True
            usedUnit += s.Height
        Next

        For Each s As ReportSectionBase In toHide
            s.Visible = False
        Next

        whiteSection.Visible = True
        whiteSection.Height = a4 - usedUnit
    End Sub
End Class
