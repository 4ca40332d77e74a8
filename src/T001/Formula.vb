' Holds the data for the T001 report as plain settable properties: footer and header contact text,
' fields suffixed For, banking codes, three logo images and notes. Nothing here is computed or
' validated.
Namespace T001

Public Class Formula

    Public Sub New()
        ' The constructor sets only IDRelatorio; every other property stays Nothing until a caller
        ' assigns it.
        Me.IDRelatorio = "T001"
    End Sub

    Public Property Morada_rodape As String
    Public Property Fax_rodape As String
    Public Property Email_rodape As String
    Public Property Telefone_rodape As String
    Public Property NomeEscola As String
    Public Property SubEscola As String
    Public Property NomeRelatorio As String
    Public Property Telefone As String
    Public Property EMail As String
    Public Property Fax As String
    Public Property Morada As String
    Public Property DataImpresso As String

    Public Property NomeFor As String
    Public Property TelefoneFor As String
    Public Property EmailFor As String
    ''' <summary>
    ''' Logos are kept as raw bytes, with no format or size check.
    ''' </summary>
    Public Property LogotipoEsq As Byte()
    Public Property LogotipoCentro As Byte()
    Public Property LogotipoDir As Byte()

    Public Property ValidadeSS As String
    Public Property ValidadeF As String

    Public Property Observacoes As String

    Public Property TelemovelFor As String
    Public Property NIFfor As String
    Public Property MoradaFor As String
    Public Property IBAN As String
    Public Property SWIFT_BIC As String
    Public Property FaxFor As String
    Public Property NIBFor As String

    ''' <summary>
    ''' Being settable, this can overwrite the T001 value set in the constructor.
    ''' </summary>
    Public Property IDRelatorio As String

End Class

End Namespace
