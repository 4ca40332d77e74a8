' Holds text, images and Double amounts as plain settable properties. Only IDRelatorio gets a
' value on construction, so every other property starts as Nothing or 0.
Imports System.Drawing
Namespace CC10
Public Class Formula
    Public Sub New()
        ' Each new instance starts out with the "CC10" identifier, and callers can overwrite it.
        IDRelatorio = "CC10"
    End Sub
    Public Property Ano As String
    Public Property LogotipoRegiao As Image
    Public Property LogotipoME As Image
    Public Property NomeEscola As String
    Public Property SubEscola As String
    Public Property EscolaEsquerda As Image
    Public Property SecretariaRegional As Image
    Public Property IDRelatorio As String
    Public Property Morada As String
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String
    ''' <summary>
    ''' These period bounds are plain strings, so nothing here checks their format or their order.
    ''' </summary>
    Public Property PrimeiroDiaGerencia As String
    Public Property PrimeiroMesGerencia As String
    Public Property UltimoDiaGerencia As String
    Public Property UltimoMesGerencia As String
    Public Property Extenso As String
    Public Property RefeitorioVendasDiretas As Double
    Public Property RefeitorioPOPH As Double
    Public Property RefeitorioTransferenciasAutarquias As Double
    Public Property BufeteVendasDiretas As Double
    Public Property PapelariaVendasDiretas As Double
    Public Property SeguroEscola As Double
    Public Property Transportes As Double
    Public Property AcaoSocialEscolar As Double
    Public Property DescricaoAcaoSocialEscolar As Double
    ''' <summary>
    ''' Total is stored on its own and is not computed from the amounts above.
    ''' </summary>
    Public Property Total As Double
    Public Property Concelho As String
    Public Property OrgaoGestao As String
End Class
End Namespace
