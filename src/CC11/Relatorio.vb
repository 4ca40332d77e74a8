' Fills a Telerik report's header fields once from a Construtor when it is built, and binds the
' detail rows later from a list of Formula objects through SetToReport.
Imports Telerik.Reporting.Drawing
Imports System.Drawing.Printing

Namespace CC11
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New(d As Construtor)
        InitializeComponent()
        With d
            ' The day, month and year after the municipality are left as underscore blanks to be
            ' filled in by hand.
            txtConcelho.Value = .Concelho & ", ______ de __________________ de ________"
            txtEmailEscola.Value = .Email
            txtFaxEscola.Value = .Fax
            txtIDRelatorio.Value = .IDRelatorio
            txtMoradaEScola.Value = .Morada
            txtNomeEscola.Value = .NomeEscola
            txtTelfEscola.Value = .Telefone
            txtSubEscola.Value = .SubEscola
            pbLogoEsquerda.Value = .EscolaEsquerda
            pbLogoDireita.Value = .SecretariaRegional
            ' Joins the period bounds and year into one sentence, e.g. "Gerência de 1 de Janeiro a
            ' 31 de Dezembro de 2020".
            txtTExto.Value = "Gerência de " & .PrimeiroDiaGerencia & " de " & .PrimeiroMesGerencia & " a " & .UltimoDiaGerencia & " de " & .UltimoMesGerencia & " de " & .Ano
        End With
    End Sub

    Public Sub SetToReport(item As List(Of Formula))
        ' Each call replaces the report's previous data source with this list.
        Me.DataSource = item
    End Sub

End Class
End Namespace
