' Two plain property holders with no logic: Construtor carries strings and two images with
' IDRelatorio preset to "CC03", and Formula carries two strings and a Double.
Imports InovarMais.Core

Namespace CC03

	Public Class Construtor
		Public Property UltimoDiaGerencia As String
		Public Property UltimoMesGerencia As String
		Public Property Concelho As String
		Public Property PrimeiroDiaGerencia As String
		Public Property PrimeiroMesGerencia As String
		Public Property Ano As String

		Public Property IDRelatorio As String
		Public Property Morada As String
		Public Property Telefone As String
		Public Property Fax As String
		Public Property Email As String
		Public Property NomeEscola As String
		Public Property SubEscola As String

		Public Property EscolaEsquerda As Drawing.Image
		Public Property SecretariaRegional As Drawing.Image
		''' <summary>
		''' Presetting IDRelatorio gives every new instance the value CC03, but its public setter
		''' still lets callers overwrite it.
		''' </summary>
		Public Sub New()
			Me.IDRelatorio = "CC03"
		End Sub

	End Class

	Public Class Formula
		Public Property Banco As String
		Public Property Conta As String
		Public Property CertidaoEncer_Valor As Double

		Public Sub New()

		End Sub

	End Class

End Namespace
