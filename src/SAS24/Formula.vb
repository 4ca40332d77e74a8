' Holds one SAS24 report's values as plain settable properties, with no logic and no order of use:
' school and contact details, year, class and pupil, three logo images, and the request fields.
Imports MilaLia.Core
Imports System.Drawing
Imports MilaLia.Core.Relatorio

Namespace SAS24
Public Class Formula
#Region "Propriedades"
    Public Property NomeEscola As String
    Public Property SubEscola As String
    ''' <summary>
    ''' The only property with a default, "SAS24", which matches the namespace name; a caller may
    ''' overwrite it.
    ''' </summary>
    Public Property IDRelatorio As String = "SAS24"

    Public Property Telefone As String
    Public Property EMail As String
    Public Property Fax As String
    Public Property Morada As String


    ''' <summary>
    ''' Dates are kept as strings, so this class neither parses nor formats them.
    ''' </summary>
    Public Property DataImpresso As String


    Public Property Ano As String
    Public Property Turma As String

    Public Property Aluno As String
    Public Property IdAluno As String

    Public Property AnoLetivo As String
    Public Property InfoAnoTurmaEscola As String

    ''' <summary>
    ''' Logos are raw byte arrays, not images; nothing here checks their format, and each stays
    ''' Nothing until set.
    ''' </summary>
    Public Property LogotipoEsq As Byte()
    Public Property LogotipoCentro As Byte()
    Public Property LogotipoDir As Byte()

    Public Property Titulo As String
    Public Property Disciplina As String
    Public Property DataRequisicao As String
    Public Property Processo As String

#End Region

End Class
End Namespace
