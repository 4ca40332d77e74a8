' Plain container of three String properties, with no logic or validation.
Imports System.Math
Namespace CC11
    Public Class Formula
            Public Property Titulo As String

            Public Property Nome As String

            Public Property Endereco As String
    End Class
End Namespace
