' Holds one row of values: day, description, document number and sector as text, plus debit and
' credit amounts for two movement groups.
Namespace C005
Public Class Formula

    Public Property Dia() As String
    Public Property Descricao() As String
    Public Property NumDoc() As String
    Public Property Setor() As String
    Public Property MovReceitasDespesasDebito() As Double
    Public Property MovReceitasDespesasCredito() As Double
    Public Property MovContaDepoReceitasDebito() As Double
    Public Property MovContaDepoReceitasCredito() As Double

End Class
End Namespace
