' Plain data container for one report, holding header text, totals, two logo images and a list of
' row items; every value is assigned by the caller, except the defaults set in the constructor.
Namespace SAS20a
Public Class Formula
	Public Sub New()
		' The default report identifier is "SAS20", and the public setter can still replace it.
		IDRelatorio = "SAS20"
		' Lista starts as an empty list rather than Nothing, so rows can be added straight away.
		Lista = New List(Of Manuais)
	End Sub

	Public Property NomeEscola As String
	Public Property SubEscola As String
	Public Property IDRelatorio As String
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
	Public Property Comparticipacao As String
	Public Property AnoLetivo As String

	Public Property Totais As String
	Public Property TotalComparticipacao As String
	Public Property Saldo As String

	Public Property Lista As List(Of Manuais)

	''' <summary>
	''' Raw image bytes; these stay Nothing unless assigned.
	''' </summary>
	Public Property LogotipoEsq As Byte()
	Public Property LogotipoDir As Byte()

	Public Property NCompromisso As String
	Public Property NFatura As String

	''' <summary>
	''' Each instance is one row of Lista; all fields, amounts included, are strings, so formatting
	''' happens before assignment.
	''' </summary>
	Public Class Manuais
		Public Property Num As String
		Public Property Titulo As String
		Public Property Disciplina As String
		Public Property ISBN As String
		Public Property Estado As String
		Public Property Valor As String
		Public Property Subsidio As String
		Public Property Devolucao As String
		Public Property Bolsa As String
	End Class
End Class
End Namespace
