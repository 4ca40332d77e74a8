' Carries one report's data: header text and two images on the outer class, and a list of rows
' that each hold five text fields and five numbers.
Imports System.Drawing

Namespace CC05
    Public Class Formula

        Public Sub New()
            ' Every new instance starts with the fixed report identifier CC05, though the public
            ' setter can change it.
            IDRelatorio = "CC05"
            ' An empty list lets callers add rows at once without a null check.
            ListaDados = New List(Of Dados)
        End Sub
        ''' <summary>
        ''' The year, days, months and total are all held as text, not numbers.
        ''' </summary>
        Public Property Ano As String
        Public Property PrimeioDiaGerencia As String
        Public Property PrimeiroMesGerencia As String
        Public Property UltimoDiaGerencia As String
        Public Property UltimoMesGerencia As String
        Public Property Titulo As String
        Public Property Documentos As String
        Public Property Total As String
        Public Property OrgaoGestao As String
        Public Property IDRelatorio As String
        Public Property Morada As String
        Public Property Telefone As String
        Public Property Fax As String
        Public Property Email As String
        Public Property NomeEscola As String
        Public Property SubEscola As String
        Public Property EscolaEsquerda As Image
        Public Property SecretariaRegional As Image


        Public Property ListaDados As List(Of Dados)
        ''' <summary>
        ''' Unset Doc fields stay Nothing and unset Valor fields stay zero.
        ''' </summary>
        Public Class Dados

            Public Property Doc1 As String
            Public Property Doc2 As String
            Public Property Doc3 As String
            Public Property Doc4 As String
            Public Property Doc5 As String

            Public Property Valor1 As Double
            Public Property Valor2 As Double
            Public Property Valor3 As Double
            Public Property Valor4 As Double
            Public Property Valor5 As Double

        End Class
    End Class
End Namespace
