' Keeps one shared Escola instance, reachable through DadosComuns, for the whole program. Escola
' holds text fields, five logo byte arrays and a logo position. Each Imagem property turns its
' matching byte array into a Drawing.Image through the ToImage extension imported here. The byte
' arrays must therefore be assigned before their images are read.
Imports MilaLia.Core.Extensions

Public Class DadosComuns
    ''' <summary>
    ''' Because this is Shared, every caller sees the same Escola, and the private constructor below
    ''' stops DadosComuns itself from being instantiated.
    ''' </summary>
    Public Shared Property Escola As New MyCache.Escola

    Private Sub New()

    End Sub
End Class

Namespace MyCache
    Public Class Escola
        Public Property Nome As String
        Public Property Morada As String
        Public Property Telefone As String
        Public Property Fax As String
        Public Property Email As String
        ''' <summary>
        ''' Each read converts the stored bytes again through ToImage, and no converted image is
        ''' kept, so repeated reads repeat the conversion.
        ''' </summary>
        Public ReadOnly Property ImagemCentro As Drawing.Image
            Get
                Return _LogotipoCentro.ToImage()
            End Get
        End Property
        Public Property LogotipoCentro As Byte()
            Get
                Return _LogotipoCentro
            End Get
            Set(Value As Byte())
                ' Stores the array reference as given rather than a copy, so later edits to the
                ' caller's array change what ImagemCentro returns.
                _LogotipoCentro = Value
            End Set
        End Property
        Public ReadOnly Property ImagemDireita As Drawing.Image
            Get
                Return _LogotipoDireita.ToImage()
            End Get
        End Property
        Public Property LogotipoDireita As Byte()
            Get
                Return _LogotipoDireita
            End Get
            Set(Value As Byte())
                _LogotipoDireita = Value
            End Set
        End Property
        Public ReadOnly Property ImagemEsquerda As Drawing.Image
            Get
                Return _LogotipoEsquerda.ToImage()
            End Get
        End Property

        Public ReadOnly Property ImagemSecretariaRegional As Drawing.Image
            Get
                Return _LogotipoSecretariaRegional.ToImage()
            End Get
        End Property

        Public ReadOnly Property ImagemFundoSocialEuropeu As Drawing.Image
            Get
                Return _LogotipoFundoSocialEuropeu.ToImage()
            End Get
        End Property

        Public Property LogotipoEsquerda As Byte()
            Get
                Return _LogotipoEsquerda
            End Get
            Set(Value As Byte())
                _LogotipoEsquerda = Value
            End Set
        End Property

        Public Property LogotipoSecretariaRegional As Byte()
            Get
                Return _LogotipoSecretariaRegional
            End Get
            Set(Value As Byte())
                _LogotipoSecretariaRegional = Value
            End Set
        End Property

        Public Property LogotipoFundoSocialEuropeu As Byte()
            Get
                Return _LogotipoFundoSocialEuropeu
            End Get
            Set(Value As Byte())
                _LogotipoFundoSocialEuropeu = Value
            End Set
        End Property

        ''' <summary>
        ''' These are the backing fields shared by each Logotipo property and its matching Imagem
        ''' property.
        ''' </summary>
        Private _LogotipoCentro As Byte()
        Private _LogotipoDireita As Byte()
        Private _LogotipoEsquerda As Byte()
        Private _LogotipoSecretariaRegional As Byte()
        Private _LogotipoFundoSocialEuropeu As Byte()
        ''' <summary>
        ''' When never set, this defaults to Esquerda, the first Posicao member.
        ''' </summary>
        Public Property PosicaoLogotipoFundoSocialEuropeu As Enums.Posicao

    End Class
End Namespace
