' Plain property container with no logic: four Image properties and several String properties that
' callers set before use, with no validation or conversion, so Nothing or empty values pass
' through unchanged.
Imports System.Math
Imports System.Drawing
Namespace CC11
    Public Class Construtor
            Public Property LogotipoRegiao As Image

            Public Property LogotipoME As Image
            
            Public Property NomeEscola As String
            
            Public Property SubEscola As String
            
            Public Property EscolaEsquerda As Image
            
            Public Property SecretariaRegional As Image
            
            ''' <summary>
            ''' The only property with a default value; it stays "CC11" unless a caller overwrites
            ''' it.
            ''' </summary>
            Public Property IDRelatorio As String = "CC11"

            Public Property Morada As String

            Public Property Telefone As String

            Public Property Fax As String

            Public Property Email As String

            ''' <summary>
            ''' Days and months are separate strings, so nothing checks that they form real dates or
            ''' are in order.
            ''' </summary>
            Public Property PrimeiroDiaGerencia As String

            Public Property PrimeiroMesGerencia As String

            Public Property UltimoDiaGerencia As String

            Public Property UltimoMesGerencia As String

            Public Property Ano As String

            Public Property Concelho As String
    End Class
End Namespace
