''' <summary>
''' Enums nested in one class, where each NumeroAluno member carries Description attribute text.
''' </summary>
Public Class Enums
    Public Enum Posicao
        Esquerda
        Centro
        Direita
    End Enum
    Public Enum NumeroAluno
        <System.ComponentModel.Description("N.º Processo")>
        Processo
        <System.ComponentModel.Description("N.º Ordem")>
        Ordem
    End Enum
End Class
