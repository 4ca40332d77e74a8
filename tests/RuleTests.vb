' Tests build each report's data object and, for SAS15, the report itself, then check what comes
' out. The SAS15 tests pass a Formula into a Relatorio and read text boxes back by name through
' Find and Text, so the constructor must already have filled and laid out those boxes. The other
' tests use only the data classes: derived totals, book marks, and lists that keep rows added
' after construction.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>The rules that the report jobs rest on.</summary>
Public Class RuleTests
    <Fact>
    Sub SAS15_blank_date_and_postcodes_become_ruled_lines_to_fill_by_hand()
        ' Empty date and postcode strings should come back as underscore templates that sit on a
        ' solid bottom border, leaving a ruled line on the printed form to write on.
        Dim r As New SAS15.Relatorio(New SAS15.Formula With {.DataNasc = "", .CodPostalAluno = "", .CodPostalEnc = ""})
        For Each pair In {Tuple.Create("TxtDataNasc", "____/____/____"), Tuple.Create("TxtCodPostalAluno", "________-_____"), Tuple.Create("TxtCodPostalEnc", "________-_____")}
            Dim box = Find(Of TextBox)(r, pair.Item1)
            Assert.Equal(pair.Item2, box.Value)
            Assert.Equal(VerticalAlign.Bottom, box.Style.VerticalAlign)
            Assert.Equal(BorderType.Solid, box.Style.BorderStyle.Bottom)
        Next
    End Sub

    <Fact>
    Sub SAS15_autarquia_puts_the_decision_in_the_presidents_box()
        ' With Autarquia true, the president's box takes the name plus the decision wording and
        ' narrows to about 7.1. txtDeliberou and TxtEscalao hide, and the escalão moves to
        ' txtEscalao1.
        Dim porAutarquia As New SAS15.Relatorio(New SAS15.Formula With {.Autarquia = True, .PresidenteConselhoDiretor = "O Presidente", .Escalao = "B"})
        Assert.Equal("O Presidente   deliberou incluir o aluno no Escalão", Text(porAutarquia, "txtPresidenteDiretor"))
        ' The last argument is the decimal precision, so 7.1 is checked to one place here and
        ' 11.85 to two places below.
        Assert.Equal(7.1, Find(Of TextBox)(porAutarquia, "txtPresidenteDiretor").Size.Width.Value, 1)
        Assert.Equal({False, False, True}, {"txtDeliberou", "TxtEscalao", "txtEscalao1"}.Select(Function(n) Find(Of TextBox)(porAutarquia, n).Visible))
        Assert.Equal("B", Text(porAutarquia, "txtEscalao1"))

        ' Without Autarquia the box holds the name alone at 11.85 wide, and each of the three
        ' visibilities flips, so the escalão shows in TxtEscalao instead.
        Dim pelaEscola As New SAS15.Relatorio(New SAS15.Formula With {.Autarquia = False, .PresidenteConselhoDiretor = "O Presidente", .Escalao = "B"})
        Assert.Equal("O Presidente", Text(pelaEscola, "txtPresidenteDiretor"))
        Assert.Equal(11.85, Find(Of TextBox)(pelaEscola, "txtPresidenteDiretor").Size.Width.Value, 2)
        Assert.Equal({True, True, False}, {"txtDeliberou", "TxtEscalao", "txtEscalao1"}.Select(Function(n) Find(Of TextBox)(pelaEscola, n).Visible))
        Assert.Equal("B", Text(pelaEscola, "TxtEscalao"))
    End Sub

    <Fact>
    Sub CC04_totals_sum_the_current_entries()
        Dim f As New CC04.Formula
        ' An empty list totals 0.0. After adding debits 10.25 and 4.75 and credits 1 and 2.5, the
        ' sums read 15.0 and 3.5, so the totals follow whatever ListaDados holds when read.
        Assert.Equal(0.0, f.SumarioDebito)
        f.ListaDados.Add(New CC04.Formula.Dados With {.Debito = 10.25, .Credito = 1})
        f.ListaDados.Add(New CC04.Formula.Dados With {.Debito = 4.75, .Credito = 2.5})
        Assert.Equal(15.0, f.SumarioDebito)
        Assert.Equal(3.5, f.SumarioCredito)
    End Sub

    <Fact>
    Sub CC13_marks_each_book_as_new_or_used()
        Dim novo As New CC13.Formula.Disciplina With {.Novo = True}
        Dim usado As New CC13.Formula.Disciplina With {.Novo = False}
        ' Novo true puts X in LivroNovo and leaves LivroUsado empty, and false does the reverse,
        ' so each book has exactly one column marked.
        Assert.Equal({"X", ""}, {novo.LivroNovo, novo.LivroUsado})
        Assert.Equal({"", "X"}, {usado.LivroNovo, usado.LivroUsado})
    End Sub

    <Fact>
    Sub Data_of_the_other_reports_takes_rows_as_built()
        Dim sas18 As New SAS18.Formula
        sas18.Lista.Add(New SAS18.Formula.Manuais)
        Dim sas20 As New SAS20a.Formula
        sas20.Lista.Add(New SAS20a.Formula.Manuais)
        Dim sle08 As New SLE08.Formula
        sle08.Lista.Add(New SLE08.Formula.Items)
        Dim ss21 As New SS21.Formula
        ss21.Lista.Add(New SS21.Formula.Manuais)
        Dim st17 As New ST17.Formula
        st17.Lista.Add(New ST17.Formula.Registos)
        Dim cc13 As New CC13.Formula With {.DadosParaImpressao = New CC13.Formula.DadosDoContrato With {.AlunoNome = "Rui"}}
        cc13.Disciplinas.Add(New CC13.Formula.Disciplina With {.Disciplina = "Matemática"})
        ' Each count is the single row added, so every list exists on a new Formula and keeps rows
        ' as given.
        Assert.Equal({1, 1, 1, 1, 1, 1}, {sas18.Lista.Count, sas20.Lista.Count, sle08.Lista.Count, ss21.Lista.Count, st17.Lista.Count, cc13.Disciplinas.Count})
    End Sub
End Class
