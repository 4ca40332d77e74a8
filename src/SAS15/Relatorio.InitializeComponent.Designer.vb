Namespace SAS15
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TxtNomeEscola = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.PictureBox3 = New Telerik.Reporting.PictureBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TxtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TxtDRE = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TxtConcelhoEstabFreq = New Telerik.Reporting.TextBox()
        Me.TxtEstabFrequenta = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TxtLocalEstabFreq = New Telerik.Reporting.TextBox()
        Me.TxtNumProc = New Telerik.Reporting.TextBox()
        Me.TxtEstabFrequentar = New Telerik.Reporting.TextBox()
        Me.TxtConcelhoEstab = New Telerik.Reporting.TextBox()
        Me.TxtLocalEstab = New Telerik.Reporting.TextBox()
        Me.TxtNomeMae = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.TxtAssinaturaEncEdu = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.TxtInfoDir3 = New Telerik.Reporting.TextBox()
        Me.TxtInfoGallerex = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TxtTecnico = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TxtDiretorTurma = New Telerik.Reporting.TextBox()
        Me.TxtInfoGallerex1 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TxtInfoDiretorTurma = New Telerik.Reporting.TextBox()
        Me.TxtInfoDir1 = New Telerik.Reporting.TextBox()
        Me.TxtInfoDir2 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TxtEncEducacao = New Telerik.Reporting.TextBox()
        Me.TxtEnderecoEnc = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TxtCodPostalEnc = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TxtCodPostalAluno = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TxtAgregFamiliar = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TxtNomePai = New Telerik.Reporting.TextBox()
        Me.TxtConcelho = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TxtDataNasc = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TxtNaturalFeguesia = New Telerik.Reporting.TextBox()
        Me.TxtNomeAluno = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtNIFAluno = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TxtAnoFrequenta = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TxtTurma = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TxtAnoFreqDigito1 = New Telerik.Reporting.TextBox()
        Me.TxtAnoFreqDigito2 = New Telerik.Reporting.TextBox()
        Me.PanelAut2 = New Telerik.Reporting.Panel()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TxtEscalaoAbono = New Telerik.Reporting.TextBox()
        Me.TxtAbonoFamilia = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.txtPresidenteDiretor = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TxtIsencaoPropSim = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TxtIsenPropNao = New Telerik.Reporting.TextBox()
        Me.TxtEscalao = New Telerik.Reporting.TextBox()
        Me.txtDeliberou = New Telerik.Reporting.TextBox()
        Me.txtEscalao1 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEScola = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.tabAno = New Telerik.Reporting.TextBox()
        Me.tabEscola = New Telerik.Reporting.TextBox()
        Me.tabTitulo = New Telerik.Reporting.TextBox()
        Me.tabAluno = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtContactoEE = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.txtEmailEE = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(1.3229167461395264R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.PrintOnEveryPage = False
        Me.GroupFooterSection1.Style.Visible = False
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = True
        Me.GroupHeaderSection1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.GroupHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.GroupHeaderSection1.Style.Visible = True
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox11})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.000198364257812R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.Gray
        '
        'TextBox1
        '
        Me.TextBox1.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.611845016479492R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.38835334777832R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "SUBSÍDIOS DE ESTUDO / ISENÇÃO DE PROPINAS"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19979965686798096R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.477283477783203R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.TextBox11.Style.Color = System.Drawing.Color.White
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "ACÇÃO SOCIAL ESCOLAR - AUXÍLIOS ECONÓMICOS "
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtNomeEscola, Me.PictureBox2, Me.PictureBox3})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TxtNomeEscola
        '
        Me.TxtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2017812728881836R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        Me.TxtNomeEscola.Name = "TxtNomeEscola"
        Me.TxtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.598016738891602R), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223R))
        Me.TxtNomeEscola.Style.Color = System.Drawing.Color.DimGray
        Me.TxtNomeEscola.Style.Font.Bold = True
        Me.TxtNomeEscola.Style.Font.Name = "Tahoma"
        Me.TxtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TxtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtNomeEscola.Value = ""
        '
        'PictureBox2
        '
        Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.LogotipoEsq"))
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0015811920166016R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'PictureBox3
        '
        Me.PictureBox3.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.LogotipoDir"))
        Me.PictureBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.PictureBox3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TxtAnoLetivo, Me.TextBox5, Me.TxtDRE})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.09979970008134842R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99959945678711R), Telerik.Reporting.Drawing.Unit.Cm(0.7999999523162842R))
        Me.Panel5.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6999996900558472R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Gray
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Ano Letivo :"
        '
        'TxtAnoLetivo
        '
        Me.TxtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.1000000536441803R))
        Me.TxtAnoLetivo.Name = "TxtAnoLetivo"
        Me.TxtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6997978687286377R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtAnoLetivo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAnoLetivo.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAnoLetivo.Style.Color = System.Drawing.Color.Black
        Me.TxtAnoLetivo.Style.Font.Name = "Tahoma"
        Me.TxtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtAnoLetivo.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19979965686798096R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Gray
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Direcção Regional de Educação"
        '
        'TxtDRE
        '
        Me.TxtDRE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.200200080871582R), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927R))
        Me.TxtDRE.Name = "TxtDRE"
        Me.TxtDRE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.599800109863281R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TxtDRE.Style.Color = System.Drawing.Color.Gray
        Me.TxtDRE.Style.Font.Bold = True
        Me.TxtDRE.Style.Font.Name = "Tahoma"
        Me.TxtDRE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtDRE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtDRE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtDRE.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3768826723098755R), Telerik.Reporting.Drawing.Unit.Cm(0.09989982843399048R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.523116111755371R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Gray
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Estabelecimento de Ensino que Frequenta :"
        '
        'TxtConcelhoEstabFreq
        '
        Me.TxtConcelhoEstabFreq.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0013797283172607R), Telerik.Reporting.Drawing.Unit.Cm(3.1008999347686768R))
        Me.TxtConcelhoEstabFreq.Name = "TxtConcelhoEstabFreq"
        Me.TxtConcelhoEstabFreq.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.69861602783203R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtConcelhoEstabFreq.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtConcelhoEstabFreq.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtConcelhoEstabFreq.Style.Color = System.Drawing.Color.Black
        Me.TxtConcelhoEstabFreq.Style.Font.Name = "Tahoma"
        Me.TxtConcelhoEstabFreq.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtConcelhoEstabFreq.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtConcelhoEstabFreq.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtConcelhoEstabFreq.Value = ""
        '
        'TxtEstabFrequenta
        '
        Me.TxtEstabFrequenta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9001994132995605R), Telerik.Reporting.Drawing.Unit.Cm(0.09989982843399048R))
        Me.TxtEstabFrequenta.Name = "TxtEstabFrequenta"
        Me.TxtEstabFrequenta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.799798011779785R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtEstabFrequenta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtEstabFrequenta.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtEstabFrequenta.Style.Color = System.Drawing.Color.Black
        Me.TxtEstabFrequenta.Style.Font.Name = "Tahoma"
        Me.TxtEstabFrequenta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtEstabFrequenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtEstabFrequenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtEstabFrequenta.Value = ""
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3768826723098755R), Telerik.Reporting.Drawing.Unit.Cm(2.5007007122039795R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8231167793273926R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox20.Style.Color = System.Drawing.Color.Gray
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "Localidade :"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3768826723098755R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.02311635017395R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox21.Style.Color = System.Drawing.Color.Gray
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "Nº Processo :"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3768826723098755R), Telerik.Reporting.Drawing.Unit.Cm(1.9005000591278076R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.023116588592529R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox22.Style.Color = System.Drawing.Color.Gray
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Name = "Tahoma"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "Estabelecimento de ensino que irá frequentar :"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.37668201327323914R), Telerik.Reporting.Drawing.Unit.Cm(1.3003009557724R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6235170364379883R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Gray
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Concelho :"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3768826723098755R), Telerik.Reporting.Drawing.Unit.Cm(0.700099766254425R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.823116660118103R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Gray
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "Localidade :"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3768826723098755R), Telerik.Reporting.Drawing.Unit.Cm(3.1008999347686768R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6233164072036743R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox25.Style.Color = System.Drawing.Color.Gray
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "Tahoma"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "Concelho :"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.37668201327323914R), Telerik.Reporting.Drawing.Unit.Cm(0.7002010941505432R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5233170986175537R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox26.Style.Color = System.Drawing.Color.Gray
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Name = "Tahoma"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "Data Nascimento :"
        '
        'TxtLocalEstabFreq
        '
        Me.TxtLocalEstabFreq.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2299985885620117R), Telerik.Reporting.Drawing.Unit.Cm(2.500699281692505R))
        Me.TxtLocalEstabFreq.Name = "TxtLocalEstabFreq"
        Me.TxtLocalEstabFreq.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.469999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtLocalEstabFreq.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtLocalEstabFreq.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtLocalEstabFreq.Style.Color = System.Drawing.Color.Black
        Me.TxtLocalEstabFreq.Style.Font.Name = "Tahoma"
        Me.TxtLocalEstabFreq.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtLocalEstabFreq.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtLocalEstabFreq.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtLocalEstabFreq.Value = ""
        '
        'TxtNumProc
        '
        Me.TxtNumProc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4001989364624023R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TxtNumProc.Name = "TxtNumProc"
        Me.TxtNumProc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6996006965637207R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtNumProc.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtNumProc.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtNumProc.Style.Color = System.Drawing.Color.Black
        Me.TxtNumProc.Style.Font.Name = "Tahoma"
        Me.TxtNumProc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtNumProc.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtNumProc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtNumProc.Value = ""
        '
        'TxtEstabFrequentar
        '
        Me.TxtEstabFrequentar.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.4001994132995605R), Telerik.Reporting.Drawing.Unit.Cm(1.9005000591278076R))
        Me.TxtEstabFrequentar.Name = "TxtEstabFrequentar"
        Me.TxtEstabFrequentar.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.299798965454102R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtEstabFrequentar.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtEstabFrequentar.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtEstabFrequentar.Style.Color = System.Drawing.Color.Black
        Me.TxtEstabFrequentar.Style.Font.Name = "Tahoma"
        Me.TxtEstabFrequentar.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtEstabFrequentar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtEstabFrequentar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtEstabFrequentar.Value = ""
        '
        'TxtConcelhoEstab
        '
        Me.TxtConcelhoEstab.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.000399112701416R), Telerik.Reporting.Drawing.Unit.Cm(1.3002994060516357R))
        Me.TxtConcelhoEstab.Name = "TxtConcelhoEstab"
        Me.TxtConcelhoEstab.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.699600219726562R), Telerik.Reporting.Drawing.Unit.Cm(0.5999996662139893R))
        Me.TxtConcelhoEstab.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtConcelhoEstab.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtConcelhoEstab.Style.Color = System.Drawing.Color.Black
        Me.TxtConcelhoEstab.Style.Font.Name = "Tahoma"
        Me.TxtConcelhoEstab.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtConcelhoEstab.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtConcelhoEstab.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtConcelhoEstab.Value = ""
        '
        'TxtLocalEstab
        '
        Me.TxtLocalEstab.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2299985885620117R), Telerik.Reporting.Drawing.Unit.Cm(0.700099766254425R))
        Me.TxtLocalEstab.Name = "TxtLocalEstab"
        Me.TxtLocalEstab.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.469999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtLocalEstab.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtLocalEstab.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtLocalEstab.Style.Color = System.Drawing.Color.Black
        Me.TxtLocalEstab.Style.Font.Name = "Tahoma"
        Me.TxtLocalEstab.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtLocalEstab.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtLocalEstab.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtLocalEstab.Value = ""
        '
        'TxtNomeMae
        '
        Me.TxtNomeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4001989364624023R), Telerik.Reporting.Drawing.Unit.Cm(2.5008018016815186R))
        Me.TxtNomeMae.Name = "TxtNomeMae"
        Me.TxtNomeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.599800109863281R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtNomeMae.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtNomeMae.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtNomeMae.Style.Color = System.Drawing.Color.Black
        Me.TxtNomeMae.Style.Font.Name = "Tahoma"
        Me.TxtNomeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtNomeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtNomeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtNomeMae.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(21.199800491333008R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel13, Me.Panel12, Me.Panel11, Me.Panel10, Me.Panel9, Me.Panel7, Me.Panel5, Me.PanelAut2})
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.detail.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Panel13
        '
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtAssinaturaEncEdu, Me.TextBox9})
        Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R), Telerik.Reporting.Drawing.Unit.Cm(12.80000114440918R))
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.7999995946884155R))
        Me.Panel13.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.Panel13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TxtAssinaturaEncEdu
        '
        Me.TxtAssinaturaEncEdu.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.603726387023926R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TxtAssinaturaEncEdu.Name = "TxtAssinaturaEncEdu"
        Me.TxtAssinaturaEncEdu.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.096070289611816R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtAssinaturaEncEdu.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAssinaturaEncEdu.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAssinaturaEncEdu.Style.Color = System.Drawing.Color.Black
        Me.TxtAssinaturaEncEdu.Style.Font.Name = "Tahoma"
        Me.TxtAssinaturaEncEdu.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtAssinaturaEncEdu.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtAssinaturaEncEdu.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtAssinaturaEncEdu.Value = ""
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29980000853538513R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.300198554992676R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Gray
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "O(A) Encarregado de Educação :"
        '
        'Panel12
        '
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtInfoDir3, Me.TxtInfoGallerex, Me.TextBox42, Me.TxtTecnico, Me.TextBox43, Me.TxtDiretorTurma, Me.TxtInfoGallerex1, Me.TextBox41, Me.TxtInfoDiretorTurma, Me.TxtInfoDir1, Me.TxtInfoDir2, Me.TextBox40})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R), Telerik.Reporting.Drawing.Unit.Cm(13.800000190734863R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(3.8000006675720215R))
        Me.Panel12.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.Panel12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TxtInfoDir3
        '
        Me.TxtInfoDir3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3770829141139984R), Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R))
        Me.TxtInfoDir3.Name = "TxtInfoDir3"
        Me.TxtInfoDir3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.823016166687012R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtInfoDir3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtInfoDir3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtInfoDir3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtInfoDir3.Style.Color = System.Drawing.Color.Black
        Me.TxtInfoDir3.Style.Font.Name = "Tahoma"
        Me.TxtInfoDir3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtInfoDir3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtInfoDir3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtInfoDir3.Value = ""
        '
        'TxtInfoGallerex
        '
        Me.TxtInfoGallerex.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.400200128555298R), Telerik.Reporting.Drawing.Unit.Cm(0.09899589419364929R))
        Me.TxtInfoGallerex.Name = "TxtInfoGallerex"
        Me.TxtInfoGallerex.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.79990005493164R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtInfoGallerex.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtInfoGallerex.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtInfoGallerex.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtInfoGallerex.Style.Color = System.Drawing.Color.Black
        Me.TxtInfoGallerex.Style.Font.Name = "Tahoma"
        Me.TxtInfoGallerex.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtInfoGallerex.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtInfoGallerex.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtInfoGallerex.Value = ""
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.09899589419364929R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2999980449676514R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox42.Style.Color = System.Drawing.Color.Gray
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.Font.Name = "Tahoma"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "O(A) Técnico(a)"
        '
        'TxtTecnico
        '
        Me.TxtTecnico.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.6991966366767883R))
        Me.TxtTecnico.Name = "TxtTecnico"
        Me.TxtTecnico.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3002007007598877R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtTecnico.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtTecnico.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtTecnico.Style.Color = System.Drawing.Color.Black
        Me.TxtTecnico.Style.Font.Name = "Tahoma"
        Me.TxtTecnico.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtTecnico.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtTecnico.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtTecnico.Value = ""
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(1.299397349357605R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2999980449676514R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox43.Style.Color = System.Drawing.Color.Gray
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Name = "Tahoma"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "O(A) Diretor(a) de Turma"
        '
        'TxtDiretorTurma
        '
        Me.TxtDiretorTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(1.8995981216430664R))
        Me.TxtDiretorTurma.Name = "TxtDiretorTurma"
        Me.TxtDiretorTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2999980449676514R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtDiretorTurma.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtDiretorTurma.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtDiretorTurma.Style.Color = System.Drawing.Color.Black
        Me.TxtDiretorTurma.Style.Font.Name = "Tahoma"
        Me.TxtDiretorTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtDiretorTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtDiretorTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtDiretorTurma.Value = ""
        '
        'TxtInfoGallerex1
        '
        Me.TxtInfoGallerex1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3770829141139984R), Telerik.Reporting.Drawing.Unit.Cm(0.6991966366767883R))
        Me.TxtInfoGallerex1.Name = "TxtInfoGallerex1"
        Me.TxtInfoGallerex1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.823016166687012R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtInfoGallerex1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtInfoGallerex1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtInfoGallerex1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtInfoGallerex1.Style.Color = System.Drawing.Color.Black
        Me.TxtInfoGallerex1.Style.Font.Name = "Tahoma"
        Me.TxtInfoGallerex1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtInfoGallerex1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtInfoGallerex1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtInfoGallerex1.Value = ""
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3770829141139984R), Telerik.Reporting.Drawing.Unit.Cm(1.299397349357605R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.32271671295166R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox41.Style.Color = System.Drawing.Color.Gray
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.Font.Name = "Tahoma"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Informação do(a) Diretor(a)  de Turma :"
        '
        'TxtInfoDiretorTurma
        '
        Me.TxtInfoDiretorTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(1.299397349357605R))
        Me.TxtInfoDiretorTurma.Name = "TxtInfoDiretorTurma"
        Me.TxtInfoDiretorTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.500100135803223R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtInfoDiretorTurma.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtInfoDiretorTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtInfoDiretorTurma.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtInfoDiretorTurma.Style.Color = System.Drawing.Color.Black
        Me.TxtInfoDiretorTurma.Style.Font.Name = "Tahoma"
        Me.TxtInfoDiretorTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtInfoDiretorTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtInfoDiretorTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtInfoDiretorTurma.Value = ""
        '
        'TxtInfoDir1
        '
        Me.TxtInfoDir1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3770829141139984R), Telerik.Reporting.Drawing.Unit.Cm(1.8995981216430664R))
        Me.TxtInfoDir1.Name = "TxtInfoDir1"
        Me.TxtInfoDir1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.823016166687012R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtInfoDir1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtInfoDir1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtInfoDir1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtInfoDir1.Style.Color = System.Drawing.Color.Black
        Me.TxtInfoDir1.Style.Font.Name = "Tahoma"
        Me.TxtInfoDir1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtInfoDir1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtInfoDir1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtInfoDir1.Value = ""
        '
        'TxtInfoDir2
        '
        Me.TxtInfoDir2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3770829141139984R), Telerik.Reporting.Drawing.Unit.Cm(2.4997990131378174R))
        Me.TxtInfoDir2.Name = "TxtInfoDir2"
        Me.TxtInfoDir2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.823016166687012R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtInfoDir2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtInfoDir2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtInfoDir2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtInfoDir2.Style.Color = System.Drawing.Color.Black
        Me.TxtInfoDir2.Style.Font.Name = "Tahoma"
        Me.TxtInfoDir2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtInfoDir2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtInfoDir2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtInfoDir2.Value = ""
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3770829141139984R), Telerik.Reporting.Drawing.Unit.Cm(0.09899589419364929R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0229172706604004R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox40.Style.Color = System.Drawing.Color.Gray
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.Font.Name = "Tahoma"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Informação do GALLEREX :"
        '
        'Panel11
        '
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.TxtEncEducacao, Me.TxtEnderecoEnc, Me.TextBox17, Me.TextBox19, Me.TxtCodPostalEnc, Me.TextBox18, Me.txtContactoEE, Me.TextBox27, Me.txtEmailEE})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R), Telerik.Reporting.Drawing.Unit.Cm(9.600000381469727R))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999399185180664R), Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R))
        Me.Panel11.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.Panel11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.37708210945129395R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6231168508529663R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox34.Style.Color = System.Drawing.Color.Gray
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Name = "Tahoma"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Endereço :"
        '
        'TxtEncEducacao
        '
        Me.TxtEncEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.200200080871582R), Telerik.Reporting.Drawing.Unit.Cm(0.09979849308729172R))
        Me.TxtEncEducacao.Name = "TxtEncEducacao"
        Me.TxtEncEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.499797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtEncEducacao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtEncEducacao.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtEncEducacao.Style.Color = System.Drawing.Color.Black
        Me.TxtEncEducacao.Style.Font.Name = "Tahoma"
        Me.TxtEncEducacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtEncEducacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtEncEducacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtEncEducacao.Value = ""
        '
        'TxtEnderecoEnc
        '
        Me.TxtEnderecoEnc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0013797283172607R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337R))
        Me.TxtEnderecoEnc.Name = "TxtEnderecoEnc"
        Me.TxtEnderecoEnc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.998522758483887R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtEnderecoEnc.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtEnderecoEnc.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtEnderecoEnc.Style.Color = System.Drawing.Color.Black
        Me.TxtEnderecoEnc.Style.Font.Name = "Tahoma"
        Me.TxtEnderecoEnc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtEnderecoEnc.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtEnderecoEnc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtEnderecoEnc.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.37668201327323914R), Telerik.Reporting.Drawing.Unit.Cm(1.3001999855041504R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.623117685317993R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox17.Style.Color = System.Drawing.Color.Gray
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Name = "Tahoma"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Código Postal / Localidade:"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.37668201327323914R), Telerik.Reporting.Drawing.Unit.Cm(0.09979849308729172R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.823317050933838R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Gray
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Nome do Encarregado de Educação :"
        '
        'TxtCodPostalEnc
        '
        Me.TxtCodPostalEnc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3001999855041504R))
        Me.TxtCodPostalEnc.Name = "TxtCodPostalEnc"
        Me.TxtCodPostalEnc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.976285934448242R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtCodPostalEnc.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtCodPostalEnc.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtCodPostalEnc.Style.Color = System.Drawing.Color.Black
        Me.TxtCodPostalEnc.Style.Font.Name = "Tahoma"
        Me.TxtCodPostalEnc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtCodPostalEnc.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtCodPostalEnc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtCodPostalEnc.Value = ""
        '
        'Panel10
        '
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.TxtCodPostalAluno, Me.TextBox35, Me.TextBox16, Me.TxtAgregFamiliar, Me.TxtNomeMae, Me.TextBox10, Me.TextBox8, Me.TxtNomePai, Me.TxtConcelho, Me.TextBox26, Me.TextBox7, Me.TxtDataNasc, Me.TextBox6, Me.TxtNaturalFeguesia, Me.TxtNomeAluno, Me.TextBox44, Me.TxtNumProc, Me.TextBox2, Me.txtNIFAluno})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R), Telerik.Reporting.Drawing.Unit.Cm(5R))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R))
        Me.Panel10.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.Panel10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TxtCodPostalAluno
        '
        Me.TxtCodPostalAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(3.7012033462524414R))
        Me.TxtCodPostalAluno.Name = "TxtCodPostalAluno"
        Me.TxtCodPostalAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtCodPostalAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtCodPostalAluno.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtCodPostalAluno.Style.Color = System.Drawing.Color.Black
        Me.TxtCodPostalAluno.Style.Font.Name = "Tahoma"
        Me.TxtCodPostalAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtCodPostalAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtCodPostalAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtCodPostalAluno.Value = ""
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.37668201327323914R), Telerik.Reporting.Drawing.Unit.Cm(3.7012016773223877R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.623117685317993R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox35.Style.Color = System.Drawing.Color.Gray
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.Font.Name = "Tahoma"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "Código Postal / Localidade :"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.37668201327323914R), Telerik.Reporting.Drawing.Unit.Cm(3.1010007858276367R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.223316669464111R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Gray
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Endereço do Agregado Familiar :"
        '
        'TxtAgregFamiliar
        '
        Me.TxtAgregFamiliar.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.603726387023926R), Telerik.Reporting.Drawing.Unit.Cm(3.1010000705718994R))
        Me.TxtAgregFamiliar.Name = "TxtAgregFamiliar"
        Me.TxtAgregFamiliar.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.096071243286133R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtAgregFamiliar.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAgregFamiliar.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAgregFamiliar.Style.Color = System.Drawing.Color.Black
        Me.TxtAgregFamiliar.Style.Font.Name = "Tahoma"
        Me.TxtAgregFamiliar.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtAgregFamiliar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtAgregFamiliar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtAgregFamiliar.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.37668201327323914R), Telerik.Reporting.Drawing.Unit.Cm(2.5008018016815186R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0233166217803955R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox10.Style.Color = System.Drawing.Color.Gray
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Nome da Mãe :"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3768826723098755R), Telerik.Reporting.Drawing.Unit.Cm(1.9006010293960571R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.02311635017395R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox8.Style.Color = System.Drawing.Color.Gray
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Nome do Pai :"
        '
        'TxtNomePai
        '
        Me.TxtNomePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4001989364624023R), Telerik.Reporting.Drawing.Unit.Cm(1.9006010293960571R))
        Me.TxtNomePai.Name = "TxtNomePai"
        Me.TxtNomePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.299598693847656R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtNomePai.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtNomePai.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtNomePai.Style.Color = System.Drawing.Color.Black
        Me.TxtNomePai.Style.Font.Name = "Tahoma"
        Me.TxtNomePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtNomePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtNomePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtNomePai.Value = ""
        '
        'TxtConcelho
        '
        Me.TxtConcelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4001989364624023R), Telerik.Reporting.Drawing.Unit.Cm(1.3004002571105957R))
        Me.TxtConcelho.Name = "TxtConcelho"
        Me.TxtConcelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.299598693847656R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtConcelho.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtConcelho.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtConcelho.Style.Color = System.Drawing.Color.Black
        Me.TxtConcelho.Style.Font.Name = "Tahoma"
        Me.TxtConcelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtConcelho.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtConcelho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtConcelho.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.37668201327323914R), Telerik.Reporting.Drawing.Unit.Cm(1.3004018068313599R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0233166217803955R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox7.Style.Color = System.Drawing.Color.Gray
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Concelho de :"
        '
        'TxtDataNasc
        '
        Me.TxtDataNasc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9001991748809814R), Telerik.Reporting.Drawing.Unit.Cm(0.7002010941505432R))
        Me.TxtDataNasc.Name = "TxtDataNasc"
        Me.TxtDataNasc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299799919128418R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtDataNasc.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtDataNasc.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtDataNasc.Style.Color = System.Drawing.Color.Black
        Me.TxtDataNasc.Style.Font.Name = "Tahoma"
        Me.TxtDataNasc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtDataNasc.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtDataNasc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtDataNasc.Value = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.200199604034424R), Telerik.Reporting.Drawing.Unit.Cm(0.7002027034759521R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8999991416931152R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox6.Style.Color = System.Drawing.Color.Gray
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Natural da freguesia :"
        '
        'TxtNaturalFeguesia
        '
        Me.TxtNaturalFeguesia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.100399017333984R), Telerik.Reporting.Drawing.Unit.Cm(0.7001994848251343R))
        Me.TxtNaturalFeguesia.Name = "TxtNaturalFeguesia"
        Me.TxtNaturalFeguesia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.599597930908203R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtNaturalFeguesia.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtNaturalFeguesia.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtNaturalFeguesia.Style.Color = System.Drawing.Color.Black
        Me.TxtNaturalFeguesia.Style.Font.Name = "Tahoma"
        Me.TxtNaturalFeguesia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtNaturalFeguesia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtNaturalFeguesia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtNaturalFeguesia.Value = ""
        '
        'TxtNomeAluno
        '
        Me.TxtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TxtNomeAluno.Name = "TxtNomeAluno"
        Me.TxtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.680455207824707R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtNomeAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtNomeAluno.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.TxtNomeAluno.Style.Font.Name = "Tahoma"
        Me.TxtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtNomeAluno.Value = ""
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.10000277310609818R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3998003005981445R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox44.Style.Color = System.Drawing.Color.Gray
        Me.TextBox44.Style.Font.Bold = True
        Me.TextBox44.Style.Font.Name = "Tahoma"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "Nome do Aluno :"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.18065643310547R), Telerik.Reporting.Drawing.Unit.Cm(0.10000116378068924R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8191425204277039R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Gray
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "NIF :"
        '
        'txtNIFAluno
        '
        Me.txtNIFAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.10000116378068924R))
        Me.txtNIFAluno.Name = "txtNIFAluno"
        Me.txtNIFAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000011205673218R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtNIFAluno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNIFAluno.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtNIFAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNIFAluno.Style.Font.Name = "Tahoma"
        Me.txtNIFAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNIFAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIFAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNIFAluno.Value = ""
        '
        'Panel9
        '
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TxtEstabFrequenta, Me.TextBox24, Me.TxtLocalEstab, Me.TextBox23, Me.TxtConcelhoEstab, Me.TxtEstabFrequentar, Me.TextBox22, Me.TextBox20, Me.TxtLocalEstabFreq, Me.TxtConcelhoEstabFreq, Me.TextBox25})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R), Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(3.7999000549316406R))
        Me.Panel9.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.Panel9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TxtAnoFrequenta, Me.TextBox38, Me.TxtTurma, Me.TextBox39, Me.TxtAnoFreqDigito1, Me.TxtAnoFreqDigito2})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.000399684882722795R), Telerik.Reporting.Drawing.Unit.Cm(11.799999237060547R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.7999995946884155R))
        Me.Panel7.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.Panel7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29960036277770996R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8248980045318604R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox37.Style.Color = System.Drawing.Color.Gray
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Name = "Tahoma"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "Ano que frequenta :"
        '
        'TxtAnoFrequenta
        '
        Me.TxtAnoFrequenta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1246988773345947R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TxtAnoFrequenta.Name = "TxtAnoFrequenta"
        Me.TxtAnoFrequenta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.248427152633667R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtAnoFrequenta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAnoFrequenta.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAnoFrequenta.Style.Color = System.Drawing.Color.Black
        Me.TxtAnoFrequenta.Style.Font.Name = "Tahoma"
        Me.TxtAnoFrequenta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtAnoFrequenta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtAnoFrequenta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtAnoFrequenta.Value = ""
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3229167461395264R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox38.Style.Color = System.Drawing.Color.Gray
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "Turma :"
        '
        'TxtTurma
        '
        Me.TxtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.723117351531982R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TxtTurma.Name = "TxtTurma"
        Me.TxtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5998001098632812R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtTurma.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtTurma.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtTurma.Style.Color = System.Drawing.Color.Black
        Me.TxtTurma.Style.Font.Name = "Tahoma"
        Me.TxtTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TxtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtTurma.Value = ""
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.022915840148926R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.199799060821533R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox39.Style.Color = System.Drawing.Color.Gray
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "Ano que irá frequentar :"
        '
        'TxtAnoFreqDigito1
        '
        Me.TxtAnoFreqDigito1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.222915649414062R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TxtAnoFreqDigito1.Name = "TxtAnoFreqDigito1"
        Me.TxtAnoFreqDigito1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998006701469421R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtAnoFreqDigito1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAnoFreqDigito1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAnoFreqDigito1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAnoFreqDigito1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAnoFreqDigito1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAnoFreqDigito1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAnoFreqDigito1.Style.Color = System.Drawing.Color.Black
        Me.TxtAnoFreqDigito1.Style.Font.Name = "Tahoma"
        Me.TxtAnoFreqDigito1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtAnoFreqDigito1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtAnoFreqDigito1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtAnoFreqDigito1.Value = ""
        '
        'TxtAnoFreqDigito2
        '
        Me.TxtAnoFreqDigito2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.922916412353516R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TxtAnoFreqDigito2.Name = "TxtAnoFreqDigito2"
        Me.TxtAnoFreqDigito2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6997990608215332R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtAnoFreqDigito2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAnoFreqDigito2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtAnoFreqDigito2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAnoFreqDigito2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtAnoFreqDigito2.Style.Color = System.Drawing.Color.Black
        Me.TxtAnoFreqDigito2.Style.Font.Name = "Tahoma"
        Me.TxtAnoFreqDigito2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtAnoFreqDigito2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtAnoFreqDigito2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtAnoFreqDigito2.Value = ""
        '
        'PanelAut2
        '
        Me.PanelAut2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel6, Me.Panel8})
        Me.PanelAut2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.013141962699592113R), Telerik.Reporting.Drawing.Unit.Cm(17.799999237060547R))
        Me.PanelAut2.Name = "PanelAut2"
        Me.PanelAut2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.987056732177734R), Telerik.Reporting.Drawing.Unit.Cm(3.3998005390167236R))
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtEscalaoAbono, Me.TxtAbonoFamilia})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.79979944229126R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
        Me.Panel6.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.Panel6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel6.Style.Visible = True
        '
        'TxtEscalaoAbono
        '
        Me.TxtEscalaoAbono.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
        Me.TxtEscalaoAbono.Name = "TxtEscalaoAbono"
        Me.TxtEscalaoAbono.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.150008201599121R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtEscalaoAbono.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TxtEscalaoAbono.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtEscalaoAbono.Style.Color = System.Drawing.Color.Gray
        Me.TxtEscalaoAbono.Style.Font.Name = "Tahoma"
        Me.TxtEscalaoAbono.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TxtEscalaoAbono.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtEscalaoAbono.Value = ""
        '
        'TxtAbonoFamilia
        '
        Me.TxtAbonoFamilia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29960036277770996R), Telerik.Reporting.Drawing.Unit.Cm(0.650100827217102R))
        Me.TxtAbonoFamilia.Name = "TxtAbonoFamilia"
        Me.TxtAbonoFamilia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.200199604034424R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtAbonoFamilia.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TxtAbonoFamilia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TxtAbonoFamilia.Style.Color = System.Drawing.Color.Gray
        Me.TxtAbonoFamilia.Style.Font.Name = "Tahoma"
        Me.TxtAbonoFamilia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TxtAbonoFamilia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtAbonoFamilia.Value = ""
        '
        'Panel8
        '
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox53, Me.txtPresidenteDiretor, Me.TextBox56, Me.TextBox57, Me.TxtIsencaoPropSim, Me.TextBox59, Me.TxtIsenPropNao, Me.TxtEscalao, Me.txtDeliberou, Me.txtEscalao1})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.086758613586426R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.899998664855957R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
        Me.Panel8.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.Panel8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel8.Style.Visible = True
        '
        'TextBox53
        '
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.511844158172607R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.888155460357666R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox53.Style.Color = System.Drawing.Color.Gray
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Name = "Tahoma"
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "Despacho"
        '
        'txtPresidenteDiretor
        '
        Me.txtPresidenteDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtPresidenteDiretor.Name = "txtPresidenteDiretor"
        Me.txtPresidenteDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.099898815155029R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtPresidenteDiretor.Style.Color = System.Drawing.Color.Black
        Me.txtPresidenteDiretor.Style.Font.Name = "Tahoma"
        Me.txtPresidenteDiretor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPresidenteDiretor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPresidenteDiretor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPresidenteDiretor.Value = "O(A) Presidente do Conselho Executivo/Diretor(a) Executivo(a)/Diretor(a) Pedagógi" &
    "co"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.847280502319336R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox56.Style.Color = System.Drawing.Color.Black
        Me.TextBox56.Style.Font.Name = "Tahoma"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "Com Isenção de Propinas         Data  ____/____/____    ___________________________" &
    ""
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.399998903274536R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999000191688538R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Name = "Tahoma"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "Sim"
        '
        'TxtIsencaoPropSim
        '
        Me.TxtIsencaoPropSim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9002001881599426R), Telerik.Reporting.Drawing.Unit.Cm(2.399998903274536R))
        Me.TxtIsencaoPropSim.Name = "TxtIsencaoPropSim"
        Me.TxtIsencaoPropSim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtIsencaoPropSim.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TxtIsencaoPropSim.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtIsencaoPropSim.Style.Color = System.Drawing.Color.Black
        Me.TxtIsencaoPropSim.Style.Font.Name = "Tahoma"
        Me.TxtIsencaoPropSim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TxtIsencaoPropSim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtIsencaoPropSim.Value = ""
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(2.399998903274536R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999000191688538R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Name = "Tahoma"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "Não"
        '
        'TxtIsenPropNao
        '
        Me.TxtIsenPropNao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5001001358032227R), Telerik.Reporting.Drawing.Unit.Cm(2.399998903274536R))
        Me.TxtIsenPropNao.Name = "TxtIsenPropNao"
        Me.TxtIsenPropNao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5001012682914734R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TxtIsenPropNao.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TxtIsenPropNao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtIsenPropNao.Style.Color = System.Drawing.Color.Black
        Me.TxtIsenPropNao.Style.Font.Name = "Tahoma"
        Me.TxtIsenPropNao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TxtIsenPropNao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtIsenPropNao.Value = ""
        '
        'TxtEscalao
        '
        Me.TxtEscalao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.900401592254639R), Telerik.Reporting.Drawing.Unit.Cm(1.199999451637268R))
        Me.TxtEscalao.Name = "TxtEscalao"
        Me.TxtEscalao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8526211977005005R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.TxtEscalao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtEscalao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TxtEscalao.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtEscalao.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TxtEscalao.Style.Color = System.Drawing.Color.Black
        Me.TxtEscalao.Style.Font.Name = "Tahoma"
        Me.TxtEscalao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TxtEscalao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtEscalao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtEscalao.Value = ""
        '
        'txtDeliberou
        '
        Me.txtDeliberou.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.199999451637268R))
        Me.txtDeliberou.Name = "txtDeliberou"
        Me.txtDeliberou.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.900101661682129R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005602836609R))
        Me.txtDeliberou.Style.Color = System.Drawing.Color.Black
        Me.txtDeliberou.Style.Font.Name = "Tahoma"
        Me.txtDeliberou.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDeliberou.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDeliberou.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDeliberou.Value = "deliberou incluir o aluno no Escalão"
        '
        'txtEscalao1
        '
        Me.txtEscalao1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.100099563598633R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtEscalao1.Name = "txtEscalao1"
        Me.txtEscalao1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8526211977005005R), Telerik.Reporting.Drawing.Unit.Cm(0.5998002290725708R))
        Me.txtEscalao1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscalao1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscalao1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEscalao1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEscalao1.Style.Color = System.Drawing.Color.Black
        Me.txtEscalao1.Style.Font.Name = "Tahoma"
        Me.txtEscalao1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscalao1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtEscalao1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscalao1.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.Shape1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.Shape1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Shape1.Style.Font.Name = "Tahoma"
        Me.Shape1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.Shape1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Shape1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'pageFooterSection1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostrarRodape", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule1.Style.Visible = False
        Me.pageFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3677055835723877R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTelfEscola, Me.txt_Impressao, Me.TextBox111, Me.txtIDRelatorio, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtMoradaEScola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.980656623840332R), Telerik.Reporting.Drawing.Unit.Cm(0.03501509502530098R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9998998641967773R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = "Telf.: {Fields.Escola_Tel}"
        '
        'txt_Impressao
        '
        Me.txt_Impressao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0108336815610528R), Telerik.Reporting.Drawing.Unit.Cm(0.5641817450523376R))
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.txt_Impressao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997998476028442R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
        Me.txt_Impressao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Impressao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Impressao.Value = "Impresso em:"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.010833263397217R), Telerik.Reporting.Drawing.Unit.Cm(0.5641817450523376R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.389166831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.4998994767665863R))
        Me.TextBox111.Style.Color = System.Drawing.Color.Gray
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "= Now()"
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.013141962699592113R), Telerik.Reporting.Drawing.Unit.Cm(0.03501509502530098R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.500199317932129R), Telerik.Reporting.Drawing.Unit.Cm(0.5000017881393433R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = "= Fields.IDRelatorio"
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.980833053588867R), Telerik.Reporting.Drawing.Unit.Cm(0.3525150716304779R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9997997283935547R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = "Fax: {Fields.Escola_Fax}"
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.117916107177734R), Telerik.Reporting.Drawing.Unit.Cm(0.6700149774551392R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.865641117095947R), Telerik.Reporting.Drawing.Unit.Cm(0.3940661549568176R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtEmailEscola.Value = "Email : {Fields.Escola_Mail}"
        '
        'txtMoradaEScola
        '
        Me.txtMoradaEScola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5135416984558105R), Telerik.Reporting.Drawing.Unit.Cm(0.03501509502530098R))
        Me.txtMoradaEScola.Name = "txtMoradaEScola"
        Me.txtMoradaEScola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.466915130615234R), Telerik.Reporting.Drawing.Unit.Cm(0.5000017881393433R))
        Me.txtMoradaEScola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEScola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEScola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEScola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEScola.Value = "=Fields.Escola_Morada"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.463128089904785R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "DEVOLUÇÃO(1)"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6087102890014648R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "SUBSÍDIO"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6087102890014648R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "VALOR"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6087102890014648R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "ESTADO"
        '
        'tabAno
        '
        Me.tabAno.Name = "tabAno"
        Me.tabAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0819385051727295R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.tabAno.Style.BorderColor.Right = System.Drawing.Color.White
        Me.tabAno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tabAno.Style.Font.Name = "Tahoma"
        Me.tabAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tabAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tabAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tabAno.Value = "ANO"
        '
        'tabEscola
        '
        Me.tabEscola.Name = "tabEscola"
        Me.tabEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5244975090026855R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.tabEscola.Style.BorderColor.Right = System.Drawing.Color.White
        Me.tabEscola.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tabEscola.Style.Font.Name = "Tahoma"
        Me.tabEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tabEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tabEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tabEscola.Value = "DISCIPLINA"
        '
        'tabTitulo
        '
        Me.tabTitulo.Name = "tabTitulo"
        Me.tabTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.027218818664551R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.tabTitulo.Style.BorderColor.Right = System.Drawing.Color.White
        Me.tabTitulo.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tabTitulo.Style.Font.Name = "Tahoma"
        Me.tabTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tabTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tabTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tabTitulo.Value = "TÍTULO"
        '
        'tabAluno
        '
        Me.tabAluno.Name = "tabAluno"
        Me.tabAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.077088713645935R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.tabAluno.Style.BorderColor.Right = System.Drawing.Color.White
        Me.tabAluno.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.tabAluno.Style.Font.Name = "Tahoma"
        Me.tabAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tabAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tabAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tabAluno.Value = "Nº"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorio)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.976483345031738R), Telerik.Reporting.Drawing.Unit.Cm(1.3001999855041504R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6231168508529663R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Gray
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Contacto :"
        '
        'txtContactoEE
        '
        Me.txtContactoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.59980010986328R), Telerik.Reporting.Drawing.Unit.Cm(1.3001999855041504R))
        Me.txtContactoEE.Name = "txtContactoEE"
        Me.txtContactoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1001999378204346R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtContactoEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtContactoEE.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtContactoEE.Style.Color = System.Drawing.Color.Black
        Me.txtContactoEE.Style.Font.Name = "Tahoma"
        Me.txtContactoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtContactoEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtContactoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContactoEE.Value = ""
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.000102043151855R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1996979713439941R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox27.Style.Color = System.Drawing.Color.Gray
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.Font.Name = "Tahoma"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "E-Mail :"
        '
        'txtEmailEE
        '
        Me.txtEmailEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337R))
        Me.txtEmailEE.Name = "txtEmailEE"
        Me.txtEmailEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.499798774719238R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtEmailEE.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmailEE.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEmailEE.Style.Color = System.Drawing.Color.Black
        Me.txtEmailEE.Style.Font.Name = "Tahoma"
        Me.txtEmailEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmailEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEE.Value = ""
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.GroupFooterSection1
        group1.GroupHeader = Me.GroupHeaderSection1
        group1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group1.Name = "Group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio_SAS15"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
