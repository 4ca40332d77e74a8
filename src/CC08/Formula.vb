' Holds the data one report needs as plain settable properties with no logic: an identifier,
' system period values, regional office contacts, school names, two images and three more text
' fields.
Imports System.Drawing
Namespace CC08
Public Class Formula
    ''' <summary>
    ''' Each new instance starts as CC08, so callers need not set it.
    ''' </summary>
    Public Property IDRelatorio As String = "CC08"

    '[Sistema]
    Public Property Ano As String
    Public Property UltimoDiaGerencia As String
    Public Property UltimoMesGerencia As String

    '[Secretaria Regional]
    Public Property Morada As String
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String
    Public Property OrgaoGestao As String

    '[Entidade]
    Public Property NomeEscola As String
    Public Property SubEscola As String

    ''' <summary>
    ''' Images are System.Drawing types; like the strings, they stay Nothing until assigned.
    ''' </summary>
    Public Property EscolaEsquerda As Image
    Public Property SecretariaRegional As Image

    Public Property Juros As String
    Public Property Deposito As String
    Public Property Cheques As String


End Class
End Namespace
