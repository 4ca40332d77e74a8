' Holds one report's data as plain properties (header text and totals as strings, an image as
' bytes, two flags and a list of rows); nothing here computes or checks values.
Imports System.Collections.Generic

Namespace SLE08
    Public Class Formula
        Public Property Mes As String
        Public Property Retificacao As Boolean
        Public Property PrimeiroMapa As Boolean
        ''' <summary>
        ''' Starts as Nothing, since no default is set.
        ''' </summary>
        Public Property LogotipoEsq As Byte()
        Public Property AnoLetivo As String
        Public Property Concelho As String
        Public Property Agrupamento As String
        Public Property CodigoPostal As String
        Public Property InfoEscola As String
        Public Property InfoMorada As String
        Public Property InfoTelefone As String
        Public Property InfoFax As String
        ''' <summary>
        ''' Quantities are strings, so any arithmetic needs parsing first.
        ''' </summary>
        Public Property ExistenciaInicial As String
        Public Property TotNPacotesConsumidos As String
        Public Property TotNPacotesEntrados As String
        Public Property TotNPAcotesSaidos As String
        Public Property TotExistencia As String
        ''' <summary>
        ''' Starts as an empty list so rows can be added without a null check; the totals above are
        ''' not derived from it here.
        ''' </summary>
        Public Property Lista As List(Of Items) = New List(Of Items)

        ''' <summary>
        ''' One row, with per-row counterparts of the totals.
        ''' </summary>
        Public Class Items
            Public Property Dias As String
            Public Property NPacotesConsumidos As String
            Public Property NPacotesEntrados As String
            Public Property MenorDataValidade As String
            Public Property NPAcotesSaidos As String
            Public Property Existencia As String
        End Class
    End Class
End Namespace
