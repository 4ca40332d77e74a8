' Each test builds one report from filled data the way the calling program does and checks texts
' that the report's own code wrote into its layout. It then checks the binding with AssertBound:
' the DataSource must be the very object passed in, and every Fields name the layout reads must be
' a property of that object's type or of a type reachable from it. Texts come back as the layout
' holds them, so expressions are compared as their source text, not as values. The CC14 test sets
' the shared DadosComuns.Escola logo before it builds the report.
Imports Telerik.Reporting

''' <summary>One test a report job: built from filled data as the caller builds it, then bound.</summary>
Public Class ReportTests
    <Fact>
    Sub CC01_minutes_take_number_and_text_from_the_construtor()
        Dim d As New CC01.Construtor With {.NumActa = "7", .Texto = "Aprovada a conta.", .NomeEscola = "Escola A", .Telefone = "291000000"}
        Dim r As New CC01.Relatorio(d)
        Assert.Equal("ATA NÚMERO 7", Text(r, "txtTitulo"))
        Assert.Equal("Aprovada a conta.", Text(r, "TextBox3"))
        Assert.Equal("Escola A", Text(r, "txtNomeEscola"))
        ' The telephone follows "Telf.:" with no space between them.
        Assert.Equal("Telf.:291000000", Text(r, "txtTelfEscola"))
        Assert.Equal("CC01", Text(r, "txtIDRelatorio"))
        ' An empty FieldsRead means the layout reads no Fields at all, which is why this test
        ' checks no binding: the minutes take everything from the construtor.
        Assert.Empty(FieldsRead(r))
    End Sub

    <Fact>
    Sub CC03_certificate_states_the_period_and_binds_the_accounts()
        Dim d As New CC03.Construtor With {.Concelho = "Funchal", .Ano = "2025", .PrimeiroDiaGerencia = "1", .PrimeiroMesGerencia = "janeiro",
            .UltimoDiaGerencia = "31", .UltimoMesGerencia = "dezembro"}
        Dim r As New CC03.Relatorio(d)
        Dim contas As New List(Of CC03.Formula) From {New CC03.Formula With {.Banco = "CGD", .Conta = "123", .CertidaoEncer_Valor = 10.5}}
        r.SetToReport(contas)
        ' The sentence is filled from the construtor: days 1 and 31, months janeiro and dezembro
        ' and year 2025 give "desde 1 de janeiro a 31 de dezembro de 2025".
        Assert.Equal("Certifica-se que a situação de saldo da conta relativa à gerência desde 1 de janeiro a 31 de dezembro de 2025, é a seguinte :", Text(r, "TextBox1"))
        ' The closing line joins Concelho with the period's last day, month and year.
        Assert.Equal("Funchal, 31 de dezembro de 2025", Text(r, "TextBox8"))
        ' The list itself is the DataSource; DataMembers skips List because it lives under System
        ' but first queues its type argument, so the fields are checked against CC03.Formula.
        AssertBound(r, contas)
    End Sub

    <Fact>
    Sub CC04_ledger_binds_its_entries_and_totals()
        Dim f As New CC04.Formula With {.Ano = "2025"}
        f.ListaDados.Add(New CC04.Formula.Dados With {.Descricao = "Cheque", .Debito = 5})
        Dim r As New CC04.Relatorio()
        r.SetToReport(f)
        ' The totals cell holds the expression text itself, and AssertBound then requires a
        ' SumarioDebito member on the data.
        Assert.Equal("=Fields.SumarioDebito", Text(r, "TextBox12"))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub CC05_binds_the_document_rows()
        Dim f As New CC05.Formula With {.Titulo = "Relação de documentos", .Total = "15,00"}
        f.ListaDados.Add(New CC05.Formula.Dados With {.Doc1 = "F1", .Valor1 = 15})
        Dim r As New CC05.Relatorio()
        r.SetToReport(f)
        ' Checks that the layout reads the row list by name somewhere, whether in a value, a
        ' binding, a filter or a grouping.
        Assert.Contains("ListaDados", FieldsRead(r))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub CC06_binds_the_account_map()
        Dim f As New CC06.Formula With {.Ano = "2025"}
        ' Data is used without being created, so this relies on CC06.Formula creating it.
        f.Data.TotalS = 3
        Dim r As New CC06.Relatorio()
        r.SetToReport(f)
        ' TotalS belongs to the type of Data, not to Formula, and still counts as a member because
        ' DataMembers follows property types.
        Assert.Contains("TotalS", FieldsRead(r))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub CC11_states_the_period_and_binds_the_people()
        Dim d As New CC11.Construtor With {.Concelho = "Funchal", .Ano = "2025", .PrimeiroDiaGerencia = "1", .PrimeiroMesGerencia = "janeiro",
            .UltimoDiaGerencia = "31", .UltimoMesGerencia = "dezembro", .NomeEscola = "Escola A"}
        Dim r As New CC11.Relatorio(d)
        Dim pessoas As New List(Of CC11.Formula) From {New CC11.Formula With {.Titulo = "Presidente", .Nome = "Ana", .Endereco = "Rua 1"}}
        r.SetToReport(pessoas)
        ' The name is spelled txtTExto in the layout, and Find compares names exactly.
        Assert.Equal("Gerência de 1 de janeiro a 31 de dezembro de 2025", Text(r, "txtTExto"))
        ' Unlike CC03, the place-and-date line keeps blanks to be filled by hand and uses only
        ' Concelho from the construtor.
        Assert.Equal("Funchal, ______ de __________________ de ________", Text(r, "txtConcelho"))
        Assert.Equal("Escola A", Text(r, "txtNomeEscola"))
        AssertBound(r, pessoas)
    End Sub

    <Fact>
    Sub CC12_reads_the_school_names_of_any_data()
        Dim data = New With {.NomeEscola = "Escola A", .SubEscola = "Secretaria"}
        Dim r As New CC12 With {.DataSource = data}
        ' FieldsRead is a sorted set, so the expected names are listed in its order; equality also
        ' means CC12 reads no other field.
        Assert.Equal({"NomeEscola", "SubEscola"}, FieldsRead(r))
        AssertBound(r, data)
    End Sub

    <Fact>
    Sub SAS15_form_takes_every_value_from_the_formula()
        Dim f As New SAS15.Formula With {.NomeAluno = "Rui", .DataNasc = "01/02/2010", .CodPostalAluno = "9000-001", .Escalao = "A"}
        Dim r As New SAS15.Relatorio(f)
        Assert.Equal("Rui", Text(r, "TxtNomeAluno"))
        Assert.Equal("01/02/2010", Text(r, "TxtDataNasc"))
        Assert.Equal("9000-001", Text(r, "TxtCodPostalAluno"))
        Assert.Equal("SAS15", Text(r, "txtIDRelatorio"))
        ' This one text is an expression, unlike the pupil's values, so AssertBound needs
        ' Escola_Morada among the members reachable from SAS15.Formula.
        Assert.Equal("=Fields.Escola_Morada", Text(r, "txtMoradaEScola"))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub SAS24_binds_the_requisitions()
        Dim linhas As New List(Of SAS24.Formula) From {New SAS24.Formula With {.Aluno = "Rui", .IdAluno = "1", .Titulo = "Matemática 5"}}
        Dim r As New SAS24.Relatorio()
        r.SetToReport(linhas)
        Assert.Contains("IdAluno", FieldsRead(r))
        AssertBound(r, linhas)
    End Sub

    <Fact>
    Sub SAS25_binds_the_textbook_list()
        Dim f As New SAS25.Formula With {.Aluno = "Rui"}
        f.Lista.Add(New SAS25.Formula.Manuais With {.Titulo = "Matemática 5", .Disciplina = "Matemática"})
        Dim r As New SAS25.Relatorio()
        r.SetToReport(f)
        Assert.Contains("Lista", FieldsRead(r))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub CC02_certificate_reads_the_closing_balance_text()
        Dim f As New CC02.Formula With {.Ano = "2025", .Cofre = "12,00", .Deposito = "830,15", .UltimoDiaGerenciaAnterior = "31", .UltimoMesGerenciaAnterior = "dezembro"}
        Dim r As New CC02.Relatorio()
        r.SetToReport(f)
        ' Contains is used because the field sits as a placeholder inside a longer sentence, as in
        ' the CC07 to CC10 and CC14 checks below.
        Assert.Contains("{Fields.Cofre}", Text(r, "TextBox8"))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub CC07_cover_sheet_reads_the_period_text()
        Dim f As New CC07.Formula With {.Ano = "2025", .DREN = "Direção Regional de Educação", .TotalDocumentos = "3"}
        Dim r As New CC07.Relatorio()
        r.SetToReport(f)
        Assert.Contains("{Fields.DREN}", Text(r, "TextBox2"))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub CC08_note_reads_the_balance_difference_text()
        Dim f As New CC08.Formula With {.Ano = "2025", .Juros = "1,20", .Deposito = "830,15", .Cheques = "40,00"}
        Dim r As New CC08.Relatorio()
        r.SetToReport(f)
        Assert.Contains("{Fields.Cheques}", Text(r, "TextBox1"))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub CC09_letter_reads_the_period_text()
        Dim f As New CC09.Formula With {.Ano = "2025", .DRE = "Direção Regional de Educação", .Tesoureiro = "O Tesoureiro"}
        Dim r As New CC09.Relatorio()
        r.SetToReport(f)
        Assert.Contains("{Fields.PrimeiroDiaGerencia}", Text(r, "TextBox4"))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub CC10_revenues_read_the_total_in_words()
        Dim f As New CC10.Formula With {.Ano = "2025", .Total = 100, .Extenso = "cem euros", .Transportes = 100}
        Dim r As New CC10.Relatorio()
        r.SetToReport(f)
        Assert.Contains("{Fields.Extenso}", Text(r, "TextBox2"))
        AssertBound(r, f)
    End Sub

    <Fact>
    Sub CC14_contract_shows_the_school_logo_and_binds_the_contract()
        Dim logo As New IO.MemoryStream
        Using bitmap As New System.Drawing.Bitmap(3, 2)
            bitmap.Save(logo, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        ' This is set before the report is created, as the calling program does; the 3 by 2 PNG is
        ' what the picture box check below compares against.
        DadosComuns.Escola.LogotipoEsquerda = logo.ToArray()
        Dim f As New CC14.Formula With {.DadosParaImpressao = New CC14.Formula.DadosDoContrato With {.AlunoNome = "Rui", .AnoLetivo = "2025/2026"}}
        f.DadosParaImpressao.Disciplinas.Add(New CC14.Formula.Disciplina With {.Disciplina = "Matemática"})
        Dim r As New CC14.CC14()
        r.SetToReport(f)
        ' The picture box holds an Image decoded from those bytes, so matching sizes show that the
        ' report used this logo.
        Assert.Equal(New System.Drawing.Size(3, 2), DirectCast(Find(Of PictureBox)(r, "pbLogoEsquerda").Value, System.Drawing.Image).Size)
        Assert.Contains("{Fields.AlunoNome}", Text(r, "TextBox4"))
        ' AlunoNome belongs to the type of DadosParaImpressao and is found through the property
        ' that holds it.
        AssertBound(r, f)
    End Sub
End Class
