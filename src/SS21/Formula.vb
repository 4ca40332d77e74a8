' Plain data container for one school's header details, three logo images as raw bytes, and a list
' of textbook entries.
Imports System.Collections.Generic
Imports Telerik.Reporting

Namespace SS21
  Public Class Formula

    Public Property NomeEscola As String
    Public Property SubEscola As String
    ''' <summary>
    ''' Defaults to "SS21", so every new instance carries this identifier unless a caller overwrites
    ''' it.
    ''' </summary>
    Public Property IDRelatorio As String = "SS21"
    Public Property Telefone As String
    Public Property EMail As String
    Public Property Fax As String
    Public Property Morada As String

    ''' <summary>
    ''' Starts as an empty list on each instance, so entries can be added without assigning one
    ''' first.
    ''' </summary>
    Public Property Lista As New List(Of Manuais)

    Public Property LogotipoEsq As Byte()
    Public Property LogotipoCentro As Byte()
    Public Property LogotipoDir As Byte()

    Public Class Manuais
      Public Sub New()
      End Sub
      Public Property Disciplina As String
      Public Property Titulo As String
      Public Property ISBN As String
      Public Property Ano As String
      Public Property Ativo As String
      Public Property NomeEscola As String
    End Class


  End Class

End Namespace
