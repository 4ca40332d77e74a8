' Carries one CC07 report's text fields and two images as settable properties, with no logic of
' its own.
Namespace CC07
Public Class Formula

    Public Property Ano As String
    Public Property DREN As String
    Public Property Concelho As String
    Public Property PrimeiroDiaGerencia As String
    Public Property PrimeiroMesGerencia As String
    Public Property UltimoDiaGerencia As String
    Public Property UltimoMesGerencia As String
    ''' <summary>
    ''' The only property with an initializer; every other property stays Nothing until a caller
    ''' assigns it.
    ''' </summary>
    Public Property IDRelatorio As String = "CC07"
    Public Property Morada As String
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String
    ''' <summary>
    ''' Stored as text, so no numeric parsing or range check applies.
    ''' </summary>
    Public Property TotalDocumentos As String
    Public Property NomeEscola As String
    Public Property SubEscola As String
    ''' <summary>
    ''' Image is a reference type, so this holds the caller's object, and the class never disposes
    ''' it.
    ''' </summary>
    Public Property EscolaEsquerda As System.Drawing.Image
    Public Property SecretariaRegional As System.Drawing.Image

End Class
End Namespace
