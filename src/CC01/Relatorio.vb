' Builds a Telerik report whose header, title and body text are filled once, at construction, from
' the values carried by a Construtor.
Namespace CC01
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
            txtTitulo.Value = "ATA NÚMERO " & .NumActa
            txtNomeEscola.Value = .NomeEscola
            txtSubEscola.Value = .SubEscola
            pbLogoDireita.Value = .SecretariaRegional
            pbLogoEsquerda.Value = .EscolaEsquerda
            TextBox3.Value = .Texto
        End With
    End Sub

End Class
End Namespace
