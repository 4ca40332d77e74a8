' Plain data holder for header values: contact text fields, two name strings and two images. The
' constructor presets IDRelatorio to "C005"; every other property starts as Nothing.
Namespace C005
Public Class Construtor

    Sub New()
        ' Only default set here; callers can still overwrite it afterwards.
        Me.IDRelatorio = "C005"
    End Sub


    Public Property Cargo() As String
    Public Property IDRelatorio() As String
    Public Property Morada() As String
    Public Property Telefone() As String
    Public Property Fax() As String
    Public Property Email() As String

    Public Property NomeEscola() As String
    Public Property SubEscola() As String
    Public Property EscolaEsquerda() As System.Drawing.Image
    Public Property SecretariaRegional() As System.Drawing.Image

End Class
End Namespace
