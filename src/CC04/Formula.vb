' Keeps header text, two images and a list of dated entries with debit and credit amounts. The two
' summary properties recompute their totals from the list on every read, so they always match its
' current contents.
Imports System.Collections.Generic

Namespace CC04
Public Class Formula
    Public Sub New()
        ' Sets the identifier on construction, but the public setter still lets callers overwrite
        ' it.
        Me.IDRelatorio = "CC04"
    End Sub
    Public Class Dados
        Public Property Data As String
        Public Property Descricao As String
        Public Property Debito As Double
        Public Property Credito As Double

    End Class
    ''' <summary>
    ''' Starts as an empty list, so both totals are 0 until entries are added.
    ''' </summary>
    Public Property ListaDados() As New System.Collections.Generic.List(Of Dados)



    Public Property UltimoDiaGerencia As String
    Public Property UltimoMesGerencia As String
    Public Property Ano As String
    Public Property IDRelatorio As String
    Public Property Morada As String
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String

    Public Property NomeEscola As String
    Public Property SubEscola As String
    Public Property EscolaEsquerda As System.Drawing.Image
    Public Property SecretariaRegional As System.Drawing.Image

    Public ReadOnly Property SumarioDebito As Double
        Get
            Dim totaldebito As Double = 0
            ' Adds each entry's debit into the captured local, e.g. entries of 10.5 and 4.5 give
            ' 15.
            ListaDados.ForEach(Sub(s) totaldebito += s.Debito)
            Return totaldebito
        End Get
    End Property

    Public ReadOnly Property SumarioCredito As Double
        Get
            Dim totalcredito As Double = 0
            ' Sums credits the same way.
            ListaDados.ForEach(Sub(s) totalcredito += s.Credito)
            Return totalcredito
        End Get
    End Property
End Class
End Namespace
