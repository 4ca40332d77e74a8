' Fills a Telerik report's header, logos and certificate wording from a Construtor when it is
' created, then SetToReport supplies the list of Formula rows as the report's data source.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace CC03
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal d As Construtor)
        InitializeComponent()

        With d
            txtIDRelatorio.Value = .IDRelatorio
            txtTelfEscola.Value = "Telf.:" & .Telefone
            txtFaxEscola.Value = "Fax:" & .Fax
            txtEmailEscola.Value = "Email:" & .Email
            txtMoradaEScola.Value = "Morada:" & .Morada
			txtNomeEscola.Value = .NomeEscola
			txtSubEscola.Value = .SubEscola
			pbLogoDireita.Value = .SecretariaRegional
			pbLogoEsquerda.Value = .EscolaEsquerda

            ' Both ends of the period share the single year .Ano, so the sentence reads "desde day
            ' de month a day de month de year".
            TextBox1.Value = "Certifica-se que a situação de saldo da conta relativa à gerência desde " & _
                .PrimeiroDiaGerencia & " de " & .PrimeiroMesGerencia & " a " & .UltimoDiaGerencia & " de " & .UltimoMesGerencia & " de " & .Ano & ", é a seguinte :"

            ' Dated with the last day and month of the management period.
            TextBox8.Value = .Concelho & ", " & .UltimoDiaGerencia & " de " & .UltimoMesGerencia & " de " & .Ano
            txtAno.Value = .Ano
            txtConcelho.Value = .Concelho
        End With

    End Sub
    ''' <summary>
    ''' Replaces the data source; header fields set in New are unchanged.
    ''' </summary>
    Public Sub SetToReport(ByVal item As List(Of Formula))
        Me.DataSource = item
    End Sub
End Class
End Namespace
