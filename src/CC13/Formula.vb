' Plain data holder that pairs one DadosDoContrato record of string and integer fields with a list
' of Disciplina rows. Nothing here reads or validates the values; callers set them and read them
' back unchanged. Each Disciplina turns its Novo flag into two mutually exclusive text columns.
Namespace CC13
    Public Class Formula

        Public Property DadosParaImpressao As DadosDoContrato
        ''' <summary>
        ''' Starts as an empty list rather than Nothing, so callers can add rows or loop over it
        ''' without a null check.
        ''' </summary>
        Public Property Disciplinas As List(Of Disciplina) = New List(Of Disciplina)

#Region "Outras Classes"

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
            ''' These Int32 fields hold 0 when unset, while the other identifiers here are strings
            ''' that stay Nothing.
            ''' </summary>
            Public Property NIFEscola As Int32
            Public Property NIEscola As Int32

            Public Property EncEduNome As String
            Public Property EncEduNaturalidade As String
            Public Property EncEduBI As String
            Public Property EncEduValidadeBI As String
            Public Property EncEduNIF As Int32
            Public Property EncEduMorada As String
            Public Property EncEduFreguesia As String
            Public Property EncEduConcelho As String
            Public Property EncEduNIB As String

            Public Property AlunoAnoEscolaridade As String
            Public Property AlunoTurma As String
            Public Property AlunoNome As String
            Public Property AlunoBI As String
            Public Property AlunoValidadeBI As String

            Public Property DecretoLei As String
            Public Property AnoLetivo As String
            ''' <summary>
            ''' Amounts and dates are kept as preformatted text, so no arithmetic or date checks
            ''' happen on them.
            ''' </summary>
            Public Property ValorCaucao As String
            Public Property ValorTotal As String

            Public Property NrManuais As Int32
            Public Property ManuaisDisciplinas As String

            Public Property DataContrato As String
            Public Property LocalidadeContrato As String

        End Class


        Public Class Disciplina
            Public Property Disciplina As String
            Public Property Manual As String
            Public Property Novo As Boolean
            Public Property PrecoCapa As String
            Public Property DataEmprestimo As String
            Public Property DataDevolucao As String
            Public Property Observacoes As String

            ''' <summary>
            ''' Exactly one of LivroNovo and LivroUsado returns "X". With Novo = True, LivroNovo is
            ''' "X" and LivroUsado is empty; with Novo = False, the default, it is the reverse.
            ''' </summary>
            Public ReadOnly Property LivroNovo As String
                Get
                    If Novo Then
                        Return "X"
                    Else
                        Return ""
                    End If
                End Get
            End Property

            ''' <summary>
            ''' Both columns are computed from Novo on every read, so changing Novo switches them
            ''' together.
            ''' </summary>
            Public ReadOnly Property LivroUsado As String
                Get
                    If Novo Then
                        Return ""
                    Else
                        Return "X"
                    End If
                End Get
            End Property
        End Class
#End Region

    End Class

End Namespace
