' Fills a Telerik report from a Formula object. The object is set as the report's DataSource and
' its properties are copied one by one into text boxes and picture boxes. Empty birth-date and
' postal-code values are replaced with underlined blank placeholders so they print as lines to
' fill in by hand. The Autarquia flag then chooses between two layouts for the director line and
' the escalão field.
Namespace SAS15
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Of these five school text boxes, only txtIDRelatorio is given a value in this constructor.
    ''' </summary>
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEScola As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The assignments below need the controls created by InitializeComponent, so they must come
    ''' after that call. If DadosRelatorio is Nothing, the first property read throws
    ''' NullReferenceException.
    ''' </summary>
    Sub New(ByVal DadosRelatorio As Formula)

        ' Esta chamada é exigida pelo Concepção de Componentes.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        Me.DataSource = DadosRelatorio
        Me.TxtAgregFamiliar.Value = DadosRelatorio.AgregFamiliar
        Me.TxtAnoFreqDigito1.Value = DadosRelatorio.AnoFreqDigito1
        Me.TxtAnoFreqDigito2.Value = DadosRelatorio.AnoFreqDigito2
        Me.TxtAnoFrequenta.Value = DadosRelatorio.AnoFrequenta
        Me.TxtCodPostalAluno.Value = DadosRelatorio.CodPostalAluno
        Me.TxtCodPostalEnc.Value = DadosRelatorio.CodPostalEnc
        Me.TxtConcelho.Value = DadosRelatorio.Concelho
        Me.TxtConcelhoEstab.Value = DadosRelatorio.ConcelhoEstab
        Me.TxtConcelhoEstabFreq.Value = DadosRelatorio.ConcelhoEstabFreq
        Me.TxtDiretorTurma.Value = DadosRelatorio.DiretorTurma
        Me.TxtEncEducacao.Value = DadosRelatorio.EncEducacao
        Me.TxtEnderecoEnc.Value = DadosRelatorio.EnderecoEnc
        Me.TxtEstabFrequenta.Value = DadosRelatorio.EstabFrequenta
        Me.TxtEstabFrequentar.Value = DadosRelatorio.EstabFrequentar
        Me.TxtNaturalFeguesia.Value = DadosRelatorio.NaturalFeguesiaAluno
        Me.TxtInfoDir1.Value = DadosRelatorio.InfoDir1
        Me.TxtInfoDir2.Value = DadosRelatorio.InfoDir2
        Me.TxtInfoDir3.Value = DadosRelatorio.InfoDir3
        Me.TxtInfoDiretorTurma.Value = DadosRelatorio.InfoDiretorTurma
        Me.TxtInfoGallerex.Value = DadosRelatorio.InfoGallerex
        Me.TxtInfoGallerex1.Value = DadosRelatorio.InfoGallerex1
        Me.TxtIsencaoPropSim.Value = DadosRelatorio.IsencaoPropSim
        Me.TxtIsenPropNao.Value = DadosRelatorio.IsenPropNao
        Me.TxtEscalaoAbono.Value = DadosRelatorio.EscalaoAbono
        Me.TxtAbonoFamilia.Value = DadosRelatorio.AbonoFamilia
        Me.TxtLocalEstab.Value = DadosRelatorio.LocalEstab
        Me.TxtLocalEstabFreq.Value = DadosRelatorio.LocalEstabFreq
        Me.TxtNomeAluno.Value = DadosRelatorio.NomeAluno
        Me.TxtNomeEscola.Value = DadosRelatorio.NomeEscola
        Me.TxtNomeMae.Value = DadosRelatorio.NomeMae
        Me.TxtNomePai.Value = DadosRelatorio.NomePai
        Me.txtIDRelatorio.Value = DadosRelatorio.IDRelatorio
        Me.TxtNumProc.Value = DadosRelatorio.NumProc
        Me.TxtTecnico.Value = DadosRelatorio.Tecnico
        Me.TxtTurma.Value = DadosRelatorio.Turma
        Me.TxtDataNasc.Value = DadosRelatorio.DataNasc
        ' Escalao goes into both TxtEscalao and txtEscalao1. The Autarquia block below decides
        ' which of the two is visible.
        Me.TxtEscalao.Value = DadosRelatorio.Escalao
        Me.txtEscalao1.Value = DadosRelatorio.Escalao
        Me.TxtAssinaturaEncEdu.Value = DadosRelatorio.AssinaturaEncEdu
        Me.PictureBox2.Value = DadosRelatorio.EscolaEsquerda
        Me.PictureBox3.Value = DadosRelatorio.SecretariaRegional
        ' In VB a Nothing string compares equal to "", so a missing date also gets the
        ' placeholder. It overwrites the value set earlier, and the bottom alignment and solid
        ' bottom border make it look like a line to write on.
        If DadosRelatorio.DataNasc = "" Then
            Me.TxtDataNasc.Value = "____/____/____"
            Me.TxtDataNasc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
            Me.TxtDataNasc.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        End If

        ' Applies the same placeholder treatment as the birth date, once for the student's postal
        ' code and once for the guardian's.
        If DadosRelatorio.CodPostalAluno = "" Then
            Me.TxtCodPostalAluno.Value = "________-_____"
            Me.TxtCodPostalAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
            Me.TxtCodPostalAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        End If

        If DadosRelatorio.CodPostalEnc = "" Then
            Me.TxtCodPostalEnc.Value = "________-_____"
            Me.TxtCodPostalEnc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
            Me.TxtCodPostalEnc.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        End If

        Me.TxtDRE.Value = DadosRelatorio.DRE
        Me.TxtAnoLetivo.Value = DadosRelatorio.AnoLetivo
        Me.txtPresidenteDiretor.Value = DadosRelatorio.PresidenteConselhoDiretor
        ' Both branches set the width and all three visibilities, so the result never depends on
        ' the designer defaults. When Autarquia is True, the director box shrinks to about 7.10 cm
        ' and carries the "deliberou" wording itself, with txtEscalao1 shown. When it is False,
        ' the box is about 11.85 cm and the separate txtDeliberou and TxtEscalao boxes show
        ' instead.
        If DadosRelatorio.Autarquia = True Then
            Me.txtPresidenteDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0998988151550293), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791))
            Me.txtPresidenteDiretor.Value = DadosRelatorio.PresidenteConselhoDiretor & "   deliberou incluir o aluno no Escalão"
            Me.txtDeliberou.Visible = False
            Me.TxtEscalao.Visible = False
            Me.txtEscalao1.Visible = True
        Else
            Me.txtPresidenteDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.847379684448242), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791))
            Me.txtDeliberou.Visible = True
            Me.TxtEscalao.Visible = True
            Me.txtEscalao1.Visible = False
        End If

        ' These three fields are independent of the layout switch above, so their position in the
        ' constructor does not matter.
        Me.txtNIFAluno.Value = DadosRelatorio.NIFAluno
        Me.txtEmailEE.Value = DadosRelatorio.EmailEE
        Me.txtContactoEE.Value = DadosRelatorio.ContactoEE
    End Sub
End Class
End Namespace
