' Holds one SAS15 record as plain settable properties with no logic; only three properties get
' initial values, so every other string, image and array starts as Nothing and each Boolean
' without an initializer starts as False.
Namespace SAS15
Public Class Formula
    ''' <summary>
    ''' Two logos are Image objects here, while the three logos further down are raw byte arrays;
    ''' nothing in the class converts between the two forms or keeps them in step.
    ''' </summary>
    Public Property EscolaEsquerda As System.Drawing.Image
    Public Property SecretariaRegional As System.Drawing.Image
    Public Property AgregFamiliar As String
    ''' <summary>
    ''' These two digit fields are stored apart from AnoFrequenta, and no code here derives one from
    ''' the other.
    ''' </summary>
    Public Property AnoFreqDigito1 As String
    Public Property AnoFreqDigito2 As String
    Public Property AnoFrequenta As String
    Public Property AnoLetivo As String
    Public Property CodPostalAluno As String
    Public Property CodPostalEnc As String
    Public Property Concelho As String
    Public Property ConcelhoEstab As String
    Public Property ConcelhoEstabFreq As String
    Public Property DiretorTurma As String
    Public Property EncEducacao As String
    Public Property EnderecoEnc As String
    Public Property EstabFrequenta As String
    Public Property EstabFrequentar As String
    Public Property NaturalFeguesiaAluno As String
    Public Property Impresso As String
    Public Property InfoDir1 As String
    Public Property InfoDir2 As String
    Public Property InfoDir3 As String
    Public Property InfoDiretorTurma As String
    Public Property InfoGallerex As String
    Public Property InfoGallerex1 As String
    ''' <summary>
    ''' The yes and no values are independent strings; nothing here stops both from being set.
    ''' </summary>
    Public Property IsencaoPropSim As String
    Public Property IsenPropNao As String
    Public Property EscalaoAbono As String
    Public Property LocalEstab As String
    Public Property LocalEstabFreq As String
    Public Property LocalidadeEnc As String
    Public Property LocalidadeAluno As String
    Public Property Escola_Mail As String
    Public Property Escola_Morada As String
    Public Property Escola_Tel As String
    Public Property Escola_Fax As String
    Public Property NomeAluno As String
    Public Property NomeEscola As String
    Public Property NomeMae As String
    Public Property NomePai As String
    ''' <summary>
    ''' The auto-property initializer runs at construction, so each new instance carries "SAS15"
    ''' until a caller overwrites it.
    ''' </summary>
    Public Property IDRelatorio As String = "SAS15"
    Public Property NumProc As String
    Public Property Tecnico As String
    Public Property Turma As String
    Public Property DataNasc As String
    Public Property AbonoFamilia As String
    Public Property Escalao As String
    Public Property DRE As String
    Public Property AssinaturaEncEdu As String
    Public Property PresidenteConselhoDiretor As String = "O(A) Presidente do Conselho Executivo/Diretor(a) Executivo(a)/Diretor(a) Pedagógico"
    Public Property Autarquia As Boolean
    ''' <summary>
    ''' Starts True, unlike Autarquia, which starts False.
    ''' </summary>
    Public Property MostrarRodape As Boolean = True
    Public Property LogotipoEsq As Byte()
    Public Property LogotipoCentro As Byte()
    Public Property LogotipoDir As Byte()
    Public Property NIFAluno As String
    Public Property ContactoEE As String
    Public Property EmailEE As String
End Class
End Namespace
