' Plain data holder made of mutable auto-properties with no logic, so the code that fills and
' reads it decides what format each value takes.
Namespace ST16
Public Class Formula
    Property NomeEscola As String
    Property SubEscola As String
    ''' <summary>
    ''' This is the only property with a starting value; all others begin as Nothing.
    ''' </summary>
    Property IDRelatorio As String = "ST16"
    Property Telefone As String
    Property EMail As String
    Property Fax As String
    Property Morada As String
    Property Ano As String
    Property Aluno As String
    Property AnoLetivo As String
    ''' <summary>
    ''' Logos are raw bytes; unset ones stay Nothing, not empty arrays.
    ''' </summary>
    Property LogotipoEsq As Byte()
    Property LogotipoCentro As Byte()
    Property LogotipoDir As Byte()

    Property NumRequisicao As String
    Property Disciplina As String
    Property Escola As String
    ''' <summary>
    ''' Dates, ages and months are kept as strings, so nothing here checks their format.
    ''' </summary>
    Property DataEmissao As String
    Property EmpresaTransporte As String
    Property CodTransporte As String
    Property ValidoMes As String
    Property ResponsavelTransp As String
    Property DocumentoId As String
    Property CriAd As String
    Property Idade As String

End Class
End Namespace
