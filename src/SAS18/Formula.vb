' Holds the data for one report, whose identifier starts as "SAS18": header and student fields,
' totals, three logo images and a list of Manuais rows. A caller creates a Formula, fills its
' properties, adds rows to Lista and hands the object on. Nothing here computes, formats or checks
' any value.
Imports System
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Microsoft.VisualBasic
Imports System.Collections.Generic

Namespace SAS18

    Public Class Formula

        ''' <summary>
        ''' Lista starts as an empty list, so rows can be added at once without a null check.
        ''' </summary>
        Public Sub New()
            Lista = New List(Of Formula.Manuais)
            IDRelatorio = "SAS18"
        End Sub

        ''' <summary>
        ''' The setter is public, so a caller can replace the list or set it to Nothing after
        ''' construction.
        ''' </summary>
        Public Property Lista As List(Of Formula.Manuais)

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

        ''' <summary>
        ''' Amounts and totals are strings, so the caller must format them before assigning; no sums
        ''' are worked out here.
        ''' </summary>
        Public Property Comparticipacao As String
        Public Property AnoLetivo As String
        Public Property Totais As String
        Public Property TotalComparticipacao As String
        Public Property ManuaisDevolvidos As String
        Public Property ManuaisDevolver As String

        ''' <summary>
        ''' The raw image bytes are stored without checks and may be left as Nothing.
        ''' </summary>
        Public Property LogotipoEsq As Byte()
        Public Property LogotipoCentro As Byte()
        Public Property LogotipoDir As Byte()
        ''' <summary>
        ''' Manuais is one row of Lista, and every one of its fields is also a preformatted string.
        ''' </summary>
        Public Class Manuais
            Public Property Num As String
            Public Property Titulo As String
            Public Property Disciplina As String
            Public Property Ano As String
            Public Property Estado As String
            Public Property Valor As String
            Public Property Subsidio As String
            Public Property Devolucao As String
            Public Property Bolsa As String
        End Class
    End Class


End Namespace
