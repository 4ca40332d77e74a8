' Carries the text, contact fields, school names and two images for report CC01 as settable
' properties, with the report identifier preset.
Imports Relatorios.GALLEREX.Base
Imports MilaLia.Core

Namespace CC01
    Public Class Construtor


        Public Sub New()
            ' Preset only; the public setter still lets callers overwrite it.
            IDRelatorio = "CC01"
        End Sub

        Public Property NumActa As String
        Public Property Texto As String
        Public Property IDRelatorio As String
        Public Property Morada As String
        Public Property Telefone As String
        Public Property Fax As String
        Public Property Email As String
        Public Property NomeEscola As String
        Public Property SubEscola As String
        Public Property EscolaEsquerda As Drawing.Image
        Public Property SecretariaRegional As Drawing.Image

    End Class
End Namespace
