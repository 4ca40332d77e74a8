' Plain data holder with no logic: string properties, a Lista of nested Manuais entries (each
' holding Titulo and Disciplina strings) and three byte-array properties.
Namespace SAS25
Public Class Formula

    Public Property NomeEscola As String

    Public Property SubEscola As String

    ''' <summary>
    ''' Every new instance starts with "SAS25" here, while the other string properties start as
    ''' Nothing.
    ''' </summary>
    Public Property IDRelatorio As String = "SAS25"

    Public Property Telefone As String

    Public Property EMail As String

    Public Property Fax As String

    Public Property Morada As String


    Public Property DataImpresso As String


    Public Property Ano As String


    Public Property Turma As String


    Public Property Processo As String


    Public Property Aluno As String


    Public Property Escola As String


    Public Property Escalao As String


    Public Property DataEmissao As String


    Public Property AnoLetivo As String
    ''' <summary>
    ''' Created with New, so Lista starts empty rather than Nothing unless the setter replaces it.
    ''' </summary>
    Public Property Lista As New List(Of Manuais)
    Public Property LogotipoEsq As Byte()
    Public Property LogotipoCentro As Byte()
    Public Property LogotipoDir As Byte()
    Public Class Manuais
        Public Property Titulo As String
        Public Property Disciplina As String
    End Class
End Class
End Namespace
