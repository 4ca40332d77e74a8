' Plain data holder with no logic: text fields, three image byte arrays and a list of nested
' Registos rows, all set and read directly.
Namespace ST17
	Public Class Formula
		Public Property NomeEscola As String
		Public Property SubEscola As String
		''' <summary>
		''' Preset to "ST17", so an instance carries this value unless a caller overwrites it.
		''' </summary>
		Public Property IDRelatorio As String = "ST17"

		Public Property Telefone As String
		Public Property EMail As String
		Public Property Fax As String
		Public Property Morada As String
        ''' <summary>
        ''' Starts as an empty list, so rows can be added without a null check.
        ''' </summary>
        Public Property Lista As New List(Of Registos)

		Public Property LogotipoEsq As Byte()
		Public Property LogotipoCentro As Byte()
		Public Property LogotipoDir As Byte()

		Public Property AnoLetivo As String
		Public Property Dia As String
		Public Property TotalRecebido As String

		''' <summary>
		''' Every value, including the prices, is a String, so no numeric parsing or checking
		''' happens here.
		''' </summary>
		Public Class Registos
			Public Property Processo As String
			Public Property DataReq As String
			Public Property NumCaderneta As String
			Public Property PrecoUni As String
			Public Property PrecoTotal As String
		End Class
	End Class
End Namespace
