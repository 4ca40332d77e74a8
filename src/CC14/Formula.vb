' Plain data holders with no logic. Formula exposes one DadosDoContrato through
' DadosParaImpressao, which groups string and integer fields plus a list of Disciplina items whose
' only member is a string.
Namespace CC14
Public Class Formula

    ''' <summary>
    ''' There is no initializer, so this stays Nothing until a caller assigns a DadosDoContrato, and
    ''' reading its members before that throws.
    ''' </summary>
    Public Property DadosParaImpressao As DadosDoContrato
    Public Class DadosDoContrato
        Public Property Outorgante1Nome As String
        Public Property Outorgante1Naturalidade As String
        Public Property Outorgante1Concelho As String
        Public Property Outorgante1DomicilioProfissional As String
        Public Property Outorgante1BI As String
        Public Property Outorgante1ValidadeBI As String
        Public Property Outorgante1Cargo As String

        Public Property NomeEscola As String
        ''' <summary>
        ''' Integer properties default to 0, so an unset value looks the same as zero, while the
        ''' string properties default to Nothing.
        ''' </summary>
        Public Property NIFEscola As Integer
        Public Property NIEscola As Integer

        Public Property EncEduNome As String
        Public Property EncEduNaturalidade As String
        Public Property EncEduBI As String
        Public Property EncEduValidadeBI As String
        Public Property EncEduNIF As Integer
        Public Property EncEduMorada As String
        Public Property EncEduFreguesia As String
        Public Property EncEduConcelho As String

        Public Property AlunoAnoEscolaridade As String
        Public Property AlunoTurma As String
        Public Property AlunoNome As String
        Public Property AlunoBI As String
        Public Property AlunoValidadeBI As String
        Public Property AlunoEscalao As String

        Public Property DecretoLei As String
        Public Property AnoLetivo As String
        Public Property DataContrato As String
        Public Property LocalidadeContrato As String
        ''' <summary>
        ''' Starts as an empty list, so items can be added without a null check.
        ''' </summary>
        Public Property Disciplinas As List(Of Disciplina) = New List(Of Disciplina)()
    End Class
    Public Class Disciplina
        Public Property Disciplina As String
    End Class
End Class
End Namespace
