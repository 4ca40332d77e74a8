' Holds string values and two images in plain settable properties with no validation; only
' IDRelatorio gets a value at construction, and every other property starts as Nothing.
Namespace CC02
Public Class Formula

 
    Public Sub New()
        ' This starting value stays writable, so a caller can still overwrite IDRelatorio after
        ' construction.
        IDRelatorio = "CC02"

    End Sub

    Public Property UltimoDiaGerenciaAnterior As String
    Public Property UltimoMesGerenciaAnterior As String
    Public Property Cofre As String
    Public Property Concelho As String
    Public Property PrimeiroDiaGerencia As String
    Public Property PrimeiroMesGerencia As String
    Public Property Ano As String
    Public Property Deposito As String
    Public Property IDRelatorio As String
    Public Property Morada As String
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String
    Public Property NomeEscola As String
    Public Property SubEscola As String

    ''' <summary>
    ''' These two Image properties start as Nothing, so code that reads them must allow for an unset
    ''' image.
    ''' </summary>
    Public Property EscolaEsquerda As Drawing.Image
    Public Property SecretariaRegional As Drawing.Image


End Class
End Namespace
