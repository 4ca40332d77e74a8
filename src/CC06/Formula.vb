' Holds the values for the CC06 report as a plain data object, with no calculation logic. The
' outer class carries the period fields, header text and two images. Its nested Dados instance
' carries the numeric fields. Callers fill every property and then read them back, so any sum or
' derived figure has to be computed elsewhere before it is assigned.
Imports System.Drawing

Namespace CC06

Public Class Formula

    ''' <summary>
    ''' These period fields are plain strings, not dates. Nothing here parses or validates them, so
    ''' the text is kept exactly as the caller sets it.
    ''' </summary>
    Public Property Ano As String
    Public Property PrimeioDiaGerencia As String
    Public Property PrimeiroMesGerencia As String
    Public Property UltimoDiaGerencia As String
    Public Property UltimoMesGerencia As String
    ''' <summary>
    ''' The property initializer assigns this default to every new instance, but a caller can still
    ''' overwrite it.
    ''' </summary>
    Public Property IDRelatorio As String = "CC06"

    ' Cabeçalho
    Public Property Morada As String
    ''' <summary>
    ''' Contact fields are free text with no formatting or checks, and they default to Nothing until
    ''' assigned.
    ''' </summary>
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String
    Public Property NomeEscola As String
    Public Property SubEscola As String
    ''' <summary>
    ''' The class only keeps references to these images and never disposes them, so the code that
    ''' creates them stays responsible for their lifetime.
    ''' </summary>
    Public Property EscolaEsquerda As Image
    Public Property SecretariaRegional As Image

    ''' <summary>
    ''' Data is created with the outer object, so callers can assign into it at once, unless they
    ''' replace it with Nothing.
    ''' </summary>
    Public Property Data As Dados = New Dados

    ''' <summary>
    ''' Every Double here defaults to 0, so any field left unset reads as zero. The numbers in the P
    ''' names do not follow declaration order.
    ''' </summary>
    Public Class Dados

        ''' <summary>
        ''' This is the only String property in Dados, and it is Nothing until assigned.
        ''' </summary>
        Public Property DescricaoP47 As String
        Public Property P1 As Double
        Public Property P2 As Double
        Public Property P3 As Double
        Public Property P4 As Double
        Public Property P5 As Double
        Public Property P6 As Double
        Public Property P45 As Double
        Public Property P48 As Double
        Public Property P7 As Double
        Public Property P8 As Double
        Public Property P9 As Double
        Public Property P10 As Double
        Public Property P11 As Double
        Public Property P12 As Double
        Public Property P13 As Double
        Public Property P14 As Double
        Public Property P46 As Double
        Public Property P47 As Double
        Public Property P15 As Double
        Public Property P16 As Double
        Public Property P17 As Double
        Public Property P18 As Double
        Public Property P19 As Double
        Public Property P50 As Double
        Public Property P40 As Double
        Public Property P49 As Double
        Public Property P41 As Double
        Public Property P20 As Double
        Public Property P21 As Double
        Public Property P22 As Double
        Public Property P23 As Double
        Public Property P24 As Double
        Public Property P25 As Double
        Public Property P26 As Double
        Public Property P27 As Double
        Public Property P28 As Double
        Public Property P29 As Double
        Public Property P30 As Double
        Public Property P31 As Double
        Public Property P32 As Double
        Public Property P33 As Double
        Public Property P34 As Double
        Public Property P35 As Double
        Public Property P36 As Double
        Public Property P37 As Double
        Public Property P51 As Double
        Public Property P42 As Double
        Public Property P43 As Double
        Public Property P38 As Double
        Public Property P39 As Double

        ''' <summary>
        ''' These totals are stored values and are not computed from the P fields.
        ''' </summary>
        Public Property Total1 As Double
        Public Property Total2 As Double
        Public Property Total3 As Double
        Public Property Total4 As Double
        Public Property Total5 As Double
        Public Property Total6 As Double
        Public Property Total7 As Double
        Public Property Total8 As Double
        Public Property Total9 As Double
        Public Property Total10 As Double
        Public Property Total11 As Double
        Public Property Total12 As Double
        Public Property Total13 As Double
        Public Property Total14 As Double
        Public Property Total15 As Double

        Public Property TotalLeite As Double
        Public Property TotalLeite2 As Double
        Public Property Transportes As Double
        Public Property TotalTransportes As Double

        ''' <summary>
        ''' The S fields, SLeite and TotalS are also stored values, so TotalS is not kept equal to
        ''' their sum.
        ''' </summary>
        Public Property S1 As Double
        Public Property S2 As Double
        Public Property S3 As Double
        Public Property S4 As Double
        Public Property S5 As Double
        Public Property S6 As Double
        Public Property SLeite As Double
        Public Property TotalS As Double

    End Class

End Class

End Namespace
