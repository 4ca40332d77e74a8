''' <summary>
''' Does the calling program's part for each report: fills its data with sample values, creates
''' the report, binds the data and prints what the report holds.
''' </summary>
Module Exemplo
    ''' <summary>
    ''' The one school name given to every report here that takes one, so CC01, CC03, CC04, CC06,
    ''' CC11, CC12 and CC14 all print the same school.
    ''' </summary>
    Const Escola = "Escola Básica do Funchal"

    ''' <summary>
    ''' Maps each report code to a factory, not to a built report, so a report and its sample data
    ''' are made only when Main invokes that entry. Reports that take their data in the constructor
    ''' are built directly, and those bound after creation go through Ligar and SetToReport. CC12
    ''' gets an anonymous object straight in DataSource, and CC14 has its own function because it
    ''' sets shared data first.
    ''' </summary>
    Function Relatorios() As Dictionary(Of String, Func(Of Report))
        ' The keys are what Main matches against its first argument and lists on error; the
        ' dictionary uses the default string comparer, so "cc01" finds nothing.
        Return New Dictionary(Of String, Func(Of Report)) From {
            {"CC01", Function() New CC01.Relatorio(New CC01.Construtor With {.NumActa = "12", .Texto = "Foi aprovada a conta de gerência.", .NomeEscola = Escola})},
            {"CC02", Function() Ligar(New CC02.Relatorio(), Sub(r) r.SetToReport(New CC02.Formula With {.Ano = "2025", .Concelho = "Funchal", .Cofre = "12,00", .Deposito = "830,15"}))},
            {"CC03", Function() Ligar(New CC03.Relatorio(New CC03.Construtor With {.Ano = "2025", .Concelho = "Funchal", .PrimeiroDiaGerencia = "1", .PrimeiroMesGerencia = "janeiro", .UltimoDiaGerencia = "31", .UltimoMesGerencia = "dezembro", .NomeEscola = Escola}),
                Sub(r) r.SetToReport(New List(Of CC03.Formula) From {New CC03.Formula With {.Banco = "CGD", .Conta = "0001234", .CertidaoEncer_Valor = 830.15}}))},
            {"CC04", Function() Ligar(New CC04.Relatorio(), Sub(r) r.SetToReport(New CC04.Formula With {.Ano = "2025", .NomeEscola = Escola, .ListaDados = New List(Of CC04.Formula.Dados) From {
                New CC04.Formula.Dados With {.Data = "02/01", .Descricao = "Cheque 1", .Debito = 50}, New CC04.Formula.Dados With {.Data = "03/01", .Descricao = "Depósito", .Credito = 80}}}))},
            {"CC05", Function() Ligar(New CC05.Relatorio(), Sub(r) r.SetToReport(New CC05.Formula With {.Ano = "2025", .Titulo = "Despesas de funcionamento", .Total = "15,00", .ListaDados = New List(Of CC05.Formula.Dados) From {
                New CC05.Formula.Dados With {.Doc1 = "Fatura 1", .Valor1 = 15}}}))},
            {"CC06", Function() Ligar(New CC06.Relatorio(), Sub(r) r.SetToReport(New CC06.Formula With {.Ano = "2025", .NomeEscola = Escola}))},
            {"CC07", Function() Ligar(New CC07.Relatorio(), Sub(r) r.SetToReport(New CC07.Formula With {.Ano = "2025", .DREN = "Direção Regional de Educação", .TotalDocumentos = "3"}))},
            {"CC08", Function() Ligar(New CC08.Relatorio(), Sub(r) r.SetToReport(New CC08.Formula With {.Ano = "2025", .Deposito = "830,15", .Cheques = "40,00", .Juros = "1,20"}))},
            {"CC09", Function() Ligar(New CC09.Relatorio(), Sub(r) r.SetToReport(New CC09.Formula With {.Ano = "2025", .DRE = "Direção Regional de Educação", .Tesoureiro = "O Tesoureiro"}))},
            {"CC10", Function() Ligar(New CC10.Relatorio(), Sub(r) r.SetToReport(New CC10.Formula With {.Ano = "2025", .Transportes = 100, .Total = 100, .Extenso = "cem euros"}))},
            {"CC11", Function() Ligar(New CC11.Relatorio(New CC11.Construtor With {.Ano = "2025", .Concelho = "Funchal", .PrimeiroDiaGerencia = "1", .PrimeiroMesGerencia = "janeiro", .UltimoDiaGerencia = "31", .UltimoMesGerencia = "dezembro", .NomeEscola = Escola}),
                Sub(r) r.SetToReport(New List(Of CC11.Formula) From {New CC11.Formula With {.Titulo = "Presidente", .Nome = "Ana Freitas", .Endereco = "Rua do Carmo, 1"}}))},
            {"CC12", Function() New CC12 With {.DataSource = New With {.NomeEscola = Escola, .SubEscola = "Secretaria"}}},
            {"CC14", Function() CC14()},
            {"SAS15", Function() New SAS15.Relatorio(New SAS15.Formula With {.NomeAluno = "Rui Sousa", .DataNasc = "", .CodPostalAluno = "9000-001", .CodPostalEnc = "", .Escalao = "A", .Autarquia = True})},
            {"SAS24", Function() Ligar(New SAS24.Relatorio(), Sub(r) r.SetToReport(New List(Of SAS24.Formula) From {New SAS24.Formula With {.Aluno = "Rui Sousa", .IdAluno = "1", .Titulo = "Matemática 5"}}))},
            {"SAS25", Function() Ligar(New SAS25.Relatorio(), Sub(r) r.SetToReport(New SAS25.Formula With {.Aluno = "Rui Sousa", .Lista = New List(Of SAS25.Formula.Manuais) From {
                New SAS25.Formula.Manuais With {.Titulo = "Matemática 5", .Disciplina = "Matemática"}}}))}}
    End Function

    ''' <summary>
    ''' Runs the binding step on the report and hands it back typed as Report, so a report that
    ''' needs SetToReport after construction still fits in a Func(Of Report). T keeps the concrete
    ''' type inside the lambda, which is what lets the lambda call that report's own SetToReport.
    ''' </summary>
    Function Ligar(Of T As Report)(relatorio As T, setToReport As Action(Of T)) As Report
        setToReport(relatorio)
        Return relatorio
    End Function

    ''' <summary>The school's logo comes from DadosComuns.Escola, which is set before the report is created.</summary>
    Function CC14() As Report
        ' The logo is a PNG of an empty 40 by 20 bitmap; Using disposes only the bitmap, and
        ' ToArray copies the stream's bytes out, so nothing later needs the bitmap.
        Dim logo As New IO.MemoryStream
        Using bitmap As New System.Drawing.Bitmap(40, 20)
            bitmap.Save(logo, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        ' This writes shared state: it stays set after CC14 is built, for anything else that reads
        ' DadosComuns.Escola.
        DadosComuns.Escola.LogotipoEsquerda = logo.ToArray()
        Dim dados As New CC14.Formula.DadosDoContrato With {.NomeEscola = Escola, .AlunoNome = "Rui Sousa", .AnoLetivo = "2025/2026", .LocalidadeContrato = "Funchal", .DataContrato = "15/09/2025"}
        ' Disciplinas is never assigned here, only added to, so this relies on DadosDoContrato
        ' creating that list itself.
        dados.Disciplinas.Add(New CC14.Formula.Disciplina With {.Disciplina = "Matemática"})
        Return Ligar(New CC14.CC14(), Sub(r) r.SetToReport(New CC14.Formula With {.DadosParaImpressao = dados}))
    End Function

    ''' <summary>
    ''' Walks the item tree depth-first, each item before its children: a section holding a panel
    ''' with two text boxes yields the section, the panel, then both text boxes. Only Items is
    ''' followed, so the cells a table keeps in Body.Cells are not reached.
    ''' </summary>
    Iterator Function Itens(items As IEnumerable(Of ReportItemBase)) As IEnumerable(Of ReportItemBase)
        For Each item In items
            Yield item
            For Each filho In Itens(item.Items)
                Yield filho
            Next
        Next
    End Function

    ''' <summary>
    ''' Prints the report's name and its DataSource through ToString, then each text box's name and
    ''' value and each picture box's image size; other item kinds are walked but print nothing. A
    ''' value may be plain text or an expression such as "=Fields.SumarioDebito", printed as
    ''' written.
    ''' </summary>
    Sub Imprimir(relatorio As Report)
        Console.WriteLine("Relatório {0}, dados: {1}", relatorio.Name, relatorio.DataSource)
        For Each item In Itens(relatorio.Items)
            If TypeOf item Is TextBox Then
                Console.WriteLine("  {0} = {1}", item.Name, DirectCast(item, TextBox).Value)
            ElseIf TypeOf item Is PictureBox Then
                ' TryCast gives Nothing when the value is empty or is not an Image, and that
                ' prints as "sem imagem".
                Dim imagem = TryCast(DirectCast(item, PictureBox).Value, System.Drawing.Image)
                Console.WriteLine("  {0}: {1}", item.Name, If(imagem Is Nothing, "sem imagem", imagem.Width & " x " & imagem.Height))
            End If
        Next
    End Sub

    ''' <summary>
    ''' With no arguments it builds every report and prints its item count; with a known code as
    ''' first argument it prints that report in full; with an unknown one it lists the codes on the
    ''' error stream and returns 1. Arguments after the first are ignored.
    ''' </summary>
    Function Main(args As String()) As Integer
        Dim todos = Relatorios()
        If args.Length = 0 Then
            For Each par In todos
                ' Each factory runs here, so CC14 sets the shared logo as part of this loop.
                Dim relatorio = par.Value.Invoke()
                ' The count takes every nested item through Itens, not just the top-level ones.
                Console.WriteLine("{0}: {1} itens", relatorio.Name, Itens(relatorio.Items).Count())
            Next
        ElseIf todos.ContainsKey(args(0)) Then
            Imprimir(todos(args(0)).Invoke())
        Else
            Console.Error.WriteLine("Relatórios: " & String.Join(", ", todos.Keys))
            Return 1
        End If
        Return 0
    End Function
End Module
