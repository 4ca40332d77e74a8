' Holds settable text and System.Drawing.Image values with no logic of its own, so whatever code
' fills it decides which members get set.
Namespace CC09
Public Class Formula

    Public Property Ano As String

    Public Property Tesoureiro As String

    Public Property NomeTesoureiro As String

    ''' <summary>
    ''' The gerência day and month values are plain strings, so nothing here checks that they form a
    ''' real date or that the first comes before the last.
    ''' </summary>
    Public Property PrimeiroDiaGerencia As String

    Public Property PrimeiroMesGerencia As String

    Public Property UltimoDiaGerencia As String

    Public Property UltimoMesGerencia As String

    Public Property DRE As String

    Public Property MoradaDRE As String

    Public Property CodPostalDRE As String

    ''' <summary>
    ''' None of the image properties is given a default, so each stays Nothing until assigned.
    ''' </summary>
    Public Property LogotipoRegiao As System.Drawing.Image

    Public Property LogotipoME As System.Drawing.Image

    Public Property NomeEscola As String

    Public Property SubEscola As String

    Public Property EscolaEsquerda As System.Drawing.Image

    Public Property SecretariaRegional As System.Drawing.Image

    ''' <summary>
    ''' Set to "CC09" when the object is created, but still writable afterwards.
    ''' </summary>
    Public Property IDRelatorio As String = "CC09"

    Public Property Morada As String

    Public Property Telefone As String

    Public Property Fax As String

    Public Property Email As String

End Class
End Namespace
